Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents vPE216 As System.Windows.Forms.TextBox
    Friend WithEvents vPE241 As System.Windows.Forms.TextBox
    Friend WithEvents vPE235 As System.Windows.Forms.TextBox
    Friend WithEvents vPE237 As System.Windows.Forms.TextBox
    Friend WithEvents vPE238 As System.Windows.Forms.TextBox
    Friend WithEvents vPE239 As System.Windows.Forms.TextBox
    Friend WithEvents vPE240 As System.Windows.Forms.TextBox
    Friend WithEvents vPE063 As System.Windows.Forms.TextBox
    Friend WithEvents vPE060 As System.Windows.Forms.TextBox
    Friend WithEvents vPE062 As System.Windows.Forms.TextBox
    Friend WithEvents vPE064 As System.Windows.Forms.TextBox
    Friend WithEvents vPE065 As System.Windows.Forms.TextBox
    Friend WithEvents vPE090 As System.Windows.Forms.TextBox
    Friend WithEvents vPE089 As System.Windows.Forms.TextBox
    Friend WithEvents vPE210 As System.Windows.Forms.TextBox
    Friend WithEvents vPE212 As System.Windows.Forms.TextBox
    Friend WithEvents vPE213 As System.Windows.Forms.TextBox
    Friend WithEvents vPE214 As System.Windows.Forms.TextBox
    Friend WithEvents vPE215 As System.Windows.Forms.TextBox
    Friend WithEvents vPE185 As System.Windows.Forms.TextBox
    Friend WithEvents vPE187 As System.Windows.Forms.TextBox
    Friend WithEvents vPE188 As System.Windows.Forms.TextBox
    Friend WithEvents vPE085 As System.Windows.Forms.TextBox
    Friend WithEvents vPE087 As System.Windows.Forms.TextBox
    Friend WithEvents vPE088 As System.Windows.Forms.TextBox
    Friend WithEvents vPE115 As System.Windows.Forms.TextBox
    Friend WithEvents vPE189 As System.Windows.Forms.TextBox
    Friend WithEvents vPE190 As System.Windows.Forms.TextBox
    Friend WithEvents vPE140 As System.Windows.Forms.TextBox
    Friend WithEvents vPE165 As System.Windows.Forms.TextBox
    Friend WithEvents vPE112 As System.Windows.Forms.TextBox
    Friend WithEvents vPE137 As System.Windows.Forms.TextBox
    Friend WithEvents vPE162 As System.Windows.Forms.TextBox
    Friend WithEvents vPE110 As System.Windows.Forms.TextBox
    Friend WithEvents vPE135 As System.Windows.Forms.TextBox
    Friend WithEvents vPE160 As System.Windows.Forms.TextBox
    Friend WithEvents vPE113 As System.Windows.Forms.TextBox
    Friend WithEvents vPE114 As System.Windows.Forms.TextBox
    Friend WithEvents vPE138 As System.Windows.Forms.TextBox
    Friend WithEvents vPE163 As System.Windows.Forms.TextBox
    Friend WithEvents vPE139 As System.Windows.Forms.TextBox
    Friend WithEvents vPE164 As System.Windows.Forms.TextBox
End Class
