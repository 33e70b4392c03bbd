Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Beenden As System.Windows.Forms.Button

End Class
