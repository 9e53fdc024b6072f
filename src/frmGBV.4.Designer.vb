Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_MLT10, 1, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_M25to29, 5, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_M30to34, 6, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_M35to39, 7, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_M40to44, 8, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_M45to49, 9, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_MGT50, 10, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_FLT10, 11, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_F10to14, 12, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_F15to19, 13, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_F20to24, 14, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_F25to29, 15, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_F30to34, 16, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_F35to39, 17, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_F40to44, 18, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_F45to49, 19, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_FGT50, 20, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_MLT10, 1, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_M10to14, 2, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_M15to19, 3, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_M20to24, 4, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_M25to29, 5, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_M30to34, 6, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_M35to39, 7, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_M40to44, 8, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_M45to49, 9, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_MGT50, 10, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_FLT10, 11, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_F10to14, 12, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_F15to19, 13, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_F20to24, 14, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_F25to29, 15, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_F30to34, 16, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_F35to39, 17, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_F40to44, 18, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_F45to49, 19, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_FGT50, 20, 12)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label63, 1, 0)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label64, 11, 0)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label65, 0, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label66, 0, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label67, 0, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label68, 0, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label69, 0, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label70, 0, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label71, 0, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label72, 0, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label73, 0, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label74, 0, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label75, 0, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label76, 0, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_M10to14, 2, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_M15to19, 3, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_M20to24, 4, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_M25to29, 5, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_M30to34, 6, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_M35to39, 7, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_M40to44, 8, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_M45to49, 9, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_MGT50, 10, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_FLT10, 11, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_F10to14, 12, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_F15to19, 13, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_F20to24, 14, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_F25to29, 15, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_F30to34, 16, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_F35to39, 17, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_F40to44, 18, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_F45to49, 19, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_FGT50, 20, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_MLT10, 1, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_M10to14, 2, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_M15to19, 3, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_M20to24, 4, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_M25to29, 5, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_M30to34, 6, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_M35to39, 7, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_M40to44, 8, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_M45to49, 9, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_MGT50, 10, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_FLT10, 11, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_F10to14, 12, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_F15to19, 13, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_F20to24, 14, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_F25to29, 15, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_F30to34, 16, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_F35to39, 17, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_F40to44, 18, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_F45to49, 19, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_START_FGT50, 20, 18)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_MLT10, 1, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_M10to14, 2, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_M15to19, 3, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_M20to24, 4, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_M25to29, 5, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_M30to34, 6, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_M35to39, 7, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_M40to44, 8, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_M45to49, 9, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_MGT50, 10, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_FLT10, 11, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_F10to14, 12, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_F15to19, 13, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_F20to24, 14, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_F25to29, 15, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_F30to34, 16, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_F35to39, 17, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_F40to44, 18, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_F45to49, 19, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_CPLT_FGT50, 20, 19)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_MLT10, 1, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_M10to14, 2, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_M15to19, 3, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_M20to24, 4, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_M25to29, 5, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_M30to34, 6, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_M35to39, 7, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_M40to44, 8, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_M45to49, 9, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_MGT50, 10, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_FLT10, 11, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_F10to14, 12, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_F15to19, 13, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_F20to24, 14, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_F25to29, 15, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_F30to34, 16, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_F35to39, 17, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_F40to44, 18, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_F45to49, 19, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_INELIGIBLE_FGT50, 20, 20)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_MLT10, 1, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_M10to14, 2, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_M15to19, 3, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_M20to24, 4, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_M25to29, 5, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_M30to34, 6, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_M35to39, 7, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_M40to44, 8, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_M45to49, 9, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_MGT50, 10, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_FLT10, 11, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_F10to14, 12, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_F15to19, 13, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_F20to24, 14, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_F25to29, 15, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_F30to34, 16, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_F35to39, 17, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_F40to44, 18, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_F45to49, 19, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_EC_FGT50, 20, 21)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_MLT10, 1, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_M10to14, 2, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_M15to19, 3, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_M20to24, 4, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_M25to29, 5, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_M30to34, 6, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_M35to39, 7, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_M40to44, 8, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_M45to49, 9, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_MGT50, 10, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_FLT10, 11, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_F10to14, 12, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_F15to19, 13, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_F20to24, 14, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_F25to29, 15, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_F30to34, 16, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_F35to39, 17, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_F40to44, 18, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_F45to49, 19, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_IDENTIFIED_FGT50, 20, 22)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_ML10, 1, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_M10to14, 2, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_M15to19, 3, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_M20to24, 4, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_M25to29, 5, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_M30to34, 6, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_M35to39, 7, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_M40to44, 8, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_M45to49, 9, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_MGT50, 10, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_FLT10, 11, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_F10to14, 12, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_F15to19, 13, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_F20to24, 14, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_F25to29, 15, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_F30to34, 16, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_F35to39, 17, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_F40to44, 18, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_F45to49, 19, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CASES_RECEIVED_PVC_FGT50, 20, 23)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_MLT10, 1, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_M10to14, 2, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_M15to19, 3, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_M20to24, 4, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_M25to29, 5, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_M30to34, 6, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_M35to39, 7, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_M40to44, 8, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_M45to49, 9, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_MGT50, 10, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_FLT10, 11, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_F10to14, 12, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_F15to19, 13, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_F20to24, 14, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_F25to29, 15, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_F30to34, 16, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_F35to39, 17, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_F40to44, 18, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_F45to49, 19, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_CLINICAL_EXAM_FGT50, 20, 24)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_MLT10, 1, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_M10to14, 2, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_M15to19, 3, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_M20to24, 4, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_M25to29, 5, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_M30to34, 6, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_M35to39, 7, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_M40to44, 8, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_M45to49, 9, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_MGT50, 10, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_FLT10, 11, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_F10to14, 12, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_F15to19, 13, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_F20to24, 14, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_F25to29, 15, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_F30to34, 16, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_F35to39, 17, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_F40to44, 18, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_F45to49, 19, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_COUNSELLING_FGT50, 20, 25)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_MLT10, 1, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_M10to14, 2, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_M15to19, 3, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_M20to24, 4, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_M25to29, 5, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_M30to34, 6, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_M35to39, 7, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_M40to44, 8, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_M45to49, 9, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_MGT50, 10, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_FLT10, 11, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_F10to14, 12, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_F15to19, 13, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_F20to24, 14, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_F25to29, 15, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_F30to34, 16, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_F35to39, 17, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_F40to44, 18, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_STI_SERVICES_F45to49, 19, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.textBox240, 20, 26)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_MLT10, 1, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_M10to14, 2, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_M15to19, 3, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_M20to24, 4, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_M25to29, 5, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_M30to34, 6, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_M35to39, 7, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_M40to44, 8, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_M45to49, 9, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_MGT50, 10, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_FLT10, 11, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_F10to14, 12, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_F15to19, 13, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_F20to24, 14, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_F25to29, 15, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_F30to34, 16, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_F35to39, 17, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_F40to44, 18, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_F45to49, 19, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_FGT50, 20, 27)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_MLT10, 1, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_M10to14, 2, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_M15to19, 3, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_M20to24, 4, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_M25to29, 5, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_M30to34, 6, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_M35to39, 7, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_M40to44, 8, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_M45to49, 9, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_MGT50, 10, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_FLT10, 11, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_F10to14, 12, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_F15to19, 13, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_F20to24, 14, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_F25to29, 15, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_F30to34, 16, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_F35to39, 17, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_F40to44, 18, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_F45to49, 19, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_FGT50, 20, 28)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label77, 0, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_MLT10, 1, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_M15to19, 3, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_M10to14, 2, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_M20to24, 4, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_M25to29, 5, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_M30to34, 6, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_M40to44, 8, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_M35to39, 7, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_FGT50, 20, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_F45to49, 19, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_F40to44, 18, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_F35to39, 17, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_F30to34, 16, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_F25to29, 15, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_F20to24, 14, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_F15to19, 13, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_F10to14, 12, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_FLT10, 11, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_MGT50, 10, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label98, 11, 15)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label78, 9, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label51, 10, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label79, 8, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label86, 7, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label85, 6, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label84, 5, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label82, 4, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label83, 3, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label81, 2, 16)
        Me.tableLayoutPanelGBV.Location = New System.Drawing.Point(0, 0)
        Me.tableLayoutPanelGBV.Margin = New System.Windows.Forms.Padding(4)
        Me.tableLayoutPanelGBV.Name = "tableLayoutPanelGBV"
        Me.tableLayoutPanelGBV.RowCount = 30
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanelGBV.Size = New System.Drawing.Size(1924, 991)
        Me.tableLayoutPanelGBV.TabIndex = 4
        '
        'Label99
        '
        Me.Label99.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(519, 529)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(35, 32)
        Me.Label99.TabIndex = 439
        Me.Label99.Text = "<10"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(1435, 529)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(50, 32)
        Me.Label90.TabIndex = 427
        Me.Label90.Text = "20-24"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(1869, 529)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(35, 32)
        Me.Label104.TabIndex = 438
        Me.Label104.Text = "50+"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(1790, 529)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(50, 32)
        Me.Label103.TabIndex = 437
        Me.Label103.Text = "45-49"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(1719, 529)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(50, 32)
        Me.Label100.TabIndex = 436
        Me.Label100.Text = "40-44"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(1506, 529)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(50, 32)
        Me.Label91.TabIndex = 428
        Me.Label91.Text = "25-29"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(1648, 529)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(50, 32)
        Me.Label101.TabIndex = 435
        Me.Label101.Text = "35-39"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(1364, 529)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(50, 32)
        Me.Label89.TabIndex = 426
        Me.Label89.Text = "15-19"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(1577, 529)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(50, 32)
        Me.Label102.TabIndex = 434
        Me.Label102.Text = "30-34"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(1293, 529)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(50, 32)
        Me.Label88.TabIndex = 425
        Me.Label88.Text = "10-14"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(1229, 529)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(35, 32)
        Me.Label87.TabIndex = 424
        Me.Label87.Text = "<10"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_MLT10
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MLT10.Location = New System.Drawing.Point(512, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MLT10.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_MLT10"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MLT10.TabIndex = 261
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 562)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(492, 32)
        Me.Label12.TabIndex = 455
        Me.Label12.Text = "SV (Rape) Case: Eligible for PEP"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50.Location = New System.Drawing.Point(1862, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50.TabIndex = 260
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49.Location = New System.Drawing.Point(1790, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49.TabIndex = 259
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44.Location = New System.Drawing.Point(1719, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44.TabIndex = 258
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39.Location = New System.Drawing.Point(1648, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39.TabIndex = 257
        '
        'GBV_PE_HTS_POS_ENROLLED_M45to49
        '
        Me.GBV_PE_HTS_POS_ENROLLED_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_HTS_POS_ENROLLED_M45to49.Location = New System.Drawing.Point(1080, 962)
        Me.GBV_PE_HTS_POS_ENROLLED_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_HTS_POS_ENROLLED_M45to49.Name = "GBV_PE_HTS_POS_ENROLLED_M45to49"
        Me.GBV_PE_HTS_POS_ENROLLED_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_HTS_POS_ENROLLED_M45to49.TabIndex = 509
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34.Location = New System.Drawing.Point(1577, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34.TabIndex = 256
    End Sub

End Class
