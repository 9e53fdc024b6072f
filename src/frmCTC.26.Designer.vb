Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    Friend WithEvents M50Plus_NewART As TextBox
    Friend WithEvents FLT1_NewART As TextBox
    Friend WithEvents F5to9_NewART As TextBox
    Friend WithEvents F1to4_NewART As TextBox
    Friend WithEvents F10to14_NewART As TextBox
    Friend WithEvents F15to19_NewART As TextBox
    Friend WithEvents F20to24_NewART As TextBox
    Friend WithEvents F25to49_NewART As TextBox
    Friend WithEvents F50Plus_NewART As TextBox
    Friend WithEvents M15to19_NewART As TextBox
    Friend WithEvents M10to14_NewART As TextBox
    Friend WithEvents M15to19_RecCare As TextBox
    Friend WithEvents MLT1_RecCare As TextBox
    Friend WithEvents M1to4_RecCare As TextBox
    Friend WithEvents M5to9_RecCare As TextBox
    Friend WithEvents F20to24_RecCare As TextBox
    Friend WithEvents F15to19_RecCare As TextBox
    Friend WithEvents F10to14_RecCare As TextBox
    Friend WithEvents F5to9_RecCare As TextBox
    Friend WithEvents F1to4_RecCare As TextBox
    Friend WithEvents FLT1_RecCare As TextBox
    Friend WithEvents M50Plus_RecCare As TextBox
    Friend WithEvents M25to49_RecCare As TextBox
    Friend WithEvents M20to24_RecCare As TextBox
    Friend WithEvents F25to49_RecCare As TextBox
    Friend WithEvents M10to14_RecCare As TextBox
    Friend WithEvents F50Plus_RecCare As TextBox
    Friend WithEvents F50Plus_TBScreen As TextBox
    Friend WithEvents F25to49_TBScreen As TextBox
    Friend WithEvents F20to24_TBScreen As TextBox
    Friend WithEvents F15to19_TBScreen As TextBox
    Friend WithEvents F10to14_TBScreen As TextBox
    Friend WithEvents F5to9_TBScreen As TextBox
    Friend WithEvents F1to4_TBScreen As TextBox
    Friend WithEvents FLT1_TBScreen As TextBox
    Friend WithEvents M50Plus_TBScreen As TextBox
    Friend WithEvents M25to49_TBScreen As TextBox
    Friend WithEvents M20to24_TBScreen As TextBox
    Friend WithEvents M15to19_TBScreen As TextBox
End Class
