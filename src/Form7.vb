''' <summary>
''' Hosts an embedded WebBrowser with menu commands for refresh, stop, back, forward, hide and
''' close, plus two buttons that open fixed mobile pages. Each navigation first sets the urlmon
''' session user agent. Navigated shows the progress bar and enables the stop item, ProgressChanged
''' fills the bar, and DocumentCompleted hides it and disables stop again.
''' </summary>
Public Class Form7
    Private Declare Function UrlMkSetSessionOption Lib "urlmon.dll" (ByVal dwOption As Integer, ByVal pBuffer As String, ByVal dwBufferLength As Integer, ByVal dwReserved As Integer) As Integer

    Const URLMON_OPTION_USERAGENT = &H10000001

    Public Sub ChangeUserAgent(ByVal Agent As String)
        ' The length is a character count, which for an ASCII agent such as "Mozilla/5.0" equals
        ' its 11 bytes. A Nothing agent throws when its Length is read.
        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT, Agent, Agent.Length, 0)
    End Sub

    Private Sub ТекущаяСсылкаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ТекущаяСсылкаToolStripMenuItem.Click

        Form23.Show()
        ' Form23 is the default instance, so the address goes into the same form that was just
        ' shown.
        Form23.TextBox1.Text = WebBrowser1.Url.ToString


    End Sub

    Private Sub МойIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles МойIDToolStripMenuItem.Click

        Form22.Show()

    End Sub

    Private Sub СпрятатьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СпрятатьToolStripMenuItem.Click

        Me.Hide()

    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click



        WebBrowser1.Refresh()
        ToolStripMenuItem1.Enabled = True


    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click


        WebBrowser1.Stop()
        ' The stop item stays disabled until the next Navigated event enables it again.
        ToolStripMenuItem2.Enabled = False



    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        WebBrowser1.GoBack()

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click

        WebBrowser1.GoForward()

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click

        Me.Close()

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        ProgressBar1.Hide()
        ToolStripMenuItem2.Enabled = False

    End Sub

    Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged

        ' Maximum is set first so that the clamp on the next line uses the new upper bound.
        ProgressBar1.Maximum = CInt(e.MaximumProgress)
        ' The Value setter throws when the value is outside Minimum to Maximum, so the value is
        ' clamped. With a maximum of 100, a progress of 150 becomes 100 and a progress of -1
        ' becomes 0.
        ProgressBar1.Value = Math.Max(0, Math.Min(CInt(e.CurrentProgress), ProgressBar1.Maximum))

    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated

        ProgressBar1.Show()
        ToolStripMenuItem2.Enabled = True

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        WebBrowser1.Navigate("https://m.vk.com/feed?section=photos")

    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating

        ' This runs on every Navigating event, so the agent is set before each request goes out,
        ' including link clicks inside the page.
        ChangeUserAgent("Mozilla/5.0")

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        WebBrowser1.Navigate("https://m.vk.com/albums")

    End Sub
End Class
