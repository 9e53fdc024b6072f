Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label49 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents ConfirmTO_M35to39 As TextBox
    Friend WithEvents ConfirmTO_M30to34 As TextBox
    Friend WithEvents ConfirmTO_F45to49 As TextBox
    Friend WithEvents ConfirmTO_F40to44 As TextBox
    Friend WithEvents ConfirmTO_F35to39 As TextBox
    Friend WithEvents ConfirmTO_F30to34 As TextBox
    Friend WithEvents NetLoss_M45to49 As TextBox
    Friend WithEvents NetLoss_M40to44 As TextBox
    Friend WithEvents NetLoss_M35to39 As TextBox
    Friend WithEvents NetLoss_F30to34 As TextBox
    Friend WithEvents NetLoss_M30to34 As TextBox
    Friend WithEvents NetLoss_F45to49 As TextBox
    Friend WithEvents NetLoss_F40to44 As TextBox
    Friend WithEvents NetLoss_F35to39 As TextBox
    Friend WithEvents CancerDeath_M30to34 As TextBox
    Friend WithEvents CancerDeath_F45to49 As TextBox
    Friend WithEvents CancerDeath_F40to44 As TextBox
    Friend WithEvents CancerDeath_F35to39 As TextBox
    Friend WithEvents CancerDeath_F30to34 As TextBox
    Friend WithEvents TBDeath_M45to49 As TextBox
    Friend WithEvents TBDeath_M40to44 As TextBox
    Friend WithEvents TBDeath_M35to39 As TextBox
    Friend WithEvents TBDeath_M30to34 As TextBox
    Friend WithEvents UnableToLocate_FLT1 As TextBox
    Friend WithEvents TBDeath_F45to49 As TextBox
    Friend WithEvents TBDeath_F40to44 As TextBox
    Friend WithEvents TBDeath_F35to39 As TextBox
    Friend WithEvents TBDeath_F30to34 As TextBox
    Friend WithEvents UnableToLocate_M50Plus As TextBox
    Friend WithEvents UnableToLocate_M45to49 As TextBox
    Friend WithEvents UnableToLocate_M40to44 As TextBox
    Friend WithEvents UnableToLocate_M35to39 As TextBox
    Friend WithEvents UnableToLocate_M30to34 As TextBox
End Class
