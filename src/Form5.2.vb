Public Class Form5

    ''' <summary>
    ''' Sets an option on the urlmon session of this process, which the WebBrowser control uses for
    ''' its requests.
    ''' </summary>
    Private Declare Function UrlMkSetSessionOption Lib "urlmon.dll" (ByVal dwOption As Integer, ByVal pBuffer As String, ByVal dwBufferLength As Integer, ByVal dwReserved As Integer) As Integer
    ''' <summary>
    ''' Option id that selects the user-agent string for that session.
    ''' </summary>
    Private Const URLMON_OPTION_USERAGENT = &H10000001

    ''' <summary>
    ''' Declared as Function but never returns a value, so callers get Nothing and ignore it. The
    ''' length passed is the character count of Agent.
    ''' </summary>
    Public Function ChangeUserAgent(ByVal Agent As String)

        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT, Agent, Agent.Length, Nothing)

    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' WebBrowser1 is hidden, so nothing is shown in the form. Opening the playlist passes it
        ' to the program registered for .m3u files, which starts the stream. Every station button
        ' below works the same way.
        Dim url = New Uri("https://megapolisnight.ru/uploads/s/e/o/b/eobnu4mwt3dv/file/RH3Jttmu.m3u")
        WebBrowser1.Navigate(url)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim url = New Uri("http://nashe1.hostingradio.ru/nashe-128.mp3.m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim url = New Uri("http://radiostream.akado.ru/playlist/radio.m3u?station=nrj&stream=128")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim url = New Uri("https://laradiofm.ru/download/23-ru-m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim url = New Uri("https://laradiofm.ru/download/279-ru-m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim url = New Uri("https://radiopotok.ru/f/station_m3u/station_308.m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Dim url = New Uri("https://laradiofm.ru/download/397-ru-m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Dim url = New Uri("http://radiostream.akado.ru/playlist/radio.m3u?station=radioromantika&stream=128")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Dim url = New Uri("https://laradiofm.ru/download/323-ru-m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Dim url = New Uri("http://radiostream.akado.ru/playlist/radio.m3u?station=dorognoezlatoust&stream=192")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Dim url = New Uri("https://laradiofm.ru/download/18-ru-m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Form5_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Shown fires once, after the first display, when the button can already take focus.
        Button37.Focus()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim url = New Uri("http://radiostream.akado.ru/playlist/radio.m3u?station=relaxfm&stream=128")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The help text is stored in the hidden TextBox1, loaded from the form resources.
        MsgBox(TextBox1.Text)
    End Sub

    Private Sub WebBrowser1_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ' Runs before every navigation, so each playlist request goes out with this desktop
        ' browser identity. The option covers the whole urlmon session, so later requests from the
        ' control also use it.
        ChangeUserAgent("Mozilla/5.0 (Windows NT 6.3; Win64; x64; rv:70.0) Gecko/20100101 Firefox/70.0")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim url = New Uri("https://radiopotok.ru/f/station_m3u/station_1574.m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim url = New Uri("https://www.radiorecord.fm/m3u/rr320-28kbps.m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim url = New Uri("https://laradiofm.ru/download/2177-ru-m3u")
        WebBrowser1.Navigate(url)
    End Sub
End Class
