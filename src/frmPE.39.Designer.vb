Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents OptOut_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents ReturnBack_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F15to19 As System.Windows.Forms.TextBox
End Class
