''' <summary>
''' Declares the public class Form2, which has no members of its own here.
''' </summary>
Public Class Form2

End Class
