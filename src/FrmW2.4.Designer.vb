Partial Class FrmW2
    Inherits System.Windows.Forms.Form

End Class
