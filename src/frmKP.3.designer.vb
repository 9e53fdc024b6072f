Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PP_F25to29, 4, 48)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PP_F20to24, 3, 48)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_FTotal, 10, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_F50Plus, 9, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_F45to49, 8, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_F40to44, 7, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_F35to39, 6, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_F30to34, 5, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_F25to29, 4, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_F20to24, 3, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_MTotal, 10, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_M50Plus, 9, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_M45to49, 8, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_M40to44, 7, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_M35to39, 6, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_M30to34, 5, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_M25to29, 4, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_M20to24, 3, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_M15to19, 2, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_MTotal, 10, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_M50Plus, 9, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_M45to49, 8, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_M40to44, 7, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_M35to39, 6, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_M30to34, 5, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_M25to29, 4, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_M20to24, 3, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_FTotal, 10, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_F50Plus, 9, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_F45to49, 8, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_F40to44, 7, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_F35to39, 6, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_F30to34, 5, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_F25to29, 4, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_F20to24, 3, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_FTotal, 10, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_F50Plus, 9, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_F45to49, 8, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_F40to44, 7, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_F35to39, 6, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_F30to34, 5, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_F25to29, 4, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_F20to24, 3, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_FTotal, 10, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_F50Plus, 9, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_F45to49, 8, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_F40to44, 7, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_F35to39, 6, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_F30to34, 5, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_F25to29, 4, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_F20to24, 3, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_FTotal, 10, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_F50Plus, 9, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_F45to49, 8, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_F40to44, 7, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_F35to39, 6, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_F30to34, 5, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_F25to29, 4, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_F20to24, 3, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_MobilePop_F15to19, 2, 35)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_FTotal, 10, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_F50Plus, 9, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_F45to49, 8, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_F40to44, 7, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_F35to39, 6, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_F30to34, 5, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_F25to29, 4, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_F20to24, 3, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_FTotal, 10, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_F50Plus, 9, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_F45to49, 8, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_F40to44, 7, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_F35to39, 6, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_F30to34, 5, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_F35to39, 6, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_F30to34, 5, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_F25to29, 4, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_F40to44, 7, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_F35to39, 6, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_F25to29, 4, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_F20to24, 3, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_TestNotRequired_F35to39, 6, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_F15to19, 2, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_M15to19, 2, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label69, 0, 53)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_TestNotRequired_F30to34, 5, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_TestNotRequired_F25to29, 4, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_F25to29, 4, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label70, 1, 54)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_F20to24, 3, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_FTotal, 10, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label71, 0, 52)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label72, 0, 50)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_F50Plus, 9, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_F45to49, 8, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_F40to44, 7, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_F20to24, 3, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DispPersons_F15to19, 2, 29)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_FTotal, 10, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_F50Plus, 9, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_F45to49, 8, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_TestNotRequired_FTotal, 10, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_TestNotRequired_F50Plus, 9, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_TestNotRequired_F45to49, 8, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_TestNotRequired_F40to44, 7, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_TestNotRequired_F20to24, 3, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_FTotal, 10, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_F15to19, 2, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_FTotal, 10, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_FTotal, 10, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_FTotal, 10, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_MTotal, 10, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_M15to19, 2, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_MTotal, 10, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_F15to19, 2, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_FTotal, 10, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_MTotal, 10, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_MTotal, 10, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_FTotal, 10, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_FTotal, 10, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_MTotal, 10, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_MTotal, 10, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_FTotal, 10, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_F30to34, 5, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_M50Plus, 9, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_M45to49, 8, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_M40to44, 7, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_M35to39, 6, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_M30to34, 5, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_M25to29, 4, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_M20to24, 3, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_M50Plus, 9, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_M45to49, 8, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_M40to44, 7, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_M35to39, 6, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_M30to34, 5, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_M25to29, 4, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_M20to24, 3, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_F50Plus, 9, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_F45to49, 8, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_F40to44, 7, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_F35to39, 6, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_F30to34, 5, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_F50Plus, 9, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_F45to49, 8, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_F40to44, 7, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_F25to29, 4, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_F35to39, 6, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_F30to34, 5, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_F25to29, 4, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_F20to24, 3, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_M50Plus, 9, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_M45to49, 8, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_M40to44, 7, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_M35to39, 6, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_M30to34, 5, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_M25to29, 4, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_M20to24, 3, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_M50Plus, 9, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_M45to49, 8, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_M40to44, 7, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_M35to39, 6, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_M30to34, 5, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_M25to29, 4, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_M20to24, 3, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_F50Plus, 9, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_F45to49, 8, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_F40to44, 7, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_F35to39, 6, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_F30to34, 5, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_F25to29, 4, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_F20to24, 3, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_F15to19, 2, 9)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_PWID_M15to19, 2, 8)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_MSM_M15to19, 2, 7)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_KnewTest_FSW_F15to19, 2, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_F15to19, 2, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_F45to49, 8, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_F40to44, 7, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_M15to19, 2, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label75, 9, 1)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label76, 8, 1)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label77, 7, 1)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_MSM_M15to19, 2, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_F15to19, 2, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_F15to19, 2, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_TestNotRequired_F15to19, 2, 24)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_SexWorkers_F15to19, 2, 27)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_FishComm_F15to19, 2, 31)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Military_F15to19, 2, 33)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_NonInjectDrugUsers_F15to19, 2, 37)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_OtherPP_F15to19, 2, 39)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_FSW_F15to19, 2, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_MSM_M15to19, 2, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PWID_F15to19, 2, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_TestPositive_PP_F15to19, 2, 48)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KVP_InitiatedART_FSW_F15to19, 2, 51)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label195, 0, 0)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label198, 2, 1)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label86, 3, 1)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label87, 4, 1)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label88, 5, 1)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label89, 6, 1)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_F15to19, 2, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_F20to24, 3, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_F25to29, 4, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_F30to34, 5, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_F35to39, 6, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_FSW_F50Plus, 9, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_F20to24, 3, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_F25to29, 4, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_F30to34, 5, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_F35to39, 6, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_F40to44, 7, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_F45to49, 8, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_DeclineTest_F50Plus, 9, 22)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_F20to24, 3, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_F25to29, 4, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_F30to34, 5, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_F35to39, 6, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_F40to44, 7, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_F45to49, 8, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_KnewTest_F50Plus, 9, 20)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_F20to24, 3, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_F25to29, 4, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_F30to34, 5, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_F35to39, 6, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_F40to44, 7, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_F45to49, 8, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.PP_PREV_Known_F50Plus, 9, 18)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_F20to24, 3, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_F25to29, 4, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_F30to34, 5, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_F35to39, 6, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_F40to44, 7, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_F45to49, 8, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_F50Plus, 9, 13)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_M20to24, 3, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_M25to29, 4, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_M30to34, 5, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_M35to39, 6, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_M40to44, 7, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_M45to49, 8, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_PWID_M50Plus, 9, 12)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_M20to24, 3, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_M25to29, 4, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_M30to34, 5, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_M35to39, 6, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_M40to44, 7, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_M45to49, 8, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_MSM_M50Plus, 9, 11)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_F20to24, 3, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_F25to29, 4, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_F30to34, 5, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_F35to39, 6, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_F40to44, 7, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_F45to49, 8, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_F50Plus, 9, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_Known_PWID_F20to24, 3, 5)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label90, 0, 43)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label91, 0, 41)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label92, 0, 44)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label93, 1, 46)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label95, 0, 51)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.KP_PREV_DeclineTest_FSW_FTotal, 10, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label196, 1, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label197, 1, 3)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label100, 0, 2)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.TableLayoutPanel5, 1, 4)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label104, 0, 6)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label105, 0, 10)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label107, 0, 15)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label109, 0, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label110, 1, 45)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label111, 1, 53)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label24, 0, 49)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label73, 0, 40)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label74, 0, 14)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label33, 0, 17)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label106, 0, 19)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label28, 0, 21)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label22, 0, 23)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label79, 0, 26)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label97, 0, 28)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label80, 0, 30)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label81, 0, 32)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label99, 0, 34)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label82, 0, 36)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label83, 0, 38)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label68, 0, 55)
        Me.TableLayoutPanel_KVP.Controls.Add(Me.Label94, 0, 47)
        Me.TableLayoutPanel_KVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel_KVP.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_KVP.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.TableLayoutPanel_KVP.Name = "TableLayoutPanel_KVP"
        Me.TableLayoutPanel_KVP.RowCount = 57
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_KVP.Size = New System.Drawing.Size(2600, 4626)
        Me.TableLayoutPanel_KVP.TabIndex = 50
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(583, 4545)
        Me.Label10.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(319, 79)
        Me.Label10.TabIndex = 318
        Me.Label10.Text = "Female"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(583, 4464)
        Me.Label9.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(319, 79)
        Me.Label9.TabIndex = 317
        Me.Label9.Text = "Male"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KVP_InitiatedART_PP_MTotal
        '
        Me.KVP_InitiatedART_PP_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KVP_InitiatedART_PP_MTotal.Location = New System.Drawing.Point(2379, 4471)
        Me.KVP_InitiatedART_PP_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_MTotal.Name = "KVP_InitiatedART_PP_MTotal"
        Me.KVP_InitiatedART_PP_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.KVP_InitiatedART_PP_MTotal.TabIndex = 4126
        Me.KVP_InitiatedART_PP_MTotal.TabStop = False
        Me.KVP_InitiatedART_PP_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_MTotal
        '
        Me.KVP_TestPositive_PP_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KVP_TestPositive_PP_MTotal.Location = New System.Drawing.Point(2379, 3823)
        Me.KVP_TestPositive_PP_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_MTotal.Name = "KVP_TestPositive_PP_MTotal"
        Me.KVP_TestPositive_PP_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.KVP_TestPositive_PP_MTotal.TabIndex = 4127
        Me.KVP_TestPositive_PP_MTotal.TabStop = False
        Me.KVP_TestPositive_PP_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_M50Plus
        '
        Me.KVP_InitiatedART_PP_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_PP_M50Plus.Location = New System.Drawing.Point(2196, 4471)
        Me.KVP_InitiatedART_PP_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_M50Plus.Name = "KVP_InitiatedART_PP_M50Plus"
        Me.KVP_InitiatedART_PP_M50Plus.ReadOnly = True
        Me.KVP_InitiatedART_PP_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_PP_M50Plus.TabIndex = 22966
        Me.KVP_InitiatedART_PP_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_M45to49
        '
        Me.KVP_InitiatedART_PP_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_PP_M45to49.Location = New System.Drawing.Point(2013, 4471)
        Me.KVP_InitiatedART_PP_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_M45to49.Name = "KVP_InitiatedART_PP_M45to49"
        Me.KVP_InitiatedART_PP_M45to49.ReadOnly = True
        Me.KVP_InitiatedART_PP_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_PP_M45to49.TabIndex = 22965
        Me.KVP_InitiatedART_PP_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_M40to44
        '
        Me.KVP_InitiatedART_PP_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_PP_M40to44.Location = New System.Drawing.Point(1830, 4471)
        Me.KVP_InitiatedART_PP_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_M40to44.Name = "KVP_InitiatedART_PP_M40to44"
        Me.KVP_InitiatedART_PP_M40to44.ReadOnly = True
        Me.KVP_InitiatedART_PP_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_PP_M40to44.TabIndex = 22964
        Me.KVP_InitiatedART_PP_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_M35to39
        '
        Me.KVP_InitiatedART_PP_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_PP_M35to39.Location = New System.Drawing.Point(1647, 4471)
        Me.KVP_InitiatedART_PP_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_M35to39.Name = "KVP_InitiatedART_PP_M35to39"
        Me.KVP_InitiatedART_PP_M35to39.ReadOnly = True
        Me.KVP_InitiatedART_PP_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_PP_M35to39.TabIndex = 22963
        Me.KVP_InitiatedART_PP_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_M30to34
        '
        Me.KVP_InitiatedART_PP_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_PP_M30to34.Location = New System.Drawing.Point(1464, 4471)
        Me.KVP_InitiatedART_PP_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_M30to34.Name = "KVP_InitiatedART_PP_M30to34"
        Me.KVP_InitiatedART_PP_M30to34.ReadOnly = True
        Me.KVP_InitiatedART_PP_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_PP_M30to34.TabIndex = 22962
        Me.KVP_InitiatedART_PP_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_M25to29
        '
        Me.KVP_InitiatedART_PP_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_PP_M25to29.Location = New System.Drawing.Point(1281, 4471)
        Me.KVP_InitiatedART_PP_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_M25to29.Name = "KVP_InitiatedART_PP_M25to29"
        Me.KVP_InitiatedART_PP_M25to29.ReadOnly = True
        Me.KVP_InitiatedART_PP_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_PP_M25to29.TabIndex = 22961
        Me.KVP_InitiatedART_PP_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_M20to24
        '
        Me.KVP_InitiatedART_PP_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_PP_M20to24.Location = New System.Drawing.Point(1098, 4471)
        Me.KVP_InitiatedART_PP_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_M20to24.Name = "KVP_InitiatedART_PP_M20to24"
        Me.KVP_InitiatedART_PP_M20to24.ReadOnly = True
        Me.KVP_InitiatedART_PP_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_PP_M20to24.TabIndex = 22960
        Me.KVP_InitiatedART_PP_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_M15to19
        '
        Me.KVP_InitiatedART_PP_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_PP_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_PP_M15to19.Location = New System.Drawing.Point(920, 4471)
        Me.KVP_InitiatedART_PP_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_PP_M15to19.Name = "KVP_InitiatedART_PP_M15to19"
        Me.KVP_InitiatedART_PP_M15to19.ReadOnly = True
        Me.KVP_InitiatedART_PP_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.KVP_InitiatedART_PP_M15to19.TabIndex = 22959
        Me.KVP_InitiatedART_PP_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_M50Plus
        '
        Me.KVP_TestPositive_PP_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_M50Plus.Location = New System.Drawing.Point(2196, 3823)
        Me.KVP_TestPositive_PP_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_M50Plus.Name = "KVP_TestPositive_PP_M50Plus"
        Me.KVP_TestPositive_PP_M50Plus.ReadOnly = True
        Me.KVP_TestPositive_PP_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_M50Plus.TabIndex = 22958
        Me.KVP_TestPositive_PP_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_M45to49
        '
        Me.KVP_TestPositive_PP_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_M45to49.Location = New System.Drawing.Point(2013, 3823)
        Me.KVP_TestPositive_PP_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_M45to49.Name = "KVP_TestPositive_PP_M45to49"
        Me.KVP_TestPositive_PP_M45to49.ReadOnly = True
        Me.KVP_TestPositive_PP_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_M45to49.TabIndex = 22957
        Me.KVP_TestPositive_PP_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_M40to44
        '
        Me.KVP_TestPositive_PP_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_M40to44.Location = New System.Drawing.Point(1830, 3823)
        Me.KVP_TestPositive_PP_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_M40to44.Name = "KVP_TestPositive_PP_M40to44"
        Me.KVP_TestPositive_PP_M40to44.ReadOnly = True
        Me.KVP_TestPositive_PP_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_M40to44.TabIndex = 22956
        Me.KVP_TestPositive_PP_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_M35to39
        '
        Me.KVP_TestPositive_PP_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_M35to39.Location = New System.Drawing.Point(1647, 3823)
        Me.KVP_TestPositive_PP_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_M35to39.Name = "KVP_TestPositive_PP_M35to39"
        Me.KVP_TestPositive_PP_M35to39.ReadOnly = True
        Me.KVP_TestPositive_PP_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_M35to39.TabIndex = 22955
        Me.KVP_TestPositive_PP_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_M30to34
        '
        Me.KVP_TestPositive_PP_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_M30to34.Location = New System.Drawing.Point(1464, 3823)
        Me.KVP_TestPositive_PP_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_M30to34.Name = "KVP_TestPositive_PP_M30to34"
        Me.KVP_TestPositive_PP_M30to34.ReadOnly = True
        Me.KVP_TestPositive_PP_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_M30to34.TabIndex = 22954
        Me.KVP_TestPositive_PP_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_M25to29
        '
        Me.KVP_TestPositive_PP_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_M25to29.Location = New System.Drawing.Point(1281, 3823)
        Me.KVP_TestPositive_PP_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_M25to29.Name = "KVP_TestPositive_PP_M25to29"
    End Sub

End Class
