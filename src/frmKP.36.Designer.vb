Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents PP_PREV_KnewTest_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_KnewTest_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_KnewTest_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_KnewTest_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_KnewTest_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_M50Plus As System.Windows.Forms.TextBox
End Class
