''' <summary>
''' Window opened after a message has been read in Form8.
''' </summary>
Public Class Form16
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Me.Text = "Сообщение прочитано"
        Me.ClientSize = New System.Drawing.Size(300, 100)
    End Sub
End Class
