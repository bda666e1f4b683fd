Partial Class Frm1099MISC
    Inherits System.Windows.Forms.Form

End Class
