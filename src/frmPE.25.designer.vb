Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents vPE025 As TextBox
    Friend WithEvents vPE050 As TextBox
    Friend WithEvents vPE075 As TextBox
    Friend WithEvents vPE100 As TextBox
    Friend WithEvents vPE125 As TextBox
    Friend WithEvents vPE150 As TextBox
    Friend WithEvents vPE175 As TextBox
    Friend WithEvents vPE200 As TextBox
    Friend WithEvents vPE225 As TextBox
    Friend WithEvents vPE250 As TextBox
    Friend WithEvents vPE275 As TextBox
    Friend WithEvents vPE268 As TextBox
    Friend WithEvents vPE269 As TextBox
    Friend WithEvents vPE270 As TextBox
    Friend WithEvents vPE271 As TextBox
    Friend WithEvents vPE272 As TextBox
    Friend WithEvents vPE273 As TextBox
    Friend WithEvents vPE274 As TextBox
    Friend WithEvents vPE018 As TextBox
    Friend WithEvents vPE019 As TextBox
    Friend WithEvents vPE020 As TextBox
    Friend WithEvents vPE021 As TextBox
    Friend WithEvents vPE022 As TextBox
    Friend WithEvents vPE024 As TextBox
    Friend WithEvents vPE049 As TextBox
    Friend WithEvents vPE074 As TextBox
    Friend WithEvents vPE099 As TextBox
    Friend WithEvents vPE124 As TextBox
    Friend WithEvents vPE149 As TextBox
    Friend WithEvents vPE174 As TextBox
    Friend WithEvents vPE199 As TextBox
    Friend WithEvents vPE224 As TextBox
    Friend WithEvents vPE249 As TextBox
    Friend WithEvents vPE043 As TextBox
    Friend WithEvents vPE045 As TextBox
    Friend WithEvents vPE044 As TextBox
    Friend WithEvents vPE023 As TextBox
    Friend WithEvents vPE046 As TextBox
    Friend WithEvents vPE047 As TextBox
    Friend WithEvents vPE048 As TextBox
    Friend WithEvents vPE073 As TextBox
    Friend WithEvents vPE098 As TextBox
    Friend WithEvents vPE123 As TextBox
    Friend WithEvents vPE148 As TextBox
    Friend WithEvents vPE173 As TextBox
    Friend WithEvents vPE198 As TextBox

End Class
