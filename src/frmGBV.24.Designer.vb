Partial Class frmGBV
    Inherits System.Windows.Forms.Form

End Class
