Partial Class frmKP
    Inherits System.Windows.Forms.Form

    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents HTS_SELF_Other_ResultReturned_Assisted_M20to24 As System.Windows.Forms.TextBox

End Class
