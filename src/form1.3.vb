Partial Class form1
    Inherits System.Windows.Forms.Form

End Class
