Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents PE116 As System.Windows.Forms.TextBox
    Friend WithEvents PE141 As System.Windows.Forms.TextBox
    Friend WithEvents PE166 As System.Windows.Forms.TextBox
    Friend WithEvents PE191 As System.Windows.Forms.TextBox
    Friend WithEvents PE216 As System.Windows.Forms.TextBox
    Friend WithEvents PE241 As System.Windows.Forms.TextBox
    Friend WithEvents PE235 As System.Windows.Forms.TextBox
    Friend WithEvents PE237 As System.Windows.Forms.TextBox
    Friend WithEvents PE238 As System.Windows.Forms.TextBox
    Friend WithEvents PE239 As System.Windows.Forms.TextBox
    Friend WithEvents PE240 As System.Windows.Forms.TextBox
    Friend WithEvents PE063 As System.Windows.Forms.TextBox
    Friend WithEvents PE060 As System.Windows.Forms.TextBox
    Friend WithEvents PE062 As System.Windows.Forms.TextBox
    Friend WithEvents PE064 As System.Windows.Forms.TextBox
    Friend WithEvents PE065 As System.Windows.Forms.TextBox
    Friend WithEvents PE090 As System.Windows.Forms.TextBox
    Friend WithEvents PE089 As System.Windows.Forms.TextBox
    Friend WithEvents PE210 As System.Windows.Forms.TextBox
    Friend WithEvents PE212 As System.Windows.Forms.TextBox
    Friend WithEvents PE213 As System.Windows.Forms.TextBox
    Friend WithEvents PE214 As System.Windows.Forms.TextBox
    Friend WithEvents PE215 As System.Windows.Forms.TextBox
    Friend WithEvents PE185 As System.Windows.Forms.TextBox
    Friend WithEvents PE187 As System.Windows.Forms.TextBox
    Friend WithEvents PE188 As System.Windows.Forms.TextBox
    Friend WithEvents PE085 As System.Windows.Forms.TextBox
    Friend WithEvents PE087 As System.Windows.Forms.TextBox
    Friend WithEvents PE088 As System.Windows.Forms.TextBox
    Friend WithEvents PE115 As System.Windows.Forms.TextBox
    Friend WithEvents PE189 As System.Windows.Forms.TextBox
    Friend WithEvents PE190 As System.Windows.Forms.TextBox
    Friend WithEvents PE140 As System.Windows.Forms.TextBox
    Friend WithEvents PE165 As System.Windows.Forms.TextBox
    Friend WithEvents PE112 As System.Windows.Forms.TextBox
    Friend WithEvents PE137 As System.Windows.Forms.TextBox
    Friend WithEvents PE162 As System.Windows.Forms.TextBox
    Friend WithEvents PE110 As System.Windows.Forms.TextBox
    Friend WithEvents PE135 As System.Windows.Forms.TextBox
    Friend WithEvents PE160 As System.Windows.Forms.TextBox
    Friend WithEvents PE113 As System.Windows.Forms.TextBox
    Friend WithEvents PE114 As System.Windows.Forms.TextBox
    Friend WithEvents PE138 As System.Windows.Forms.TextBox
End Class
