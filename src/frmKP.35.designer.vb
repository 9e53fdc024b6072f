Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KP_PREV_Known_MSM_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_TestNotRequired_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents PP_PREV_SexWorkers_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents PP_PREV_FishComm_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents PP_PREV_Military_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents PP_PREV_NonInjectDrugUsers_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents PP_PREV_OtherPP_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_FSW_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_MSM_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_PWID_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_TestPositive_PP_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KVP_InitiatedART_FSW_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents KP_PREV_Known_FSW_F15to19 As TextBox
    Friend WithEvents KP_PREV_Known_FSW_F20to24 As TextBox
    Friend WithEvents KP_PREV_Known_FSW_F25to29 As TextBox
    Friend WithEvents KP_PREV_Known_FSW_F30to34 As TextBox
    Friend WithEvents KP_PREV_Known_FSW_F35to39 As TextBox
    Friend WithEvents KP_PREV_Known_FSW_F50Plus As TextBox
    Friend WithEvents PP_PREV_DeclineTest_F20to24 As TextBox
    Friend WithEvents PP_PREV_DeclineTest_F25to29 As TextBox
    Friend WithEvents PP_PREV_DeclineTest_F30to34 As TextBox
    Friend WithEvents PP_PREV_DeclineTest_F35to39 As TextBox
    Friend WithEvents PP_PREV_DeclineTest_F40to44 As TextBox
    Friend WithEvents PP_PREV_DeclineTest_F45to49 As TextBox
    Friend WithEvents PP_PREV_DeclineTest_F50Plus As TextBox
    Friend WithEvents PP_PREV_KnewTest_F20to24 As TextBox
    Friend WithEvents PP_PREV_KnewTest_F25to29 As TextBox
End Class
