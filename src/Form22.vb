''' <summary>
''' Shows the user's ID and login that Form10 read from the site.
''' </summary>
Public Class Form22

    Private Sub Form22_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Label1.Text = "Ваш Id: " & Form10.id & "   Ваш Login: " & Form10.login
    End Sub
End Class
