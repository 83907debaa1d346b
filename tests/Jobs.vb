Imports System.Text
Imports System.Xml.Serialization

Module Jobs
    Sub Start()
        Forms.Form1.Show()
        Application.DoEvents()
        Check(Forms.Form1.Text.StartsWith("Vkontakte Online"), "Form1 title")
        Check(Forms.Form1.NotifyIcon1.Icon IsNot Nothing, "tray icon")
        For Each item As ToolStripItem In Forms.Form1.MenuStrip1.Items
            Check(item.Placement = ToolStripItemPlacement.Main, item.Text & " shown in the menu")
        Next
    End Sub

    Sub Menu()
        Forms.Form1.РадиоToolStripMenuItem.PerformClick()
        Check(Forms.Form5.Visible, "radio opened from the menu")
        Forms.Form1.МоиСообщенияToolStripMenuItem.PerformClick()
        Check(Forms.Form8.Visible, "messages opened from the tray menu")
        Forms.Form8.Close()
    End Sub

    Sub Radio()
        Forms.Form5.Show()
        Check(Forms.Form5.TextBox1.Text.Length > 20, "help text from resources")
        Dim shown = Dialogs(Sub() Forms.Form5.Button2.PerformClick())
        Check(shown.Contains(Forms.Form5.TextBox1.Text), "help box shows the text")
        Forms.Form5.Button9.PerformClick()
        Forms.Form5.Button33.PerformClick()
    End Sub

    Sub Messages()
        Dim msgs As New List(Of Form8.PrivateMessage)
        msgs.Add(New Form8.PrivateMessage With {.id = 1, .from = "Иван", .theme = "Привет", .body = "Текст письма", .time = "12:00"})
        msgs.Add(New Form8.PrivateMessage With {.id = 2, .from = "Мария", .theme = "Встреча", .body = "Завтра", .time = "13:00"})
        Dim ser As New XmlSerializer(GetType(List(Of Form8.PrivateMessage)))
        Using w As New StreamWriter("msgs.xml", False, Encoding.GetEncoding(1251))
            ser.Serialize(w, msgs)
        End Using
        Forms.Form8 = Nothing
        Dim f = Forms.Form8
        f.Show()
        Check(f.ListView1.Items.Count = 2 AndAlso f.ListView1.Items(0).Text = "Иван", "list loaded from msgs.xml")
        Check(Forms.Form1.СообщенияToolStripMenuItem.Text = "Новые сообщения (2)", "menu text set")
        f.ListView1.Items(0).Selected = True
        Dim activate = GetType(ListView).GetMethod("OnItemActivate", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim shown = Dialogs(Sub() activate.Invoke(f.ListView1, {EventArgs.Empty}))
        Check(shown.Contains("Текст письма"), "message body shown")
        Check(Forms.Form16.Visible, "Form16 opened")
        Check(f.ListView1.Items.Count = 1, "read message removed")
        f.Close()
        Check(Not f.Visible AndAlso Not f.IsDisposed, "closing hides")
        Using r As New StreamReader("msgs.xml", Encoding.GetEncoding(1251))
            Dim saved = CType(ser.Deserialize(r), List(Of Form8.PrivateMessage))
            Check(saved.Count = 1 AndAlso saved(0).from = "Мария", "msgs.xml saved on close")
        End Using
    End Sub

    Sub QuickLinks()
        Dim f = Forms.Form20
        f.Show()
        f.TextBox1.Text = "abc"
        Check(f.TextBox1.Text = "" AndAlso Not f.Button1.Enabled AndAlso Not f.Button13.Enabled, "text wiped, buttons off")
        Dim e As New KeyPressEventArgs("a"c)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TextBox1, {e})
        Check(e.Handled, "letter key dropped")
        f.TextBox1.Text = "12345"
        Check(f.Button1.Enabled AndAlso f.Button8.Enabled, "buttons on for a number")
        f.Button1.PerformClick()
    End Sub

    Sub Anonymizer()
        Switch(Forms.Form9, Forms.Form9.OnToolStripMenuItem, Forms.Form9.OffToolStripMenuItem, Forms.Form9.Label1)
        Switch(Forms.Form24, Forms.Form24.OnToolStripMenuItem, Forms.Form24.OffToolStripMenuItem, Forms.Form24.Label1)
    End Sub

    Private Sub Switch(ByVal f As Form, ByVal onItem As ToolStripMenuItem, ByVal offItem As ToolStripMenuItem, ByVal label As Label)
        f.Show()
        onItem.PerformClick()
        Check(label.Visible AndAlso onItem.Font.Bold AndAlso Not offItem.Font.Bold, f.Name & " anonymizer on")
        offItem.PerformClick()
        Check(Not label.Visible AndAlso offItem.Font.Bold AndAlso Not onItem.Font.Bold, f.Name & " anonymizer off")
        f.Close()
    End Sub

    Sub MyId()
        Forms.Form10.id = "777"
        Forms.Form7.Show()
        Forms.Form7.МойIDToolStripMenuItem.PerformClick()
        Check(Forms.Form22.Visible AndAlso Forms.Form22.Label1.Text.Contains("777"), "Form22 shows the id")
    End Sub

    Sub CurrentLink()
        Forms.Form7.Show()
        ' Mono's engineless browser has no Url, so only the opening of Form23 is checked here.
        Try
            Forms.Form7.ТекущаяСсылкаToolStripMenuItem.PerformClick()
        Catch ex As NullReferenceException
        End Try
        Check(Forms.Form23.Visible AndAlso Forms.Form23.Text = "Текущая ссылка", "Form23 opened")
        Dim progress = GetType(WebBrowser).GetMethod("OnProgressChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        progress.Invoke(Forms.Form7.WebBrowser1, {New WebBrowserProgressChangedEventArgs(150, 100)})
        progress.Invoke(Forms.Form7.WebBrowser1, {New WebBrowserProgressChangedEventArgs(-1, 100)})
    End Sub

    Sub ProxySet()
        Dim f = Forms.Form14
        f.Show()
        Check(f.cmbConn.Items.Contains("LAN") AndAlso f.cmbConn.Items.Count >= 2, "connections listed")
        Dim settings = "Software\Microsoft\Windows\CurrentVersion\Internet Settings"
        f.cmbConn.Text = "LAN"
        f.checkProxy.Checked = True
        f.textAddr.Text = "127.0.0.1"
        f.textPort.Text = "3128"
        f.OK_Button.PerformClick()
        Dim key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(settings)
        Check(File.ReadAllText(Application.StartupPath + "\proxy.xml").Contains("3128"), "proxy.xml written")
        Check(CInt(key.GetValue("ProxyEnable")) = 1 AndAlso CStr(key.GetValue("ProxyServer")) = "127.0.0.1:3128", "LAN proxy set")
        Forms.Form14 = Nothing
        f = Forms.Form14
        f.Show()
        Check(f.textAddr.Text = "127.0.0.1" AndAlso f.checkProxy.Checked, "last values restored")
        Dim dialup = CStr(f.cmbConn.Items(0))
        f.cmbConn.Text = dialup
        f.OK_Button.PerformClick()
        Dim blob = CType(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(settings & "\Connections").GetValue(dialup), Byte())
        Check(blob(8) = 3 AndAlso Encoding.ASCII.GetString(blob, 16, 14) = "127.0.0.1:3128", "connection proxy set")
        Forms.Form14 = Nothing
        f = Forms.Form14
        f.Show()
        f.cmbConn.Text = "LAN"
        f.textPort.Text = ""
        f.OK_Button.PerformClick()
        Check(CStr(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(settings).GetValue("ProxyServer")) = "127.0.0.1", "LAN proxy set without a port")
        Check(File.ReadAllText(Application.StartupPath + "\proxy.xml").Contains("<proxy_checked>True"), "proxy.xml records the proxy on")
    End Sub

    Sub ProxyRemove()
        Dim settings = "Software\Microsoft\Windows\CurrentVersion\Internet Settings"
        Dim f As Form14
        Forms.Form14 = Nothing
        f = Forms.Form14
        f.Show()
        f.cmbConn.Text = "LAN"
        f.checkProxy.Checked = False
        f.textPort.Text = ""
        f.OK_Button.PerformClick()
        Check(File.ReadAllText(Application.StartupPath + "\proxy.xml").Contains("<proxy_checked>False"), "proxy.xml records the proxy off")
        Check(CInt(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(settings).GetValue("ProxyEnable")) = 0, "LAN proxy removed")
    End Sub
End Module
