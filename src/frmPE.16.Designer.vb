Partial Class frmPE
    Inherits System.Windows.Forms.Form

    Friend WithEvents PE078 As System.Windows.Forms.TextBox
    Friend WithEvents PE104 As System.Windows.Forms.TextBox
    Friend WithEvents PE105 As System.Windows.Forms.TextBox
    Friend WithEvents PE106 As System.Windows.Forms.TextBox
    Friend WithEvents PE107 As System.Windows.Forms.TextBox
    Friend WithEvents PE108 As System.Windows.Forms.TextBox
    Friend WithEvents PE133 As System.Windows.Forms.TextBox
    Friend WithEvents PE132 As System.Windows.Forms.TextBox
    Friend WithEvents PE131 As System.Windows.Forms.TextBox
    Friend WithEvents PE130 As System.Windows.Forms.TextBox
    Friend WithEvents PE034 As System.Windows.Forms.TextBox
    Friend WithEvents PE059 As System.Windows.Forms.TextBox
    Friend WithEvents PE084 As System.Windows.Forms.TextBox
    Friend WithEvents PE109 As System.Windows.Forms.TextBox
    Friend WithEvents PE129 As System.Windows.Forms.TextBox
    Friend WithEvents PE154 As System.Windows.Forms.TextBox
    Friend WithEvents PE179 As System.Windows.Forms.TextBox
    Friend WithEvents PE155 As System.Windows.Forms.TextBox
    Friend WithEvents PE180 As System.Windows.Forms.TextBox
    Friend WithEvents PE134 As System.Windows.Forms.TextBox
    Friend WithEvents PE159 As System.Windows.Forms.TextBox
    Friend WithEvents PE158 As System.Windows.Forms.TextBox
    Friend WithEvents PE184 As System.Windows.Forms.TextBox
    Friend WithEvents PE183 As System.Windows.Forms.TextBox
    Friend WithEvents PE156 As System.Windows.Forms.TextBox
    Friend WithEvents PE157 As System.Windows.Forms.TextBox
    Friend WithEvents PE181 As System.Windows.Forms.TextBox
    Friend WithEvents PE182 As System.Windows.Forms.TextBox
    Friend WithEvents PE013 As System.Windows.Forms.TextBox
    Friend WithEvents PE014 As System.Windows.Forms.TextBox
    Friend WithEvents PE015 As System.Windows.Forms.TextBox
    Friend WithEvents PE016 As System.Windows.Forms.TextBox
    Friend WithEvents PE204 As System.Windows.Forms.TextBox
    Friend WithEvents PE229 As System.Windows.Forms.TextBox
    Friend WithEvents PE254 As System.Windows.Forms.TextBox
    Friend WithEvents PE205 As System.Windows.Forms.TextBox
    Friend WithEvents PE230 As System.Windows.Forms.TextBox
    Friend WithEvents PE255 As System.Windows.Forms.TextBox
    Friend WithEvents PE256 As System.Windows.Forms.TextBox
    Friend WithEvents PE257 As System.Windows.Forms.TextBox
    Friend WithEvents PE258 As System.Windows.Forms.TextBox
    Friend WithEvents PE259 As System.Windows.Forms.TextBox
    Friend WithEvents PE017 As System.Windows.Forms.TextBox
    Friend WithEvents PE042 As System.Windows.Forms.TextBox
    Friend WithEvents PE067 As System.Windows.Forms.TextBox

End Class
