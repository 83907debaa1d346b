Imports System.Runtime.InteropServices

Public Class Form24

    Private Const URLMON_OPTION_USERAGENT = &H10000001

    'Windows API function
    <DllImport("urlmon.dll", CharSet:=CharSet.Ansi)>
    Private Shared Function UrlMkSetSessionOption(ByVal dwOption As Integer, ByVal pBuffer As String, dwBufferLength As Integer, ByVal dwReserved As Integer) As Integer

    End Function

    'Changes the UserAgent
    Sub ChangeUserAgent(Agent As String)
        ' The length passed is the character count, which matches the Ansi byte count only while
        ' the agent text is single-byte.
        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT, Agent, Agent.Length, 0)
    End Sub
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ProgressBar1.Hide()
        PToolStripMenuItem.Enabled = False
    End Sub

    Private Sub СпрятатьToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles СпрятатьToolStripMenuItem.Click
        ' Hide keeps the form and its loaded page, while Close disposes the form.
        Hide()
    End Sub


    Private Sub RefreshToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshToolStripMenuItem.Click
        WebBrowser1.Refresh()
        PToolStripMenuItem.Enabled = True
    End Sub

    Private Sub XToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub LeftToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LeftToolStripMenuItem.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub RightToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RightToolStripMenuItem.Click
        WebBrowser1.GoForward()

    End Sub

    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' Maximum is set first so the range check below uses the new bound.
        ProgressBar1.Maximum = e.MaximumProgress
        ' Values outside 0 to Maximum would make the Value assignment throw, so they are skipped.
        If e.CurrentProgress >= 0 AndAlso e.CurrentProgress <= e.MaximumProgress Then
            ProgressBar1.Value = e.CurrentProgress
        End If
    End Sub

    Private Sub WebBrowser1_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ' The bar stays visible until DocumentCompleted hides it.
        ProgressBar1.Show()
        PToolStripMenuItem.Enabled = True

    End Sub

    Private Sub PToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PToolStripMenuItem.Click
        WebBrowser1.Stop()
        PToolStripMenuItem.Enabled() = False
    End Sub

    Private Sub ТекущаяСсылкаToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ТекущаяСсылкаToolStripMenuItem.Click
        Form23.Show()
        Form23.TextBox1.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub OnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnToolStripMenuItem.Click
        WebBrowser1.Navigate("http://0s.o53xo.mzqwgzlcn5xwwltdn5wq.nblu.ru/")
        Label1.Visible = True
        ' Bold marks the active mode. The designer makes Off bold at start to match the default
        ' address.
        Dim boldFont As New Font(OnToolStripMenuItem.Font, FontStyle.Bold)
        OnToolStripMenuItem.Font = boldFont
        Dim regularFont As New Font(OffToolStripMenuItem.Font, FontStyle.Regular)
        OffToolStripMenuItem.Font = regularFont
    End Sub

    Private Sub OffToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OffToolStripMenuItem.Click
        WebBrowser1.Navigate("https://facebook.com/")
        Label1.Visible = False
        Dim boldFont As New Font(OffToolStripMenuItem.Font, FontStyle.Bold)
        OffToolStripMenuItem.Font = boldFont
        Dim regularFont As New Font(OnToolStripMenuItem.Font, FontStyle.Regular)
        OnToolStripMenuItem.Font = regularFont
    End Sub

    Private Sub WebBrowser1_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ' Navigating fires before the request goes out, so the session-wide user agent is set in
        ' time for every page, not only the first.
        ChangeUserAgent("Mozilla/5.0 (Windows NT 6.3; Win64; x64; rv:70.0) Gecko/20100101 Firefox/70.0")
    End Sub
End Class
