Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents PromiseToCome_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PromiseToCome_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents Death_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents Death_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PromiseToCome_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents Death_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents Death_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PromiseToCome_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PromiseToCome_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents Death_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PromiseToCome_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents NotHIVPos_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents NotConfirmTO_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents OptOut_F40to44 As System.Windows.Forms.TextBox
End Class
