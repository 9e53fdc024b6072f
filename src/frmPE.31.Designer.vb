Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents NotTracked_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_FLT1 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents TBDeath_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_FLT1 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_Total As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents Death_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents Death_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents Death_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_FLT1 As System.Windows.Forms.TextBox
    Friend WithEvents OtherNaturalDeath_MTotal As System.Windows.Forms.TextBox
End Class
