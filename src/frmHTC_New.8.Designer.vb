Partial Class frmHTC_New
    Inherits System.Windows.Forms.Form

End Class
