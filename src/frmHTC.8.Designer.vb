Partial Class frmHTC
    Inherits System.Windows.Forms.Form

End Class
