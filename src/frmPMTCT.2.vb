Partial Public Class frmPMTCT
    Inherits System.Windows.Forms.Form
End Class
