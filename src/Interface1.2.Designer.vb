Partial Class Interface1
    Inherits System.Windows.Forms.Form

    Friend WithEvents UA6 As System.Windows.Forms.Label
    Friend WithEvents UA5 As System.Windows.Forms.Label
    Friend WithEvents UA4 As System.Windows.Forms.Label
    Friend WithEvents UA3 As System.Windows.Forms.Label
    Friend WithEvents UA2 As System.Windows.Forms.Label
    Friend WithEvents UA1 As System.Windows.Forms.Label
    Friend WithEvents UA0 As System.Windows.Forms.Label
    Friend WithEvents interface1_connectee As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
End Class
