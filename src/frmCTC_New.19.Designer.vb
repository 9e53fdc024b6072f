Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

End Class
