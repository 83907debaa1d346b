' Adds two button handlers that each point the form's WebBrowser1 control at a fixed M3U playlist
' address.
Partial Class Form5

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Building a Uri first makes a malformed address fail here, before Navigate is called.
        Dim url = New Uri("https://laradiofm.ru/download/279-ru-m3u")
        WebBrowser1.Navigate(url)
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Dim url = New Uri("http://radiostream.akado.ru/playlist/radio.m3u?station=dorognoezlatoust&stream=192")
        WebBrowser1.Navigate(url)
    End Sub
End Class
