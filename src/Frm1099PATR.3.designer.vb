Partial Class Frm1099PATR
    Inherits System.Windows.Forms.Form

End Class
