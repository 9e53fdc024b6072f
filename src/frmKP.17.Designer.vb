Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label260, 2, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label261, 7, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label262, 17, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label263, 9, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label264, 18, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label265, 8, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label266, 16, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label267, 11, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label268, 3, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label269, 13, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label270, 14, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label271, 6, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label272, 0, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label273, 0, 8)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus, 18, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49, 17, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44, 16, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39, 15, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34, 14, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29, 13, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24, 12, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19, 11, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus, 9, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49, 8, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44, 7, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39, 6, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34, 5, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29, 4, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24, 3, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19, 2, 14)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus, 18, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49, 17, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44, 16, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39, 15, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34, 14, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29, 13, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24, 12, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19, 11, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus, 9, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49, 8, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44, 7, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39, 6, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34, 5, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29, 4, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24, 3, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19, 2, 13)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus, 18, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49, 17, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44, 16, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39, 15, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34, 14, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29, 13, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24, 12, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19, 11, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus, 9, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49, 8, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44, 7, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39, 6, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34, 5, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29, 4, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24, 3, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19, 2, 12)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus, 18, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49, 17, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44, 16, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39, 15, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34, 14, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29, 13, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24, 12, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19, 11, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus, 9, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49, 8, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44, 7, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39, 6, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34, 5, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29, 4, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24, 3, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19, 2, 11)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label276, 1, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label279, 1, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label280, 0, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus, 18, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49, 17, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44, 16, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39, 15, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34, 14, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29, 13, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24, 12, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19, 11, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus, 9, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49, 8, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44, 7, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39, 6, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34, 5, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29, 4, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24, 3, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19, 2, 10)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus, 18, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49, 17, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44, 16, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39, 15, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34, 14, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29, 13, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24, 12, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19, 11, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus, 9, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49, 8, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44, 7, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39, 6, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34, 5, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29, 4, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24, 3, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19, 2, 9)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus, 18, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49, 17, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44, 16, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39, 15, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34, 14, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29, 13, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24, 12, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19, 11, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus, 9, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49, 8, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44, 7, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39, 6, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34, 5, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29, 4, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24, 3, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19, 2, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus, 18, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49, 17, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44, 16, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39, 15, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34, 14, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29, 13, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24, 12, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19, 11, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus, 9, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49, 8, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44, 7, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39, 6, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34, 5, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29, 4, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24, 3, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19, 2, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus, 18, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49, 17, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44, 16, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39, 15, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34, 14, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29, 13, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24, 12, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19, 11, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus, 9, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49, 8, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44, 7, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39, 6, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34, 5, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29, 4, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24, 3, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19, 2, 5)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus, 18, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49, 17, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44, 16, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39, 15, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34, 14, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29, 13, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24, 12, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19, 11, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus, 9, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49, 8, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44, 7, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39, 6, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34, 5, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29, 4, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24, 3, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19, 2, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus, 18, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49, 17, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44, 16, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39, 15, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34, 14, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29, 13, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24, 12, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19, 11, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus, 9, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49, 8, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44, 7, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39, 6, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34, 5, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29, 4, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24, 3, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19, 2, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label283, 1, 7)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label286, 1, 6)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label287, 0, 4)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label290, 1, 3)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_F50Plus, 18, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_F45to49, 17, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_F40to44, 16, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_F35to39, 15, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_F30to34, 14, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_F25to29, 13, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_F20to24, 12, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_F15to19, 11, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_M50Plus, 9, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_M45to49, 8, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44, 7, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39, 6, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34, 5, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29, 4, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24, 3, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label292, 15, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label293, 14, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label294, 13, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label295, 12, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label296, 11, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label297, 16, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label298, 17, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label299, 18, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label300, 9, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label301, 8, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label302, 7, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label303, 0, 0)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label304, 2, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label305, 3, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label306, 4, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label307, 5, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label308, 6, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19, 2, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label310, 1, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label311, 0, 2)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label312, 0, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_HIVPositive_Assisted_F45to49, 17, 24)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_HIVPositive_Assisted_F50Plus, 18, 24)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49, 17, 34)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus, 18, 34)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label314, 0, 31)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label315, 0, 23)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label162, 1, 17)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label236, 10, 31)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label231, 20, 31)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label229, 10, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label192, 20, 16)
        Me.TableLayoutPanel_HTS_SELF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel_HTS_SELF.Location = New System.Drawing.Point(0, 79)
        Me.TableLayoutPanel_HTS_SELF.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.TableLayoutPanel_HTS_SELF.Name = "TableLayoutPanel_HTS_SELF"
        Me.TableLayoutPanel_HTS_SELF.RowCount = 38
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel_HTS_SELF.Size = New System.Drawing.Size(3248, 2761)
        Me.TableLayoutPanel_HTS_SELF.TabIndex = 179
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label232.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(2824, 2247)
        Me.Label232.Margin = New System.Windows.Forms.Padding(0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(139, 86)
        Me.Label232.TabIndex = 21993
        Me.Label232.Text = "Total Females"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(2824, 1165)
        Me.Label193.Margin = New System.Windows.Forms.Padding(0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(139, 86)
        Me.Label193.TabIndex = 21990
        Me.Label193.Text = "Total Females"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(2965, 83)
        Me.Label189.Margin = New System.Windows.Forms.Padding(0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(281, 86)
        Me.Label189.TabIndex = 16
        Me.Label189.Text = "Total Males + Females"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_Total
        '
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 2697)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_Total"
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.TabIndex = 21987
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(2824, 83)
        Me.Label190.Margin = New System.Windows.Forms.Padding(0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(139, 86)
        Me.Label190.TabIndex = 17
        Me.Label190.Text = "Total Females"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal
        '
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 2697)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal"
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.TabIndex = 21986
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(1555, 83)
        Me.Label191.Margin = New System.Windows.Forms.Padding(0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(139, 86)
        Me.Label191.TabIndex = 15
        Me.Label191.Text = "Total Males"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal
        '
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 2697)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal"
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.TabIndex = 21985
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_Total
        '
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.Enabled = False
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.Location = New System.Drawing.Point(2970, 2626)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.Name = "HTS_SELF_Other_LinkedCTC_Assisted_Total"
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.TabIndex = 21984
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.TabStop = False
        Me.HTS_SELF_Other_LinkedCTC_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_FTotal
        '
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.Location = New System.Drawing.Point(2829, 2626)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.Name = "HTS_SELF_Other_LinkedCTC_Assisted_FTotal"
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.TabIndex = 21983
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_MTotal
        '
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.Location = New System.Drawing.Point(1560, 2626)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.Name = "HTS_SELF_Other_LinkedCTC_Assisted_MTotal"
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.TabIndex = 21982
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 2555)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total"
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.TabIndex = 21981
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 2555)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal"
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.TabIndex = 21980
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 2555)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal"
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.TabIndex = 21979
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_Total
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.Enabled = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.Location = New System.Drawing.Point(2970, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_Total"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.TabIndex = 21978
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.TabStop = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.Location = New System.Drawing.Point(2829, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.TabIndex = 21977
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.Location = New System.Drawing.Point(1560, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.TabIndex = 21976
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
