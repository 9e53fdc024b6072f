Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents NotConfirmTO_F10to14 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_FLT1 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_FLT1 As System.Windows.Forms.TextBox
    Friend WithEvents ConfirmTO_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents ConfirmTO_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F10to14 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_FLT1 As System.Windows.Forms.TextBox
End Class
