Partial Class frmLab
    Inherits System.Windows.Forms.Form

End Class
