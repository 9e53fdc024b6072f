Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents UnableToLocate_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_M10to14 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_M5to9 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_M1to4 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_MLT1 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F10to14 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F5to9 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_FTotal As System.Windows.Forms.TextBox
    Friend WithEvents SelfTO_F1to4 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents UnableToLocate_MTotal As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents NotTracked_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents RegularAttend_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PromiseToCome_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PromiseToCome_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents RegisteredAsNew_F40to44 As System.Windows.Forms.TextBox
End Class
