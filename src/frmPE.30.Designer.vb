Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents PromiseToCome_M25to29 As TextBox
    Friend WithEvents PromiseToCome_M20to24 As TextBox
    Friend WithEvents PromiseToCome_M15to19 As TextBox
    Friend WithEvents PromiseToCome_M10to14 As TextBox
    Friend WithEvents PromiseToCome_F25to29 As TextBox
    Friend WithEvents PromiseToCome_F20to24 As TextBox
    Friend WithEvents PromiseToCome_F15to19 As TextBox
    Friend WithEvents PromiseToCome_F10to14 As TextBox
    Friend WithEvents SelfTO_M25to29 As TextBox
    Friend WithEvents SelfTO_M20to24 As TextBox
    Friend WithEvents SelfTO_M15to19 As TextBox
    Friend WithEvents SelfTO_M10to14 As TextBox
    Friend WithEvents SelfTO_F25to29 As TextBox
    Friend WithEvents SelfTO_F20to24 As TextBox
    Friend WithEvents SelfTO_F15to19 As TextBox
    Friend WithEvents SelfTO_F10to14 As TextBox
    Friend WithEvents ConfirmTO_M25to29 As TextBox
    Friend WithEvents ConfirmTO_M20to24 As TextBox
    Friend WithEvents ConfirmTO_M15to19 As TextBox
    Friend WithEvents ConfirmTO_M10to14 As TextBox
    Friend WithEvents ConfirmTO_F25to29 As TextBox
    Friend WithEvents ConfirmTO_F20to24 As TextBox
    Friend WithEvents ConfirmTO_F15to19 As TextBox
    Friend WithEvents ConfirmTO_F10to14 As TextBox
    Friend WithEvents NetLoss_M25to29 As TextBox
    Friend WithEvents NetLoss_M20to24 As TextBox
    Friend WithEvents NetLoss_M15to19 As TextBox
    Friend WithEvents NetLoss_M10to14 As TextBox
    Friend WithEvents NetLoss_F25to29 As TextBox
    Friend WithEvents NetLoss_F20to24 As TextBox
    Friend WithEvents NetLoss_F15to19 As TextBox
    Friend WithEvents NetLoss_F10to14 As TextBox
    Friend WithEvents NotTracked_FTotal As TextBox
    Friend WithEvents RegisteredAsNew_FLT1 As TextBox
    Friend WithEvents NotTracked_F1to4 As TextBox
    Friend WithEvents NotTracked_F5to9 As TextBox
    Friend WithEvents NotTracked_F50Plus As TextBox
    Friend WithEvents NotTracked_MTotal As TextBox
    Friend WithEvents NotTracked_MLT1 As TextBox

End Class
