Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    Friend WithEvents F50Plus_11 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_11 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_11 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_12 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_12 As System.Windows.Forms.TextBox
    Friend WithEvents TotalMN_14 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_13 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_14 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_14 As System.Windows.Forms.TextBox
    Friend WithEvents TotalMN_15 As System.Windows.Forms.TextBox
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents TotalFN_12 As System.Windows.Forms.TextBox
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
End Class
