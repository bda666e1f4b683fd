Partial Class Frm1099INT
    Inherits System.Windows.Forms.Form

  
End Class
