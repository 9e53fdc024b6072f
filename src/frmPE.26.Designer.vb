Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents vPE223 As System.Windows.Forms.TextBox
    Friend WithEvents vPE248 As System.Windows.Forms.TextBox
    Friend WithEvents vPE068 As System.Windows.Forms.TextBox
    Friend WithEvents vPE069 As System.Windows.Forms.TextBox
    Friend WithEvents vPE070 As System.Windows.Forms.TextBox
    Friend WithEvents vPE071 As System.Windows.Forms.TextBox
    Friend WithEvents vPE072 As System.Windows.Forms.TextBox
    Friend WithEvents vPE097 As System.Windows.Forms.TextBox
    Friend WithEvents vPE093 As System.Windows.Forms.TextBox
    Friend WithEvents vPE094 As System.Windows.Forms.TextBox
    Friend WithEvents vPE095 As System.Windows.Forms.TextBox
    Friend WithEvents vPE096 As System.Windows.Forms.TextBox
    Friend WithEvents vPE243 As System.Windows.Forms.TextBox
    Friend WithEvents vPE218 As System.Windows.Forms.TextBox
    Friend WithEvents vPE219 As System.Windows.Forms.TextBox
    Friend WithEvents vPE244 As System.Windows.Forms.TextBox
    Friend WithEvents vPE220 As System.Windows.Forms.TextBox
    Friend WithEvents vPE245 As System.Windows.Forms.TextBox
    Friend WithEvents vPE221 As System.Windows.Forms.TextBox
    Friend WithEvents vPE246 As System.Windows.Forms.TextBox
    Friend WithEvents vPE222 As System.Windows.Forms.TextBox
    Friend WithEvents vPE247 As System.Windows.Forms.TextBox
    Friend WithEvents vPE122 As System.Windows.Forms.TextBox
    Friend WithEvents vPE147 As System.Windows.Forms.TextBox
    Friend WithEvents vPE172 As System.Windows.Forms.TextBox
    Friend WithEvents vPE197 As System.Windows.Forms.TextBox
    Friend WithEvents vPE193 As System.Windows.Forms.TextBox
    Friend WithEvents vPE194 As System.Windows.Forms.TextBox
    Friend WithEvents vPE195 As System.Windows.Forms.TextBox
    Friend WithEvents vPE196 As System.Windows.Forms.TextBox
    Friend WithEvents vPE118 As System.Windows.Forms.TextBox
    Friend WithEvents vPE143 As System.Windows.Forms.TextBox
    Friend WithEvents vPE168 As System.Windows.Forms.TextBox
    Friend WithEvents vPE121 As System.Windows.Forms.TextBox
    Friend WithEvents vPE146 As System.Windows.Forms.TextBox
    Friend WithEvents vPE171 As System.Windows.Forms.TextBox
    Friend WithEvents vPE169 As System.Windows.Forms.TextBox
    Friend WithEvents vPE170 As System.Windows.Forms.TextBox
    Friend WithEvents vPE120 As System.Windows.Forms.TextBox
    Friend WithEvents vPE145 As System.Windows.Forms.TextBox
    Friend WithEvents vPE119 As System.Windows.Forms.TextBox
    Friend WithEvents vPE144 As System.Windows.Forms.TextBox
End Class
