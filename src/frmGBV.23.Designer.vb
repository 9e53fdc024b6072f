Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    Private WithEvents GBV_PE_HTS_POS_ENROLLED_F40to44 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_F35to39 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_F30to34 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_F25to29 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_F20to24 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_F15to19 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_F10to14 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_FLT10 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_MGT50 As System.Windows.Forms.TextBox
    Private WithEvents Label98 As Label
    Private WithEvents Label78 As Label
    Private WithEvents Label51 As Label
    Private WithEvents Label79 As Label
    Private WithEvents Label86 As Label
    Private WithEvents Label85 As Label
    Private WithEvents Label84 As Label
    Private WithEvents Label82 As Label
    Private WithEvents Label83 As Label
    Private WithEvents Label81 As Label
End Class
