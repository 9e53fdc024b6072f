Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents PP_PREV_OtherPP_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_OtherPP_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_OtherPP_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_OtherPP_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_OtherPP_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_OtherPP_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_OtherPP_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_NonInjectDrugUsers_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_NonInjectDrugUsers_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_NonInjectDrugUsers_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_NonInjectDrugUsers_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_NonInjectDrugUsers_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_NonInjectDrugUsers_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_NonInjectDrugUsers_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_NonInjectDrugUsers_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_MobilePop_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Military_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Military_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Military_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Military_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Military_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Military_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Military_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Military_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_FishComm_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_FishComm_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_FishComm_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_FishComm_F40to44 As System.Windows.Forms.TextBox
End Class
