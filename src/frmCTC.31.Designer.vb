Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    Friend WithEvents MLT1N_24 As TextBox
    Friend WithEvents M50Plus_19 As TextBox
    Friend WithEvents TotalMN_24 As TextBox
    Friend WithEvents M5to9N_19 As TextBox
    Friend WithEvents TotalMN_25 As TextBox
    Friend WithEvents M1to4N_19 As TextBox
End Class
