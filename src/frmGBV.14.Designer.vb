Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    Private WithEvents GBV_SV_RAPE_HTS_POS_FGT50 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_F45to49 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_F40to44 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_F35to39 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_F30to34 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_F25to29 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_F20to24 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_F15to19 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_F10to14 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_FLT10 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_MGT50 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_M45to49 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_M40to44 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_M35to39 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_M30to34 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_M25to29 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_M20to24 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_M15to19 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_M10to14 As TextBox
    Private WithEvents GBV_SV_RAPE_HTS_POS_MLT10 As TextBox
    Private WithEvents Label13 As Label

    Private WithEvents GBV_SV_RAPE_STI_SERVICES_M20to24 As TextBox
    Private WithEvents GBV_SV_RAPE_STI_SERVICES_M15to19 As TextBox
    Private WithEvents GBV_SV_RAPE_STI_SERVICES_M10to14 As TextBox
    Private WithEvents GBV_SV_RAPE_STI_SERVICES_MLT10 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_FGT50 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_F45to49 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_F40to44 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_F35to39 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_F30to34 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_F25to29 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_F20to24 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_F15to19 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_F10to14 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_FLT10 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_MGT50 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_M45to49 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_M40to44 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_M35to39 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_M30to34 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_M25to29 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_M20to24 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_M15to19 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_M10to14 As TextBox
    Private WithEvents GBV_SV_RAPE_COUNSELING_MLT10 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_FGT50 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_F45to49 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_F40to44 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_F35to39 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_F30to34 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_F25to29 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_F20to24 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_F15to19 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_F10to14 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_FLT10 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_MGT50 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_M45to49 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_M40to44 As TextBox
    Private WithEvents GBV_SV_CLINICAL_EXAM_M35to39 As TextBox

End Class
