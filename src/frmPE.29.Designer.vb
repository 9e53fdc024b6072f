Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents Death_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Death_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F10to14 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F10to14 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_F10to14 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F10to14 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_F10to14 As System.Windows.Forms.TextBox
End Class
