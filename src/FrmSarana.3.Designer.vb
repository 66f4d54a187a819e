Partial Class FrmSarana
    Inherits System.Windows.Forms.Form

End Class
