''' <summary>
''' Shows the user's ID and login that Form10 read from the site.
''' </summary>
Public Class Form22
    Inherits System.Windows.Forms.Form
    Friend WithEvents Label1 As New Label With {.AutoSize = True, .Location = New Point(12, 12)}

    Public Sub New()
        Me.Text = "Мой ID"
        Me.ClientSize = New System.Drawing.Size(300, 60)
        Me.Controls.Add(Label1)
    End Sub

    Private Sub Form22_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Label1.Text = "Ваш Id: " & Form10.id & "   Ваш Login: " & Form10.login
    End Sub
End Class
