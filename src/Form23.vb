''' <summary>
''' Shows the current address of a browser window so that it can be selected and copied.
''' </summary>
Public Class Form23
    Inherits System.Windows.Forms.Form
    Friend WithEvents TextBox1 As New TextBox With {.ReadOnly = True, .Location = New Point(12, 12), .Width = 460}

    Public Sub New()
        Me.Text = "Текущая ссылка"
        Me.ClientSize = New System.Drawing.Size(484, 45)
        Me.Controls.Add(TextBox1)
    End Sub
End Class
