' Shows a column of station buttons; each one loads a fixed playlist address into the hidden
' browser control, and a help button pops up text kept in a hidden text box. Before each browser
' navigation, the Navigating handler sets the urlmon session user agent through a native call, so
' every station request carries the same desktop browser identity. The browser control is the only
' state the handlers share, and the buttons can be pressed in any order.
Imports System.Runtime.InteropServices
Public Class Form5
    ''' <summary>
    ''' The declaration names neither Ansi nor Unicode, so the String is marshalled as Ansi. The
    ''' length passed is a character count, which equals the byte count only for single-byte text
    ''' such as the ASCII agent used below.
    ''' </summary>
    Private Declare Function UrlMkSetSessionOption Lib "urlmon.dll" _
    (ByVal dwOption As Integer, _
    ByVal pBuffer As String, _
    ByVal dwBufferLength As Integer, _
    ByVal dwReserved As Integer) As Integer

    ''' <summary>
    ''' Option identifier that urlmon takes for the session-wide user agent string.
    ''' </summary>
    Const URLMON_OPTION_USERAGENT = &H10000001

    ''' <summary>
    ''' Passes the agent's length as the buffer size and zero for the reserved argument; the native
    ''' result is discarded.
    ''' </summary>
    Public Sub ChangeUserAgent(ByVal Agent As String)
        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT, Agent, Agent.Length, 0)
    End Sub
    ''' <summary>
    ''' Every station button works the same way: a fixed playlist address becomes a Uri and is
    ''' handed to the hidden browser, and nothing here reads the response.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim uri As System.Uri = New System.Uri("https://www.aimp.ru/forum/index.php?action=dlattach;topic=22023.0;attach=62070")
        WebBrowser1.Navigate(uri)
    End Sub
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim uri As System.Uri = New System.Uri("http://nashe1.hostingradio.ru/nashe-128.mp3.m3u")
        WebBrowser1.Navigate(uri)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim uri As System.Uri = New System.Uri("https://www.energy.de/energy.m3u")
        WebBrowser1.Navigate(uri)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim uri As System.Uri = New System.Uri("https://laradiofm.ru/download/23-ru-m3u")
        WebBrowser1.Navigate(uri)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim uri As System.Uri = New System.Uri("https://radiopotok.ru/f/station_m3u/station_308.m3u")
        WebBrowser1.Navigate(uri)
    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim uri As System.Uri = New System.Uri("https://laradiofm.ru/download/397-ru-m3u")
        WebBrowser1.Navigate(uri)
    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim uri As System.Uri = New System.Uri("https://radiopotok.ru/f/station_m3u/station_177.m3u")
        WebBrowser1.Navigate(uri)
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim uri As System.Uri = New System.Uri("https://laradiofm.ru/download/323-ru-m3u")
        WebBrowser1.Navigate(uri)
    End Sub
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim uri As System.Uri = New System.Uri("http://radioshock.ru/radioshock.m3u")
        WebBrowser1.Navigate(uri)
    End Sub

    ''' <summary>
    ''' Focus only takes effect once the control is visible, so it is set in Shown rather than in
    ''' the constructor or Load.
    ''' </summary>
    Private Sub Form5_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Button37.Focus()
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim uri As System.Uri = New System.Uri("https://radiopotok.ru/f/station_m3u/station_597.m3u")
        WebBrowser1.Navigate(uri)
    End Sub

    ''' <summary>
    ''' The text comes from the form's resource file through the designer, so the help text is
    ''' edited there rather than here.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Navigating fires before each request, including the first, so the agent is in place before
    ''' any station loads even though nothing sets it at startup.
    ''' </summary>
    Private Sub WebBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ChangeUserAgent("Mozilla/5.0 (Windows NT 6.3; Win64; x64; rv:70.0) Gecko/20100101 Firefox/70.0")
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim uri As System.Uri = New System.Uri("http://noisefm.ru/play.m3u")
        WebBrowser1.Navigate(uri)
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim uri As System.Uri = New System.Uri("https://www.radiorecord.fm/m3u/rr320-28kbps.m3u")
        WebBrowser1.Navigate(uri)
    End Sub

    ''' <summary>
    ''' Adding a station means adding a button in the designer plus a handler of this same shape.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim uri As System.Uri = New System.Uri("https://laradiofm.ru/download/2177-ru-m3u")
        WebBrowser1.Navigate(uri)
    End Sub
End Class
