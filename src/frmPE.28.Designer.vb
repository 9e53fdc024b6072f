Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents RotatedLabel_Ixnenex70 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex71 As RotatedLabel_Ixnenex
    Friend WithEvents TX_ML As TabPage
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents OtherDiseasesDeath_M25to29 As TextBox
    Friend WithEvents OtherDiseasesDeath_M20to24 As TextBox
    Friend WithEvents OtherDiseasesDeath_M15to19 As TextBox
    Friend WithEvents OtherDiseasesDeath_M10to14 As TextBox
    Friend WithEvents OtherDiseasesDeath_F25to29 As TextBox
    Friend WithEvents OtherDiseasesDeath_F20to24 As TextBox
    Friend WithEvents OtherInfectiousDeath_F25to29 As TextBox
    Friend WithEvents OtherDiseasesDeath_F10to14 As TextBox
    Friend WithEvents OtherInfectiousDeath_M25to29 As TextBox
    Friend WithEvents OtherInfectiousDeath_M20to24 As TextBox
    Friend WithEvents OtherInfectiousDeath_M15to19 As TextBox
    Friend WithEvents OtherInfectiousDeath_M10to14 As TextBox
    Friend WithEvents OtherNaturalDeath_FTotal As TextBox
    Friend WithEvents Label145 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents NotTracked_M25to29 As TextBox
    Friend WithEvents NotTracked_M20to24 As TextBox
    Friend WithEvents NotTracked_M15to19 As TextBox
    Friend WithEvents NotTracked_M10to14 As TextBox
    Friend WithEvents NotTracked_F25to29 As TextBox
    Friend WithEvents NotTracked_F20to24 As TextBox
    Friend WithEvents NotTracked_F15to19 As TextBox
    Friend WithEvents NotTracked_F10to14 As TextBox
    Friend WithEvents RegisteredAsNew_M25to29 As TextBox
    Friend WithEvents RegisteredAsNew_M20to24 As TextBox
    Friend WithEvents RegisteredAsNew_M15to19 As TextBox
    Friend WithEvents RegisteredAsNew_M10to14 As TextBox
    Friend WithEvents RegisteredAsNew_F25to29 As TextBox
    Friend WithEvents RegisteredAsNew_F20to24 As TextBox
    Friend WithEvents RegisteredAsNew_F15to19 As TextBox
    Friend WithEvents RegisteredAsNew_F10to14 As TextBox
    Friend WithEvents Death_M25to29 As TextBox
    Friend WithEvents Death_M20to24 As TextBox
End Class
