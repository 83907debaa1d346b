Imports System.Runtime.InteropServices
Public Class Form9
    ''' <summary>
    ''' urlmon session option that sets the user agent string for this process.
    ''' </summary>
    Private Const URLMON_OPTION_USERAGENT As Integer = &H10000001
    <DllImport("urlmon.dll", CharSet:=CharSet.Ansi)> _
    Private Shared Function UrlMkSetSessionOption(ByVal dwOption As Integer, _
         ByVal pBuffer As String, ByVal dwBufferLength As Integer, _
         ByVal dwReserved As Integer) As Integer
    End Function
    Public Sub ChangeUserAgent(ByVal Agent As String)
        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT, Agent, Agent.Length, 0)
    End Sub
    Private Sub СпрятатьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СпрятатьToolStripMenuItem.Click
        Me.Hide()
    End Sub

    Private Sub ОбновитьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбновитьToolStripMenuItem.Click
        WebBrowser1.Refresh()
        MToolStripMenuItem.Enabled = True

    End Sub

    Private Sub ВлевоToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВлевоToolStripMenuItem.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ВправоToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВправоToolStripMenuItem.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ЗакрытьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗакрытьToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' WebBrowser can report a negative progress or one above the maximum, and
        ' ProgressBar.Value outside 0..Maximum throws, so such events are dropped.
        If e.CurrentProgress < 0 OrElse e.CurrentProgress > e.MaximumProgress Then
            Return
        End If
        ' Maximum is set before Value so that Value never falls outside the new range.
        ProgressBar1.Maximum = CInt(e.MaximumProgress)
        ProgressBar1.Value = CInt(e.CurrentProgress)
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ProgressBar1.Hide()
        WebBrowser1.Show()
        MToolStripMenuItem.Enabled = False
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ' The stop item is enabled only between Navigated and DocumentCompleted, i.e. while a page
        ' is still loading.
        ProgressBar1.Show()
        MToolStripMenuItem.Enabled = True
    End Sub

    Private Sub MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MToolStripMenuItem.Click
        Me.WebBrowser1.Stop()
        MToolStripMenuItem.Enabled = False

    End Sub

    Private Sub ФункцииToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ФункцииToolStripMenuItem.Click
        Form23.Show()
        Form23.TextBox1.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub OnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem.Click
        WebBrowser1.Navigate("http://0s.nv4q.nvqws3booj2q.nblu.ru/cgi-bin/login?page=https%3A%2F%2Fmy.mail.ru%2F")
        Label1.Visible = True
        ' The active mode is shown in bold and the other in regular, so exactly one of On and Off
        ' is bold at a time.
        Dim boldFont As New Font(OnToolStripMenuItem.Font, FontStyle.Bold)
        OnToolStripMenuItem.Font = boldFont
        Dim regularFont As New Font(OffToolStripMenuItem.Font, FontStyle.Regular)
        OffToolStripMenuItem.Font = regularFont

    End Sub

    Private Sub OffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem.Click
        WebBrowser1.Navigate("http://my.mail.ru/")
        Label1.Visible = False
        Dim boldFont As New Font(OffToolStripMenuItem.Font, FontStyle.Bold)
        OffToolStripMenuItem.Font = boldFont
        Dim regularFont As New Font(OnToolStripMenuItem.Font, FontStyle.Regular)
        OnToolStripMenuItem.Font = regularFont
    End Sub


    Private Sub WebBrowser1_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ' The user agent is set again before every navigation, so each request, including those
        ' started by the page itself, goes out with it.
        ChangeUserAgent("Mozilla/5.0 (Windows NT 6.3; Win64; x64; rv:70.0) Gecko/20100101 Firefox/70.0")
    End Sub
End Class
