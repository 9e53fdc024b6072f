Partial Class frmPE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'TableLayoutPanel2
        '
        TableLayoutPanel2.Controls.Add(ReturnBack_F20to24, 8, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_F15to19, 7, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_F10to14, 6, 8)
        TableLayoutPanel2.Controls.Add(RegularAttend_M25to29, 22, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_M20to24, 21, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_M15to19, 20, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_M10to14, 19, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_F25to29, 9, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_F20to24, 8, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_F15to19, 7, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_F10to14, 6, 7)
        TableLayoutPanel2.Controls.Add(PromiseToCome_M25to29, 22, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_M20to24, 21, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_M15to19, 20, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_M10to14, 19, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_F25to29, 9, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_F20to24, 8, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_F15to19, 7, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_F10to14, 6, 6)
        TableLayoutPanel2.Controls.Add(SelfTO_M25to29, 22, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_M20to24, 21, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_M15to19, 20, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_M10to14, 19, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_F25to29, 9, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_F20to24, 8, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_F15to19, 7, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_F10to14, 6, 5)
        TableLayoutPanel2.Controls.Add(ConfirmTO_M25to29, 22, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_M20to24, 21, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_M15to19, 20, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_M10to14, 19, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_F25to29, 9, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_F20to24, 8, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_F15to19, 7, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_F10to14, 6, 3)
        TableLayoutPanel2.Controls.Add(NetLoss_M25to29, 22, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_M20to24, 21, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_M15to19, 20, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_M10to14, 19, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_F25to29, 9, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_F20to24, 8, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_F15to19, 7, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_F10to14, 6, 2)
        TableLayoutPanel2.Controls.Add(NotTracked_FTotal, 2, 13)
        TableLayoutPanel2.Controls.Add(NotTracked_F1to4, 4, 13)
        TableLayoutPanel2.Controls.Add(NotTracked_F5to9, 5, 13)
        TableLayoutPanel2.Controls.Add(NotTracked_F50Plus, 14, 13)
        TableLayoutPanel2.Controls.Add(NotTracked_MTotal, 15, 13)
        TableLayoutPanel2.Controls.Add(NotTracked_MLT1, 16, 13)
        TableLayoutPanel2.Controls.Add(NotTracked_M1to4, 17, 13)
        TableLayoutPanel2.Controls.Add(NotTracked_M5to9, 18, 13)
        TableLayoutPanel2.Controls.Add(NotHIVPos_MTotal, 15, 10)
        TableLayoutPanel2.Controls.Add(NotHIVPos_MLT1, 16, 10)
        TableLayoutPanel2.Controls.Add(NotHIVPos_M1to4, 17, 10)
        TableLayoutPanel2.Controls.Add(NotHIVPos_M5to9, 18, 10)
        TableLayoutPanel2.Controls.Add(NotHIVPos_F1to4, 4, 10)
        TableLayoutPanel2.Controls.Add(NotHIVPos_F5to9, 5, 10)
        TableLayoutPanel2.Controls.Add(NotHIVPos_F50Plus, 14, 10)
        TableLayoutPanel2.Controls.Add(ReturnBack_FTotal, 2, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_FLT1, 3, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_F1to4, 4, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_F5to9, 5, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_F50Plus, 14, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_MTotal, 15, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_MLT1, 16, 8)
        TableLayoutPanel2.Controls.Add(ReturnBack_M1to4, 17, 8)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_M1to4, 17, 19)
        TableLayoutPanel2.Controls.Add(ReturnBack_M5to9, 18, 8)
        TableLayoutPanel2.Controls.Add(TBDeath_M5to9, 18, 17)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_M5to9, 18, 12)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_M1to4, 17, 12)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_MLT1, 16, 12)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_F50Plus, 14, 12)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_F5to9, 5, 12)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_F1to4, 4, 12)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_FTotal, 2, 12)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_Total, 1, 12)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_M5to9, 18, 19)
        TableLayoutPanel2.Controls.Add(Death_M5to9, 18, 11)
        TableLayoutPanel2.Controls.Add(Death_M1to4, 17, 11)
        TableLayoutPanel2.Controls.Add(Death_MLT1, 16, 11)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_MLT1, 16, 19)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_MTotal, 15, 19)
        TableLayoutPanel2.Controls.Add(Death_MTotal, 15, 11)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_FTotal, 2, 19)
        TableLayoutPanel2.Controls.Add(Death_F50Plus, 14, 11)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_Total, 1, 19)
        TableLayoutPanel2.Controls.Add(Death_F5to9, 5, 11)
        TableLayoutPanel2.Controls.Add(Death_F1to4, 4, 11)
        TableLayoutPanel2.Controls.Add(Death_FLT1, 3, 11)
        TableLayoutPanel2.Controls.Add(Label147, 0, 19)
        TableLayoutPanel2.Controls.Add(Death_FTotal, 2, 11)
        TableLayoutPanel2.Controls.Add(Death_Total, 1, 11)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_M5to9, 18, 20)
        TableLayoutPanel2.Controls.Add(CancerDeath_Total, 1, 18)
        TableLayoutPanel2.Controls.Add(TBDeath_M1to4, 17, 17)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_M1to4, 17, 20)
        TableLayoutPanel2.Controls.Add(TBDeath_MLT1, 16, 17)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_MLT1, 16, 20)
        TableLayoutPanel2.Controls.Add(CancerDeath_F50Plus, 14, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_F1to4, 4, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_M5to9, 18, 18)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_MTotal, 15, 20)
        TableLayoutPanel2.Controls.Add(RegularAttend_M5to9, 18, 7)
        TableLayoutPanel2.Controls.Add(PromiseToCome_M1to4, 17, 6)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_F50Plus, 14, 20)
        TableLayoutPanel2.Controls.Add(SelfTO_M1to4, 17, 5)
        TableLayoutPanel2.Controls.Add(CancerDeath_MLT1, 16, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_MTotal, 15, 18)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_F5to9, 5, 20)
        TableLayoutPanel2.Controls.Add(NetLoss_M5to9, 18, 2)
        TableLayoutPanel2.Controls.Add(RegularAttend_M1to4, 17, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_MLT1, 16, 7)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_F1to4, 4, 20)
        TableLayoutPanel2.Controls.Add(RegularAttend_MTotal, 15, 7)
        TableLayoutPanel2.Controls.Add(TBDeath_F50Plus, 14, 17)
        TableLayoutPanel2.Controls.Add(Label148, 0, 17)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_FLT1, 3, 20)
        TableLayoutPanel2.Controls.Add(CancerDeath_M1to4, 17, 18)
        TableLayoutPanel2.Controls.Add(TBDeath_F5to9, 5, 17)
        TableLayoutPanel2.Controls.Add(Label149, 0, 18)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_FTotal, 2, 20)
        TableLayoutPanel2.Controls.Add(TBDeath_FLT1, 3, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_F1to4, 4, 17)
        TableLayoutPanel2.Controls.Add(RegularAttend_F50Plus, 14, 7)
        TableLayoutPanel2.Controls.Add(RegularAttend_F5to9, 5, 7)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_Total, 1, 20)
        TableLayoutPanel2.Controls.Add(RegularAttend_F1to4, 4, 7)
        TableLayoutPanel2.Controls.Add(TBDeath_MTotal, 15, 17)
        TableLayoutPanel2.Controls.Add(RegularAttend_FLT1, 3, 7)
        TableLayoutPanel2.Controls.Add(TBDeath_FTotal, 2, 17)
        TableLayoutPanel2.Controls.Add(CancerDeath_F5to9, 5, 18)
        TableLayoutPanel2.Controls.Add(RegularAttend_Total, 1, 7)
        TableLayoutPanel2.Controls.Add(TBDeath_Total, 1, 17)
        TableLayoutPanel2.Controls.Add(PromiseToCome_M5to9, 18, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_MLT1, 16, 6)
        TableLayoutPanel2.Controls.Add(CancerDeath_FLT1, 3, 18)
        TableLayoutPanel2.Controls.Add(PromiseToCome_MTotal, 15, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_F5to9, 5, 6)
        TableLayoutPanel2.Controls.Add(Label151, 0, 20)
        TableLayoutPanel2.Controls.Add(PromiseToCome_FLT1, 3, 6)
        TableLayoutPanel2.Controls.Add(Label169, 18, 16)
        TableLayoutPanel2.Controls.Add(Label170, 17, 16)
        TableLayoutPanel2.Controls.Add(CancerDeath_FTotal, 2, 18)
        TableLayoutPanel2.Controls.Add(Label171, 16, 16)
        TableLayoutPanel2.Controls.Add(Label172, 14, 16)
        TableLayoutPanel2.Controls.Add(Label173, 5, 16)
        TableLayoutPanel2.Controls.Add(Label174, 4, 16)
        TableLayoutPanel2.Controls.Add(Label175, 15, 15)
        TableLayoutPanel2.Controls.Add(Label176, 3, 16)
        TableLayoutPanel2.Controls.Add(Label177, 2, 15)
        TableLayoutPanel2.Controls.Add(Label178, 2, 16)
        TableLayoutPanel2.Controls.Add(Label179, 1, 15)
        TableLayoutPanel2.Controls.Add(Label180, 15, 16)
        TableLayoutPanel2.Controls.Add(PromiseToCome_Total, 1, 6)
        TableLayoutPanel2.Controls.Add(SelfTO_M5to9, 18, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_F5to9, 5, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_FTotal, 2, 5)
        TableLayoutPanel2.Controls.Add(SelfTO_Total, 1, 5)
        TableLayoutPanel2.Controls.Add(ConfirmTO_Total, 1, 3)
        TableLayoutPanel2.Controls.Add(NetLoss_M1to4, 17, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_MLT1, 16, 2)
        TableLayoutPanel2.Controls.Add(ConfirmTO_F1to4, 4, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_F50Plus, 14, 3)
        TableLayoutPanel2.Controls.Add(PromiseToCome_FTotal, 2, 6)
        TableLayoutPanel2.Controls.Add(SelfTO_F50Plus, 14, 5)
        TableLayoutPanel2.Controls.Add(PromiseToCome_F50Plus, 14, 6)
        TableLayoutPanel2.Controls.Add(PromiseToCome_F1to4, 4, 6)
        TableLayoutPanel2.Controls.Add(RegularAttend_FTotal, 2, 7)
        TableLayoutPanel2.Controls.Add(Label181, 0, 2)
        TableLayoutPanel2.Controls.Add(ConfirmTO_MTotal, 15, 3)
        TableLayoutPanel2.Controls.Add(Label182, 0, 3)
        TableLayoutPanel2.Controls.Add(Label184, 0, 5)
        TableLayoutPanel2.Controls.Add(NetLoss_Total, 1, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_FTotal, 2, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_FLT1, 3, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_F50Plus, 14, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_F1to4, 4, 2)
        TableLayoutPanel2.Controls.Add(NetLoss_F5to9, 5, 2)
        TableLayoutPanel2.Controls.Add(Label185, 1, 0)
        TableLayoutPanel2.Controls.Add(Label186, 2, 0)
        TableLayoutPanel2.Controls.Add(Label187, 15, 0)
        TableLayoutPanel2.Controls.Add(Label188, 4, 1)
        TableLayoutPanel2.Controls.Add(Label189, 3, 1)
        TableLayoutPanel2.Controls.Add(Label190, 2, 1)
        TableLayoutPanel2.Controls.Add(Label191, 5, 1)
        TableLayoutPanel2.Controls.Add(Label192, 14, 1)
        TableLayoutPanel2.Controls.Add(Label193, 15, 1)
        TableLayoutPanel2.Controls.Add(Label194, 16, 1)
        TableLayoutPanel2.Controls.Add(Label200, 17, 1)
        TableLayoutPanel2.Controls.Add(Label201, 18, 1)
        TableLayoutPanel2.Controls.Add(SelfTO_MTotal, 15, 5)
        TableLayoutPanel2.Controls.Add(ConfirmTO_MLT1, 16, 3)
        TableLayoutPanel2.Controls.Add(SelfTO_MLT1, 16, 5)
        TableLayoutPanel2.Controls.Add(ConfirmTO_M5to9, 18, 3)
        TableLayoutPanel2.Controls.Add(Label204, 0, 6)
        TableLayoutPanel2.Controls.Add(Label205, 0, 7)
        TableLayoutPanel2.Controls.Add(Label206, 0, 8)
        TableLayoutPanel2.Controls.Add(Label207, 0, 10)
        TableLayoutPanel2.Controls.Add(Label208, 0, 11)
        TableLayoutPanel2.Controls.Add(Label209, 0, 12)
        TableLayoutPanel2.Controls.Add(Label210, 0, 13)
        TableLayoutPanel2.Controls.Add(ConfirmTO_FLT1, 3, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_FTotal, 2, 3)
        TableLayoutPanel2.Controls.Add(ConfirmTO_F5to9, 5, 3)
        TableLayoutPanel2.Controls.Add(ReturnBack_Total, 1, 8)
        TableLayoutPanel2.Controls.Add(NetLoss_MTotal, 15, 2)
        TableLayoutPanel2.Controls.Add(NotHIVPos_Total, 1, 10)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_MTotal, 15, 12)
        TableLayoutPanel2.Controls.Add(NotTracked_Total, 1, 13)
        TableLayoutPanel2.Controls.Add(ConfirmTO_M1to4, 17, 3)
        TableLayoutPanel2.Controls.Add(Label212, 0, 0)
        TableLayoutPanel2.Controls.Add(NotHIVPos_FTotal, 2, 10)
        TableLayoutPanel2.Controls.Add(NotHIVPos_FLT1, 3, 10)
        TableLayoutPanel2.Controls.Add(Label213, 0, 14)
        TableLayoutPanel2.Controls.Add(OptOut_Total, 1, 9)
        TableLayoutPanel2.Controls.Add(OptOut_FTotal, 2, 9)
        TableLayoutPanel2.Controls.Add(OptOut_FLT1, 3, 9)
        TableLayoutPanel2.Controls.Add(OptOut_F1to4, 4, 9)
        TableLayoutPanel2.Controls.Add(OptOut_F5to9, 5, 9)
        TableLayoutPanel2.Controls.Add(OptOut_F50Plus, 14, 9)
        TableLayoutPanel2.Controls.Add(OptOut_MTotal, 15, 9)
        TableLayoutPanel2.Controls.Add(OptOut_MLT1, 16, 9)
        TableLayoutPanel2.Controls.Add(OptOut_M1to4, 17, 9)
        TableLayoutPanel2.Controls.Add(OptOut_M5to9, 18, 9)
        TableLayoutPanel2.Controls.Add(Label215, 0, 9)
        TableLayoutPanel2.Controls.Add(Label216, 0, 15)
        TableLayoutPanel2.Controls.Add(Label219, 6, 1)
        TableLayoutPanel2.Controls.Add(Label220, 7, 1)
        TableLayoutPanel2.Controls.Add(Label221, 8, 1)
        TableLayoutPanel2.Controls.Add(Label222, 9, 1)
        TableLayoutPanel2.Controls.Add(Label223, 19, 1)
        TableLayoutPanel2.Controls.Add(Label224, 20, 1)
        TableLayoutPanel2.Controls.Add(Label225, 21, 1)
        TableLayoutPanel2.Controls.Add(Label226, 22, 1)
        TableLayoutPanel2.Controls.Add(CancerDeath_F10to14, 6, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_F15to19, 7, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_F20to24, 8, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_F25to29, 9, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_M10to14, 19, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_M15to19, 20, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_M20to24, 21, 18)
        TableLayoutPanel2.Controls.Add(CancerDeath_M25to29, 22, 18)
        TableLayoutPanel2.Controls.Add(TBDeath_M25to29, 22, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_M20to24, 21, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_M15to19, 20, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_M10to14, 19, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_F25to29, 9, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_F20to24, 8, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_F15to19, 7, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_F10to14, 6, 17)
        TableLayoutPanel2.Controls.Add(TBDeath_M50Plus, 27, 17)
        TableLayoutPanel2.Controls.Add(CancerDeath_M50Plus, 27, 18)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_M50Plus, 27, 20)
        TableLayoutPanel2.Controls.Add(Label168, 27, 16)
        TableLayoutPanel2.Controls.Add(Label202, 27, 1)
        TableLayoutPanel2.Controls.Add(NetLoss_M50Plus, 27, 2)
        TableLayoutPanel2.Controls.Add(ConfirmTO_M50Plus, 27, 3)
        TableLayoutPanel2.Controls.Add(SelfTO_M50Plus, 27, 5)
        TableLayoutPanel2.Controls.Add(PromiseToCome_M50Plus, 27, 6)
        TableLayoutPanel2.Controls.Add(RegularAttend_M50Plus, 27, 7)
        TableLayoutPanel2.Controls.Add(ReturnBack_M50Plus, 27, 8)
        TableLayoutPanel2.Controls.Add(OptOut_M50Plus, 27, 9)
        TableLayoutPanel2.Controls.Add(NotHIVPos_M50Plus, 27, 10)
        TableLayoutPanel2.Controls.Add(Death_M50Plus, 27, 11)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_M50Plus, 27, 12)
        TableLayoutPanel2.Controls.Add(NotTracked_M50Plus, 27, 13)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_M15to19, 20, 23)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_M20to24, 21, 23)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_M25to29, 22, 23)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_M30to34, 23, 23)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_M35to39, 24, 23)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_M40to44, 25, 23)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_M45to49, 26, 23)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_M50Plus, 27, 23)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_F50Plus, 14, 19)
        TableLayoutPanel2.Controls.Add(OtherNaturalDeath_MTotal, 15, 21)
        TableLayoutPanel2.Controls.Add(NonNaturalDeath_F50Plus, 14, 22)
        TableLayoutPanel2.Controls.Add(NonNaturalDeath_MTotal, 15, 22)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_M50Plus, 27, 19)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_MTotal, 15, 23)
        TableLayoutPanel2.Controls.Add(NonNaturalDeath_F5to9, 5, 22)
        TableLayoutPanel2.Controls.Add(NonNaturalDeath_Total, 1, 22)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_F40to44, 12, 20)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_Total, 1, 23)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_F35to39, 11, 19)
        TableLayoutPanel2.Controls.Add(OtherNaturalDeath_Total, 1, 21)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_F25to29, 9, 19)
        TableLayoutPanel2.Controls.Add(OtherDiseasesDeath_F15to19, 7, 20)
        TableLayoutPanel2.Controls.Add(OtherNaturalDeath_FTotal, 2, 21)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_F20to24, 8, 19)
        TableLayoutPanel2.Controls.Add(NonNaturalDeath_FTotal, 2, 22)
        TableLayoutPanel2.Controls.Add(OtherInfectiousDeath_F15to19, 7, 19)
        TableLayoutPanel2.Controls.Add(UnknownCauseDeath_FTotal, 2, 23)
        TableLayoutPanel2.Controls.Add(SelfTO_FLT1, 3, 5)
        TableLayoutPanel2.Controls.Add(NotConfirmTO_Total, 1, 4)
        TableLayoutPanel2.Controls.Add(NotConfirmTO_F40to44, 12, 4)
        TableLayoutPanel2.Controls.Add(NotConfirmTO_MTotal, 15, 4)
        TableLayoutPanel2.Controls.Add(NotTracked_M30to34, 23, 13)
        TableLayoutPanel2.Controls.Add(UnableToLocate_MTotal, 15, 14)
        TableLayoutPanel2.Controls.Add(SelfTO_F1to4, 4, 5)
        TableLayoutPanel2.Controls.Add(UnableToLocate_Total, 1, 14)
        TableLayoutPanel2.Controls.Add(NotTracked_FLT1, 3, 13)
        TableLayoutPanel2.Controls.Add(RegisteredAsNew_FLT1, 3, 12)
        TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.RowCount = 24
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel2.Size = New System.Drawing.Size(2351, 950)
        TableLayoutPanel2.TabIndex = 12
        '
        'OtherInfectiousDeath_F10to14
        '
        OtherInfectiousDeath_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F10to14.BackColor = System.Drawing.Color.White
        OtherInfectiousDeath_F10to14.Location = New System.Drawing.Point(732, 754)
        OtherInfectiousDeath_F10to14.Name = "OtherInfectiousDeath_F10to14"
        OtherInfectiousDeath_F10to14.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F10to14.TabIndex = 6175
        OtherInfectiousDeath_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F1to4
        '
        OtherInfectiousDeath_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F1to4.BackColor = System.Drawing.Color.White
        OtherInfectiousDeath_F1to4.Location = New System.Drawing.Point(590, 754)
        OtherInfectiousDeath_F1to4.Name = "OtherInfectiousDeath_F1to4"
        OtherInfectiousDeath_F1to4.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F1to4.TabIndex = 6367
        OtherInfectiousDeath_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M10to14
        '
        UnknownCauseDeath_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M10to14.Location = New System.Drawing.Point(1655, 918)
        UnknownCauseDeath_M10to14.Name = "UnknownCauseDeath_M10to14"
        UnknownCauseDeath_M10to14.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M10to14.TabIndex = 7086
        UnknownCauseDeath_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F5to9
        '
        OtherInfectiousDeath_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F5to9.BackColor = System.Drawing.Color.White
        OtherInfectiousDeath_F5to9.Location = New System.Drawing.Point(661, 754)
        OtherInfectiousDeath_F5to9.Name = "OtherInfectiousDeath_F5to9"
        OtherInfectiousDeath_F5to9.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F5to9.TabIndex = 6173
        OtherInfectiousDeath_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_FLT1
        '
        OtherInfectiousDeath_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_FLT1.BackColor = System.Drawing.Color.White
        OtherInfectiousDeath_FLT1.Location = New System.Drawing.Point(519, 754)
        OtherInfectiousDeath_FLT1.Name = "OtherInfectiousDeath_FLT1"
        OtherInfectiousDeath_FLT1.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_FLT1.TabIndex = 6175
        OtherInfectiousDeath_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M5to9
        '
        UnknownCauseDeath_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M5to9.Location = New System.Drawing.Point(1584, 918)
        UnknownCauseDeath_M5to9.Name = "UnknownCauseDeath_M5to9"
        UnknownCauseDeath_M5to9.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M5to9.TabIndex = 7085
        UnknownCauseDeath_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M30to34
        '
        CancerDeath_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_M30to34.Location = New System.Drawing.Point(1939, 713)
        CancerDeath_M30to34.Name = "CancerDeath_M30to34"
        CancerDeath_M30to34.Size = New System.Drawing.Size(60, 22)
        CancerDeath_M30to34.TabIndex = 7086
        CancerDeath_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M1to4
        '
        UnknownCauseDeath_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M1to4.Location = New System.Drawing.Point(1513, 918)
        UnknownCauseDeath_M1to4.Name = "UnknownCauseDeath_M1to4"
        UnknownCauseDeath_M1to4.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M1to4.TabIndex = 7084
        UnknownCauseDeath_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_MLT1
        '
        UnknownCauseDeath_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_MLT1.Location = New System.Drawing.Point(1442, 918)
        UnknownCauseDeath_MLT1.Name = "UnknownCauseDeath_MLT1"
        UnknownCauseDeath_MLT1.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_MLT1.TabIndex = 7083
        UnknownCauseDeath_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F30to34
        '
        NotTracked_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_F30to34.Location = New System.Drawing.Point(1016, 528)
        NotTracked_F30to34.Name = "NotTracked_F30to34"
        NotTracked_F30to34.Size = New System.Drawing.Size(60, 22)
        NotTracked_F30to34.TabIndex = 307
        NotTracked_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M50Plus
        '
        OtherNaturalDeath_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M50Plus.Location = New System.Drawing.Point(2254, 836)
        OtherNaturalDeath_M50Plus.Name = "OtherNaturalDeath_M50Plus"
        OtherNaturalDeath_M50Plus.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M50Plus.TabIndex = 7084
        OtherNaturalDeath_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F50Plus
        '
        UnknownCauseDeath_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F50Plus.Location = New System.Drawing.Point(1300, 918)
        UnknownCauseDeath_F50Plus.Name = "UnknownCauseDeath_F50Plus"
        UnknownCauseDeath_F50Plus.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F50Plus.TabIndex = 7075
        UnknownCauseDeath_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F45to49
        '
        CancerDeath_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_F45to49.Location = New System.Drawing.Point(1229, 713)
        CancerDeath_F45to49.Name = "CancerDeath_F45to49"
        CancerDeath_F45to49.Size = New System.Drawing.Size(60, 22)
        CancerDeath_F45to49.TabIndex = 7085
        CancerDeath_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F45to49
        '
        UnknownCauseDeath_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F45to49.Location = New System.Drawing.Point(1229, 918)
        UnknownCauseDeath_F45to49.Name = "UnknownCauseDeath_F45to49"
        UnknownCauseDeath_F45to49.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F45to49.TabIndex = 7073
        UnknownCauseDeath_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M45to49
        '
        OtherNaturalDeath_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M45to49.Location = New System.Drawing.Point(2152, 836)
        OtherNaturalDeath_M45to49.Name = "OtherNaturalDeath_M45to49"
        OtherNaturalDeath_M45to49.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M45to49.TabIndex = 7083
        OtherNaturalDeath_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F40to44
        '
        UnknownCauseDeath_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F40to44.Location = New System.Drawing.Point(1158, 918)
        UnknownCauseDeath_F40to44.Name = "UnknownCauseDeath_F40to44"
        UnknownCauseDeath_F40to44.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F40to44.TabIndex = 7071
        UnknownCauseDeath_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F30to34
        '
        RegularAttend_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        RegularAttend_F30to34.Location = New System.Drawing.Point(1016, 282)
        RegularAttend_F30to34.Name = "RegularAttend_F30to34"
        RegularAttend_F30to34.Size = New System.Drawing.Size(60, 22)
        RegularAttend_F30to34.TabIndex = 145
        RegularAttend_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F35to39
        '
        UnknownCauseDeath_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F35to39.Location = New System.Drawing.Point(1087, 918)
        UnknownCauseDeath_F35to39.Name = "UnknownCauseDeath_F35to39"
        UnknownCauseDeath_F35to39.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F35to39.TabIndex = 7081
        UnknownCauseDeath_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M40to44
        '
        OtherNaturalDeath_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M40to44.Location = New System.Drawing.Point(2081, 836)
        OtherNaturalDeath_M40to44.Name = "OtherNaturalDeath_M40to44"
        OtherNaturalDeath_M40to44.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M40to44.TabIndex = 7077
        OtherNaturalDeath_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F30to34
        '
        UnknownCauseDeath_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F30to34.Location = New System.Drawing.Point(1016, 918)
        UnknownCauseDeath_F30to34.Name = "UnknownCauseDeath_F30to34"
        UnknownCauseDeath_F30to34.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F30to34.TabIndex = 7066
        UnknownCauseDeath_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F40to44
        '
        CancerDeath_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_F40to44.Location = New System.Drawing.Point(1158, 713)
        CancerDeath_F40to44.Name = "CancerDeath_F40to44"
        CancerDeath_F40to44.Size = New System.Drawing.Size(60, 22)
        CancerDeath_F40to44.TabIndex = 7084
        CancerDeath_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F25to29
        '
        UnknownCauseDeath_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F25to29.Location = New System.Drawing.Point(945, 918)
        UnknownCauseDeath_F25to29.Name = "UnknownCauseDeath_F25to29"
        UnknownCauseDeath_F25to29.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F25to29.TabIndex = 7068
        UnknownCauseDeath_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M35to39
        '
        OtherNaturalDeath_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M35to39.Location = New System.Drawing.Point(2010, 836)
        OtherNaturalDeath_M35to39.Name = "OtherNaturalDeath_M35to39"
        OtherNaturalDeath_M35to39.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M35to39.TabIndex = 7075
        OtherNaturalDeath_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F20to24
        '
        UnknownCauseDeath_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F20to24.Location = New System.Drawing.Point(874, 918)
        UnknownCauseDeath_F20to24.Name = "UnknownCauseDeath_F20to24"
        UnknownCauseDeath_F20to24.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F20to24.TabIndex = 7078
        UnknownCauseDeath_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M45to49
        '
        RegisteredAsNew_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_M45to49.Location = New System.Drawing.Point(2152, 487)
        RegisteredAsNew_M45to49.Name = "RegisteredAsNew_M45to49"
        RegisteredAsNew_M45to49.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_M45to49.TabIndex = 296
        RegisteredAsNew_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F15to19
        '
        UnknownCauseDeath_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F15to19.Location = New System.Drawing.Point(803, 918)
        UnknownCauseDeath_F15to19.Name = "UnknownCauseDeath_F15to19"
        UnknownCauseDeath_F15to19.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F15to19.TabIndex = 7082
        UnknownCauseDeath_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M30to34
        '
        OtherNaturalDeath_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M30to34.Location = New System.Drawing.Point(1939, 836)
        OtherNaturalDeath_M30to34.Name = "OtherNaturalDeath_M30to34"
        OtherNaturalDeath_M30to34.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M30to34.TabIndex = 7073
        OtherNaturalDeath_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F10to14
        '
        UnknownCauseDeath_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F10to14.Location = New System.Drawing.Point(732, 918)
        UnknownCauseDeath_F10to14.Name = "UnknownCauseDeath_F10to14"
        UnknownCauseDeath_F10to14.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F10to14.TabIndex = 7079
        UnknownCauseDeath_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F35to39
        '
        CancerDeath_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_F35to39.Location = New System.Drawing.Point(1087, 713)
        CancerDeath_F35to39.Name = "CancerDeath_F35to39"
        CancerDeath_F35to39.Size = New System.Drawing.Size(60, 22)
        CancerDeath_F35to39.TabIndex = 7083
        CancerDeath_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F5to9
        '
        UnknownCauseDeath_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F5to9.Location = New System.Drawing.Point(661, 918)
        UnknownCauseDeath_F5to9.Name = "UnknownCauseDeath_F5to9"
        UnknownCauseDeath_F5to9.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F5to9.TabIndex = 7076
        UnknownCauseDeath_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M25to29
        '
        OtherNaturalDeath_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M25to29.Location = New System.Drawing.Point(1868, 836)
        OtherNaturalDeath_M25to29.Name = "OtherNaturalDeath_M25to29"
        OtherNaturalDeath_M25to29.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M25to29.TabIndex = 7071
        OtherNaturalDeath_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_F1to4
        '
        UnknownCauseDeath_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_F1to4.Location = New System.Drawing.Point(590, 918)
        UnknownCauseDeath_F1to4.Name = "UnknownCauseDeath_F1to4"
        UnknownCauseDeath_F1to4.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_F1to4.TabIndex = 7074
        UnknownCauseDeath_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M35to39
        '
        ConfirmTO_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        ConfirmTO_M35to39.Location = New System.Drawing.Point(2010, 118)
        ConfirmTO_M35to39.Name = "ConfirmTO_M35to39"
        ConfirmTO_M35to39.Size = New System.Drawing.Size(60, 22)
        ConfirmTO_M35to39.TabIndex = 51
        ConfirmTO_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_FLT1
        '
        UnknownCauseDeath_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_FLT1.Location = New System.Drawing.Point(519, 918)
        UnknownCauseDeath_FLT1.Name = "UnknownCauseDeath_FLT1"
        UnknownCauseDeath_FLT1.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_FLT1.TabIndex = 7072
        UnknownCauseDeath_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M20to24
        '
        OtherNaturalDeath_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M20to24.Location = New System.Drawing.Point(1797, 836)
        OtherNaturalDeath_M20to24.Name = "OtherNaturalDeath_M20to24"
        OtherNaturalDeath_M20to24.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M20to24.TabIndex = 7081
        OtherNaturalDeath_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F30to34
        '
        CancerDeath_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_F30to34.Location = New System.Drawing.Point(1016, 713)
        CancerDeath_F30to34.Name = "CancerDeath_F30to34"
        CancerDeath_F30to34.Size = New System.Drawing.Size(60, 22)
        CancerDeath_F30to34.TabIndex = 7077
        CancerDeath_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M15to19
        '
        OtherNaturalDeath_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M15to19.Location = New System.Drawing.Point(1726, 836)
        OtherNaturalDeath_M15to19.Name = "OtherNaturalDeath_M15to19"
        OtherNaturalDeath_M15to19.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M15to19.TabIndex = 7065
        OtherNaturalDeath_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M40to44
        '
        RegisteredAsNew_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_M40to44.Location = New System.Drawing.Point(2081, 487)
        RegisteredAsNew_M40to44.Name = "RegisteredAsNew_M40to44"
        RegisteredAsNew_M40to44.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_M40to44.TabIndex = 295
        RegisteredAsNew_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M10to14
        '
        OtherNaturalDeath_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M10to14.Location = New System.Drawing.Point(1655, 836)
        OtherNaturalDeath_M10to14.Name = "OtherNaturalDeath_M10to14"
        OtherNaturalDeath_M10to14.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M10to14.TabIndex = 7066
        OtherNaturalDeath_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M50Plus
        '
        NonNaturalDeath_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M50Plus.Location = New System.Drawing.Point(2254, 877)
        NonNaturalDeath_M50Plus.Name = "NonNaturalDeath_M50Plus"
        NonNaturalDeath_M50Plus.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M50Plus.TabIndex = 7055
        NonNaturalDeath_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M45to49
        '
        TBDeath_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_M45to49.Location = New System.Drawing.Point(2152, 672)
        TBDeath_M45to49.Name = "TBDeath_M45to49"
        TBDeath_M45to49.Size = New System.Drawing.Size(60, 22)
        TBDeath_M45to49.TabIndex = 377
        TBDeath_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M45to49
        '
        NonNaturalDeath_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M45to49.Location = New System.Drawing.Point(2152, 877)
        NonNaturalDeath_M45to49.Name = "NonNaturalDeath_M45to49"
        NonNaturalDeath_M45to49.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M45to49.TabIndex = 7054
        NonNaturalDeath_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M5to9
        '
        OtherNaturalDeath_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M5to9.Location = New System.Drawing.Point(1584, 836)
        OtherNaturalDeath_M5to9.Name = "OtherNaturalDeath_M5to9"
        OtherNaturalDeath_M5to9.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M5to9.TabIndex = 7068
        OtherNaturalDeath_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M40to44
        '
        NonNaturalDeath_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M40to44.Location = New System.Drawing.Point(2081, 877)
        NonNaturalDeath_M40to44.Name = "NonNaturalDeath_M40to44"
        NonNaturalDeath_M40to44.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M40to44.TabIndex = 7053
        NonNaturalDeath_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M45to49
        '
        PromiseToCome_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        PromiseToCome_M45to49.Location = New System.Drawing.Point(2152, 241)
        PromiseToCome_M45to49.Name = "PromiseToCome_M45to49"
        PromiseToCome_M45to49.Size = New System.Drawing.Size(60, 22)
        PromiseToCome_M45to49.TabIndex = 134
        PromiseToCome_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M35to39
        '
        NonNaturalDeath_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M35to39.Location = New System.Drawing.Point(2010, 877)
        NonNaturalDeath_M35to39.Name = "NonNaturalDeath_M35to39"
        NonNaturalDeath_M35to39.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M35to39.TabIndex = 7052
        NonNaturalDeath_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_M1to4
        '
        OtherNaturalDeath_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_M1to4.Location = New System.Drawing.Point(1513, 836)
        OtherNaturalDeath_M1to4.Name = "OtherNaturalDeath_M1to4"
        OtherNaturalDeath_M1to4.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_M1to4.TabIndex = 7078
        OtherNaturalDeath_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M30to34
        '
        NonNaturalDeath_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M30to34.Location = New System.Drawing.Point(1939, 877)
        NonNaturalDeath_M30to34.Name = "NonNaturalDeath_M30to34"
        NonNaturalDeath_M30to34.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M30to34.TabIndex = 7047
        NonNaturalDeath_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M40to44
        '
        TBDeath_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_M40to44.Location = New System.Drawing.Point(2081, 672)
        TBDeath_M40to44.Name = "TBDeath_M40to44"
        TBDeath_M40to44.Size = New System.Drawing.Size(60, 22)
        TBDeath_M40to44.TabIndex = 376
        TBDeath_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M25to29
        '
        NonNaturalDeath_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M25to29.Location = New System.Drawing.Point(1868, 877)
        NonNaturalDeath_M25to29.Name = "NonNaturalDeath_M25to29"
        NonNaturalDeath_M25to29.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M25to29.TabIndex = 7046
        NonNaturalDeath_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F30to34
        '
        OtherInfectiousDeath_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F30to34.Location = New System.Drawing.Point(1016, 754)
        OtherInfectiousDeath_F30to34.Name = "OtherInfectiousDeath_F30to34"
        OtherInfectiousDeath_F30to34.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F30to34.TabIndex = 7082
        OtherInfectiousDeath_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M20to24
        '
        NonNaturalDeath_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M20to24.Location = New System.Drawing.Point(1797, 877)
        NonNaturalDeath_M20to24.Name = "NonNaturalDeath_M20to24"
        NonNaturalDeath_M20to24.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M20to24.TabIndex = 7045
        NonNaturalDeath_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_MLT1
        '
        OtherNaturalDeath_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_MLT1.Location = New System.Drawing.Point(1442, 836)
        OtherNaturalDeath_MLT1.Name = "OtherNaturalDeath_MLT1"
        OtherNaturalDeath_MLT1.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_MLT1.TabIndex = 7079
        OtherNaturalDeath_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M15to19
        '
        NonNaturalDeath_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M15to19.Location = New System.Drawing.Point(1726, 877)
        NonNaturalDeath_M15to19.Name = "NonNaturalDeath_M15to19"
        NonNaturalDeath_M15to19.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M15to19.TabIndex = 7044
        NonNaturalDeath_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M35to39
        '
        RegisteredAsNew_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_M35to39.Location = New System.Drawing.Point(2010, 487)
        RegisteredAsNew_M35to39.Name = "RegisteredAsNew_M35to39"
        RegisteredAsNew_M35to39.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_M35to39.TabIndex = 294
        RegisteredAsNew_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M10to14
        '
        NonNaturalDeath_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_M10to14.Location = New System.Drawing.Point(1655, 877)
        NonNaturalDeath_M10to14.Name = "NonNaturalDeath_M10to14"
        NonNaturalDeath_M10to14.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_M10to14.TabIndex = 7051
        NonNaturalDeath_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
    End Sub

End Class
