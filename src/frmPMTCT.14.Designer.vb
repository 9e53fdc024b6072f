Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    Friend WithEvents LD7c_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD7b_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD7b_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD7b_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD7a_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD7a_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD7a_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6Total_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD6Total_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6Total_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6g_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD6g_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6g_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6f_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD6f_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6f_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6e_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD6e_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6e_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6d_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD6d_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6d_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6c_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD6c_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6c_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6b_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD6b_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6b_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6a_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD6a_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD6a_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5i_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD5i_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5i_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5Total_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD5h_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD5h_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5h_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5g_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD5g_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5g_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5f_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD5f_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5f_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5e_Total As System.Windows.Forms.TextBox
    Friend WithEvents LD5e_G20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5e_U20 As System.Windows.Forms.TextBox
    Friend WithEvents LD5c_Total As System.Windows.Forms.TextBox

End Class
