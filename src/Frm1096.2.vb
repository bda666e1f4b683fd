Partial Public Class Frm1096
    Inherits System.Windows.Forms.Form

End Class
