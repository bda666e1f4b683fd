Partial Class Frm1099R
    Inherits System.Windows.Forms.Form

End Class
