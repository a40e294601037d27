Partial Class form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Room01 As System.Windows.Forms.TextBox
    Friend WithEvents Room02 As System.Windows.Forms.TextBox
    Friend WithEvents Room03 As System.Windows.Forms.TextBox
    Friend WithEvents Room04 As System.Windows.Forms.TextBox
    Friend WithEvents Room05 As System.Windows.Forms.TextBox
    Friend WithEvents Room06 As System.Windows.Forms.TextBox
    Friend WithEvents Room07 As System.Windows.Forms.TextBox
    Friend WithEvents Room08 As System.Windows.Forms.TextBox
    Friend WithEvents Room09 As System.Windows.Forms.TextBox
    Friend WithEvents Room10 As System.Windows.Forms.TextBox
    Friend WithEvents Room11 As System.Windows.Forms.TextBox
    Friend WithEvents Room12 As System.Windows.Forms.TextBox
    Friend WithEvents Room13 As System.Windows.Forms.TextBox
    Friend WithEvents Room14 As System.Windows.Forms.TextBox
    Friend WithEvents Room15 As System.Windows.Forms.TextBox
    Friend WithEvents Room16 As System.Windows.Forms.TextBox
    Friend WithEvents Room17 As System.Windows.Forms.TextBox
    Friend WithEvents Room18 As System.Windows.Forms.TextBox
    Friend WithEvents Room19 As System.Windows.Forms.TextBox
    Friend WithEvents Room20 As System.Windows.Forms.TextBox
    Friend WithEvents Room21 As System.Windows.Forms.TextBox
    Friend WithEvents Room22 As System.Windows.Forms.TextBox
    Friend WithEvents Room23 As System.Windows.Forms.TextBox
    Friend WithEvents Room24 As System.Windows.Forms.TextBox
    Friend WithEvents Room25 As System.Windows.Forms.TextBox
    Friend WithEvents Room26 As System.Windows.Forms.TextBox
    Friend WithEvents Room27 As System.Windows.Forms.TextBox
    Friend WithEvents Room28 As System.Windows.Forms.TextBox
    Friend WithEvents Room29 As System.Windows.Forms.TextBox
    Friend WithEvents Room30 As System.Windows.Forms.TextBox
End Class
