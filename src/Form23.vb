''' <summary>
''' Shows the current address of a browser window so that it can be selected and copied.
''' </summary>
Public Class Form23

End Class
