Partial Class frmPEP
    Inherits System.Windows.Forms.Form

End Class
