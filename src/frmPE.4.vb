Partial Public Class frmPE

    Inherits System.Windows.Forms.Form

End Class
