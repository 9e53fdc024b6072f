Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KP_PREV_DeclineTest_PWID_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_FSW_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_FSW_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_MSM_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_FSW_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_SexWorkers_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_MSM_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_MSM_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_MSM_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_MSM_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_MSM_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_MSM_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_MSM_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_FSW_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_FSW_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_FSW_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_FSW_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_FSW_F30to34 As System.Windows.Forms.TextBox
End Class
