Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KVP_TestPositive_PP_F25to29 As TextBox
    Friend WithEvents KVP_TestPositive_PP_F20to24 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_FTotal As TextBox
    Friend WithEvents KVP_TestPositive_PWID_F50Plus As TextBox
    Friend WithEvents KVP_TestPositive_PWID_F45to49 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_F40to44 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_F35to39 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_F30to34 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_F25to29 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_F20to24 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_MTotal As TextBox
    Friend WithEvents KVP_TestPositive_PWID_M50Plus As TextBox
    Friend WithEvents KVP_TestPositive_PWID_M45to49 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_M40to44 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_M35to39 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_M30to34 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_M25to29 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_M20to24 As TextBox
    Friend WithEvents KVP_TestPositive_PWID_M15to19 As TextBox
    Friend WithEvents KVP_TestPositive_MSM_MTotal As TextBox
    Friend WithEvents KVP_TestPositive_MSM_M50Plus As TextBox
    Friend WithEvents KVP_TestPositive_MSM_M45to49 As TextBox
    Friend WithEvents KVP_TestPositive_MSM_M40to44 As TextBox
    Friend WithEvents KVP_TestPositive_MSM_M35to39 As TextBox
    Friend WithEvents KVP_TestPositive_MSM_M30to34 As TextBox
    Friend WithEvents KVP_TestPositive_MSM_M25to29 As TextBox
    Friend WithEvents KVP_TestPositive_MSM_M20to24 As TextBox
    Friend WithEvents KVP_TestPositive_FSW_FTotal As TextBox
    Friend WithEvents KVP_TestPositive_FSW_F50Plus As TextBox
    Friend WithEvents KVP_TestPositive_FSW_F45to49 As TextBox
    Friend WithEvents KVP_TestPositive_FSW_F40to44 As TextBox
    Friend WithEvents KVP_TestPositive_FSW_F35to39 As TextBox
    Friend WithEvents KVP_TestPositive_FSW_F30to34 As TextBox
    Friend WithEvents KVP_TestPositive_FSW_F25to29 As TextBox
    Friend WithEvents KVP_TestPositive_FSW_F20to24 As TextBox
    Friend WithEvents PP_PREV_OtherPP_FTotal As TextBox
End Class
