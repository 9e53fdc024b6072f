Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KVP_InitiatedART_PWID_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_PWID_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_MSM_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_PP_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_PP_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_PP_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_PP_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_PP_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_PP_F30to34 As System.Windows.Forms.TextBox
End Class
