Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents Death_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents Death_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents Death_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents OtherInfectiousDeath_Total As System.Windows.Forms.TextBox
    Friend WithEvents Death_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents UnknownCauseDeath_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents Death_FLT1 As System.Windows.Forms.TextBox
    Friend WithEvents TBDeath_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents UnknownCauseDeath_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents Death_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents Death_Total As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_Total As System.Windows.Forms.TextBox
    Friend WithEvents TBDeath_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents TBDeath_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents PromiseToCome_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents CancerDeath_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents NetLoss_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents OtherDiseasesDeath_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_MTotal As System.Windows.Forms.TextBox
End Class
