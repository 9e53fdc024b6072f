Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents PE148 As TextBox
    Friend WithEvents PE173 As TextBox
    Friend WithEvents PE198 As TextBox
    Friend WithEvents PE223 As TextBox
    Friend WithEvents PE248 As TextBox
    Friend WithEvents PE068 As TextBox
    Friend WithEvents PE069 As TextBox
    Friend WithEvents PE070 As TextBox
    Friend WithEvents PE071 As TextBox
    Friend WithEvents PE072 As TextBox
    Friend WithEvents PE097 As TextBox
    Friend WithEvents PE093 As TextBox
    Friend WithEvents PE094 As TextBox
    Friend WithEvents PE095 As TextBox
    Friend WithEvents PE096 As TextBox
    Friend WithEvents PE243 As TextBox
    Friend WithEvents PE218 As TextBox
    Friend WithEvents PE219 As TextBox
    Friend WithEvents PE244 As TextBox
    Friend WithEvents PE220 As TextBox
    Friend WithEvents PE245 As TextBox
    Friend WithEvents PE221 As TextBox
    Friend WithEvents PE246 As TextBox
    Friend WithEvents PE222 As TextBox
    Friend WithEvents PE247 As TextBox
    Friend WithEvents PE122 As TextBox
    Friend WithEvents PE147 As TextBox
    Friend WithEvents PE172 As TextBox
    Friend WithEvents PE197 As TextBox
    Friend WithEvents PE193 As TextBox
    Friend WithEvents PE194 As TextBox
    Friend WithEvents PE195 As TextBox
    Friend WithEvents PE196 As TextBox
    Friend WithEvents PE118 As TextBox
    Friend WithEvents PE143 As TextBox
    Friend WithEvents PE168 As TextBox
    Friend WithEvents PE121 As TextBox
    Friend WithEvents PE146 As TextBox
    Friend WithEvents PE171 As TextBox
    Friend WithEvents PE169 As TextBox
    Friend WithEvents PE170 As TextBox
    Friend WithEvents PE120 As TextBox
    Friend WithEvents PE145 As TextBox
End Class
