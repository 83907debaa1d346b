Public Class Form11
    Private Const URLMON_OPTION_USERAGENT As Integer = &H10000001

    Private Declare Function UrlMkSetSessionOption Lib "urlmon.dll" (ByVal dwOption As Integer, ByVal pBuffer As String, ByVal dwBufferLength As Integer, ByVal dwReserved As Integer) As Integer

    Public Sub ChangeUserAgent(ByVal Agent As String)
        ' A Declare without Ansi or Unicode passes the string as ANSI, so Agent.Length equals the
        ' byte count for an ASCII agent string.
        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT, Agent, Agent.Length, 0)
    End Sub


    Private Sub СпрятатьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СпрятатьToolStripMenuItem.Click
        ' Hide keeps the form and its loaded page for reuse, unlike Close.
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        WebBrowser1.Refresh()
        ' The stop button is enabled only while a load may be running. Completion or Stop disables
        ' it again.
        ToolStripMenuItem2.Enabled = True
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        WebBrowser1.Stop()
        ToolStripMenuItem2.Enabled = False
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ProgressBar1.Hide()
        WebBrowser1.Show()
        ToolStripMenuItem2.Enabled = False
    End Sub

    Private Sub ФункцииToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ФункцииToolStripMenuItem.Click
        Form23.Show()
        Form23.TextBox1.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ' The urlmon user-agent option applies to the whole process and only to requests started
        ' after it is set, so it is set again before every navigation.
        ChangeUserAgent("Mozilla/4.0 (compatible; MSIE 7.0; Windows NT 10.0; WOW64; Trident/8.0; .NET4.0C; .NET4.0E)")
    End Sub
End Class
