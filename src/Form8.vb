Imports System.Net
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Text
Imports System.Threading

Public Class Form8
    Private Delegate Sub DDelegate(ByVal sender As Object)
    Private news(6) As Integer
    Private thread As Thread
    Dim _Delegate As DDelegate
    Public Structure PrivateMessage
        Dim id As Long
        Dim from As String
        Dim theme As String
        Dim body As String
        Dim time As String
    End Structure
    Public newmsg As New List(Of PrivateMessage)(3)
    Private Sub WebBrowser1_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        Timer1.Enabled = True
    End Sub
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("vkontakte.ru")
        LoadMsg()
    End Sub
    Private Sub LoadMsg()
        If File.Exists("msgs.xml") Then
            Dim serializer As New XmlSerializer(GetType(List(Of PrivateMessage)))
            Using sr As New StreamReader("msgs.xml", Encoding.GetEncoding(1251))
                Me.newmsg = CType(serializer.Deserialize(sr), List(Of PrivateMessage))
            End Using
            If newmsg.Count > 0 Then
                For Each message As PrivateMessage In newmsg
                    AddItem(message)
                Next
                With Form1.NotifyIcon1
                    .BalloonTipIcon = ToolTipIcon.Info
                    .BalloonTipText = "У вас " + newmsg.Count.ToString + " непрочитанных сообщения"
                    .BalloonTipTitle = "Непрочитанные сообщения"
                    Form1.СообщенияToolStripMenuItem.Text = "Новые сообщения (" + newmsg.Count.ToString + ")"
                    Form1.МоиСообщенияToolStripMenuItem.Text = "Новые сообщения (" + newmsg.Count.ToString + ")"
                End With

                Form1.NotifyIcon1.ShowBalloonTip(20)
            End If
        End If
    End Sub
    Private Sub SaveMsg()
        Dim serializer As New XmlSerializer(GetType(List(Of PrivateMessage)))
        Dim sw As New StreamWriter("msgs.xml", False, Encoding.GetEncoding(1251))
        serializer.Serialize(sw, newmsg)
        sw.Close()
        sw.Dispose()
    End Sub
    Private Sub LoadNewMsg(ByVal c)
        Dim count As Integer = Convert.ToInt32(c(0))
        Dim request As HttpWebRequest = DirectCast(WebRequest.Create("http://vkontakte.ru/mail.php"), HttpWebRequest)
        request.Headers.Add(HttpRequestHeader.Cookie, c(1))
        Dim response As HttpWebResponse = DirectCast(request.GetResponse, HttpWebResponse)
        Dim sr As New StreamReader(response.GetResponseStream, System.Text.Encoding.GetEncoding(1251))
        Dim result As String = sr.ReadToEnd
        sr.Dispose()
        Dim i As Integer = 0
        Do While i < count
            Dim message As New PrivateMessage
            If result.IndexOf("<tr class='newRow'") < 0 Then Exit Do
            result = result.Substring(result.IndexOf("<tr class='newRow'"))
            result = result.Substring(result.IndexOf("value = ") + 9)
            message.id = result.Substring(0, result.IndexOf(ControlChars.Quote))
            result = result.Substring(result.IndexOf("<td class=""messageFrom"">"))
            result = result.Substring(result.IndexOf("<a href="))
            result = result.Substring(result.IndexOf(">") + 1)
            message.from = result.Substring(0, result.IndexOf("<"))
            result = result.Substring(result.IndexOf("date") + 6)
            message.time = result.Substring(0, result.IndexOf("<"))
            result = result.Substring(result.IndexOf("messageSubject") + 17)
            result = result.Substring(result.IndexOf(">") + 1)
            message.theme = result.Substring(0, result.IndexOf("<"))
            request = CType(WebRequest.Create("http://vkontakte.ru/mail.php?act=show&id=" + message.id.ToString), HttpWebRequest)
            request.Headers.Add(HttpRequestHeader.Cookie, c(1))
            response = CType(request.GetResponse, HttpWebResponse)
            sr = New StreamReader(response.GetResponseStream, System.Text.Encoding.GetEncoding(1251))
            Dim body As String = sr.ReadToEnd
            sr.Dispose()
            body = body.Substring(body.IndexOf("Сообщение:"))
            body = body.Substring(body.IndexOf("<div") + 4)
            body = body.Substring(body.IndexOf(">") + 1)
            message.body = body.Substring(0, body.IndexOf("</div>"))
            Dim rg As New Regex("<br>")
            message.body = rg.Replace(message.body, ControlChars.CrLf)
            rg = New Regex("<(.*?)>")
            message.body = rg.Replace(message.body, "")
            ListView1.Invoke(New Action(Of PrivateMessage)(AddressOf newmsg.Add), message)
            i += 1
            _Delegate = New DDelegate(AddressOf AddItem)
            ListView1.Invoke(_Delegate, message)
            _Delegate = New DDelegate(AddressOf IncBar)
            PrBar1.Invoke(_Delegate, 0)
        Loop
        _Delegate = New DDelegate(AddressOf delBar)
        PrBar1.Invoke(_Delegate, 0)
        news(1) -= count
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        Dim request As HttpWebRequest = DirectCast(WebRequest.Create("http://vkontakte.ru/feed.php"), HttpWebRequest)
        request.Headers.Add(HttpRequestHeader.Cookie, WebBrowser1.Document.Cookie)
        Dim response As HttpWebResponse = DirectCast(request.GetResponse, HttpWebResponse)
        Dim sr As New StreamReader(response.GetResponseStream, System.Text.Encoding.GetEncoding(1251))
        Dim str As String = sr.ReadToEnd
        sr.Close()
        response.Close()
        Dim value As Integer() = Parser(str)
        For count As Integer = 0 To 5
            If value(count) <= news(count) Then
                news(count) = value(count)
            Else
                i = value(count) - news(count)
                Select Case count
                    Case 0
                        With Form1.NotifyIcon1
                            .BalloonTipIcon = ToolTipIcon.Info
                            .BalloonTipText = "Появилось " + i.ToString + " новых друзей"
                            .BalloonTipTitle = "Новые друзья"
                        End With
                        Form1.NotifyIcon1.ShowBalloonTip(20)
                    Case 1
                        With Form1.NotifyIcon1
                            .BalloonTipIcon = ToolTipIcon.Info
                            .BalloonTipText = "Появилось " + i.ToString + " новых сообщений"
                            .BalloonTipTitle = "Новые сообщения"
                            Form1.СообщенияToolStripMenuItem.Text = "Новые сообщения (" + i.ToString + ")"
                            Form1.МоиСообщенияToolStripMenuItem.Text = "Новые сообщения (" + i.ToString + ")"
                        End With
                        Form1.NotifyIcon1.ShowBalloonTip(20)
                        PrBar1.Maximum = i
                        PrBar1.Value = 0
                        PrBar1.Visible = True
                        Label1.Visible = True
                        If Not thread Is Nothing Then thread.Abort()
                        thread = New Thread(AddressOf Me.LoadNewMsg)
                        thread.IsBackground = True
                        Dim b(1) As Object
                        b(0) = i
                        b(1) = WebBrowser1.Document.Cookie
                        thread.Start(b)
                    Case 2
                        With Form1.NotifyIcon1
                            .BalloonTipIcon = ToolTipIcon.Info
                            .BalloonTipText = "Появилось " + i.ToString + " новых встреч"
                            .BalloonTipTitle = "Новые встречи"
                        End With
                        Form1.NotifyIcon1.ShowBalloonTip(20)
                    Case 3
                        With Form1.NotifyIcon1
                            .BalloonTipIcon = ToolTipIcon.Info
                            .BalloonTipText = "Появилось " + i.ToString + " новых фото"
                            .BalloonTipTitle = "Новые фото"
                        End With
                        Form1.NotifyIcon1.ShowBalloonTip(20)
                    Case 4
                        With Form1.NotifyIcon1
                            .BalloonTipIcon = ToolTipIcon.Info
                            .BalloonTipText = "Появилось " + i.ToString + " нового видео"
                            .BalloonTipTitle = "Новое видео"
                        End With
                        Form1.NotifyIcon1.ShowBalloonTip(20)
                    Case 5
                        With Form1.NotifyIcon1
                            .BalloonTipIcon = ToolTipIcon.Info
                            .BalloonTipText = "Появилось " + i.ToString + " новых групп"
                            .BalloonTipTitle = "Новые группы"
                        End With
                        Form1.NotifyIcon1.ShowBalloonTip(20)
                End Select
                news(count) = value(count)
            End If
        Next
    End Sub
    Private Function Parser(ByVal str As String) As Integer()
        Dim reg As New Regex("count=[\d]+")
        Dim mc As MatchCollection = reg.Matches(str)
        Dim value(5) As Integer
        For i As Integer = 0 To mc.Count - 1
            value(i) = Convert.ToInt32(mc(i).Value.Split("="c)(1))
        Next
        Return value
    End Function
    Private Sub Form8_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = True
        Me.Hide()
        SaveMsg()
        Form1.СообщенияToolStripMenuItem.Text = "Новые сообщения (0)"
        Form1.МоиСообщенияToolStripMenuItem.Text = "Новые сообщения (0)"
    End Sub
    Private Sub IncBar(ByVal c)
        PrBar1.Value += 1
    End Sub
    Private Sub delBar(ByVal c)
        PrBar1.Visible = False
        Label1.Visible = False
    End Sub
    Private Sub AddItem(ByVal c)
        Dim item As ListViewItem = ListView1.Items.Add(c.from)
        item.SubItems.Add(c.time)
        item.SubItems.Add(c.theme)
    End Sub
    Private Sub ListView1_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.ItemActivate
        Dim i As Integer = ListView1.SelectedIndices(0)
        ListView1.Items.RemoveAt(i)
        MsgBox(newmsg(i).body)
        newmsg.RemoveAt(i)
        Form16.Show()
        Form1.СообщенияToolStripMenuItem.Text = "Новые сообщения (0)"
        Form1.МоиСообщенияToolStripMenuItem.Text = "Новые сообщения (0)"
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.Refresh()
    End Sub
    Private Function DirtyText(ByVal str As String) As String
        Dim ret As String = ""
        For i As Integer = 0 To str.Length - 1
            If str(i) = ControlChars.Cr Then
                ret += "%0d"
            ElseIf str(i) = ControlChars.Lf Then
                ret += "%0a"
            ElseIf (str(i) >= "а" And str(i) <= "я" Or str(i) >= "А" And str(i) <= "Я") Then
                ret += "%" + Convert.ToString((Convert.ToInt32(str(i)) - 848), 16)
            Else
                ret += "%" + Convert.ToString(Convert.ToInt32(str(i)), 16)
            End If
        Next
        Return ret
    End Function
End Class
