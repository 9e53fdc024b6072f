Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34 As TextBox
    Friend WithEvents HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29 As TextBox
    Friend WithEvents HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24 As TextBox
    Friend WithEvents HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19 As TextBox
    Friend WithEvents Label276 As Label
    Friend WithEvents Label279 As Label
    Friend WithEvents Label280 As Label
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Assisted_F50Plus As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Assisted_F45to49 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Assisted_F40to44 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Assisted_F35to39 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Assisted_F30to34 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Assisted_F25to29 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Assisted_F20to24 As TextBox
    Friend WithEvents HTS_SELF_Self_ResultReturned_Assisted_F15to19 As TextBox
End Class
