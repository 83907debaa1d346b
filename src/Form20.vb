' Opens pages of a profile in the main window by appending the typed ID to fixed mobile-site paths
' and passing the address to WebBrowser1 on the default Form1 instance. Two text-box handlers gate
' input: KeyPress filters keystrokes, and TextChanged clears non-numeric text and switches all
' eight buttons on or off together.
Public Class Form20

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form1.WebBrowser1.Navigate("https://m.vk.com/id" + TextBox1.Text)
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Form1.WebBrowser1.Navigate("https://m.vk.com/albums" + TextBox1.Text)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Form1.WebBrowser1.Navigate("https://m.vk.com/tag" + TextBox1.Text)
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Form1.WebBrowser1.Navigate("https://m.vk.com/videos" + TextBox1.Text)
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Same address as Button5 with a query string appended after the ID.
        Form1.WebBrowser1.Navigate("https://m.vk.com/videos" + TextBox1.Text + "?section=uploaded")
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Form1.WebBrowser1.Navigate("https://m.vk.com/audios" + TextBox1.Text)
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Unlike the other buttons, the ID goes into an id query parameter.
        Form1.WebBrowser1.Navigate("https://m.vk.com/friends.php?id=" + TextBox1.Text)
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Form1.WebBrowser1.Navigate("https://m.vk.com/gifts" + TextBox1.Text)
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' Pasted non-numeric text is wiped whole, and clearing raises TextChanged again. Text such
        ' as "1.5" can pass IsNumeric and stay.
        If IsNumeric(TextBox1.Text) = False Then TextBox1.Text = ""
        ' Everything is enabled first and then disabled below when the box is empty, so an empty
        ' box always wins.
        Button1.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button13.Enabled = True
        If TextBox1.Text = "" Then
            Button1.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            Button8.Enabled = False
            Button13.Enabled = False
        End If
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Backspace passes so the user can delete, and setting Handled discards any other key.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9") AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

End Class
