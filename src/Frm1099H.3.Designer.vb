Partial Class Frm1099H
    Inherits System.Windows.Forms.Form


End Class
