Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents PP_PREV_FishComm_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_FishComm_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DispPersons_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DispPersons_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DispPersons_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_SexWorkers_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_SexWorkers_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_SexWorkers_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_SexWorkers_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_TestNotRequired_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_KnewTest_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_MSM_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents PP_PREV_TestNotRequired_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_TestNotRequired_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_FishComm_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents PP_PREV_FishComm_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DispPersons_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents PP_PREV_DispPersons_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DispPersons_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DispPersons_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DispPersons_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DispPersons_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_SexWorkers_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_SexWorkers_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_SexWorkers_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_TestNotRequired_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_TestNotRequired_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_TestNotRequired_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_TestNotRequired_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_TestNotRequired_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DeclineTest_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_DeclineTest_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_KnewTest_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents PP_PREV_Known_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_DeclineTest_PWID_FTotal As System.Windows.Forms.TextBox
End Class
