''' <summary>
''' Window opened after a message has been read in Form8.
''' </summary>
Public Class Form16

End Class
