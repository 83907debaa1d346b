''' <summary>
''' Main window: the mobile site in WebBrowser1, the account counts that Form10 writes into the
''' labels and the title, the tray icon for notices and a menu that opens every other screen.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Form10 stays hidden; its browsers load the desktop pages whose text it scans for counts.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form10.web_wall.Navigate("https://vk.com/id0")
        Form10.web_friends.Navigate("https://vk.com/friends")
        Form10.podpis.Navigate("https://vk.com/friends?section=requests")
        Form10.Notif.Navigate("https://vk.com/feed")
        Timer1.Enabled = True
    End Sub

    ' Each reload of Notif re-reads the menu counters and raises the notices.
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Form10.Notif.Navigate("https://vk.com/feed")
    End Sub

    Private Sub НовостиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles НовостиToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub РадиоToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles РадиоToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub ФотоДрузейToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ФотоДрузейToolStripMenuItem.Click
        Form7.Show()
    End Sub

    Private Sub СообщенияToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СообщенияToolStripMenuItem.Click, МоиСообщенияToolStripMenuItem.Click
        Form8.Show()
    End Sub

    Private Sub MailRuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MailRuToolStripMenuItem.Click
        Form9.Show()
    End Sub

    Private Sub YoutubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeToolStripMenuItem.Click
        Form11.Show()
    End Sub

    Private Sub FacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookToolStripMenuItem.Click
        Form24.Show()
    End Sub

    Private Sub ПроксиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПроксиToolStripMenuItem.Click
        Form14.Show()
    End Sub

    Private Sub СсылкиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СсылкиToolStripMenuItem.Click
        Form20.Show()
    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        Me.Show()
        Me.Activate()
    End Sub

    Private Sub ВыходToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВыходToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
