Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents OtherDiseasesDeath_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_Total As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_Total As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F10to14 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_F1to4 As System.Windows.Forms.TextBox
End Class
