Partial Class Form5
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
End Class
