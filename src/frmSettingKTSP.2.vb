Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

End Class
