Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    Private WithEvents Label92 As System.Windows.Forms.Label
    Private WithEvents Label93 As System.Windows.Forms.Label
    Private WithEvents Label94 As System.Windows.Forms.Label
    Private WithEvents Label95 As System.Windows.Forms.Label
    Private WithEvents Label96 As System.Windows.Forms.Label
    Public WithEvents tableLayoutPanelGBV As System.Windows.Forms.TableLayoutPanel
    Private WithEvents Label99 As System.Windows.Forms.Label
    Private WithEvents Label90 As System.Windows.Forms.Label
    Private WithEvents Label104 As System.Windows.Forms.Label
    Private WithEvents Label103 As System.Windows.Forms.Label
    Private WithEvents Label100 As System.Windows.Forms.Label
    Private WithEvents Label91 As System.Windows.Forms.Label
    Private WithEvents Label101 As System.Windows.Forms.Label
    Private WithEvents Label89 As System.Windows.Forms.Label
    Private WithEvents Label102 As System.Windows.Forms.Label
    Private WithEvents Label88 As System.Windows.Forms.Label
    Private WithEvents Label87 As System.Windows.Forms.Label
    Private WithEvents GBV_SV_RAPE_PEP_ELIGIBLE_MLT10 As System.Windows.Forms.TextBox
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39 As System.Windows.Forms.TextBox
    Private WithEvents GBV_PE_HTS_POS_ENROLLED_M45to49 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24 As System.Windows.Forms.TextBox
    Private WithEvents Label97 As System.Windows.Forms.Label
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14 As System.Windows.Forms.TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10 As System.Windows.Forms.TextBox
End Class
