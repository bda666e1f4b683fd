Partial Class Frm1099LTC
    Inherits System.Windows.Forms.Form

End Class
