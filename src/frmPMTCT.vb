<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPMTCT
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each of these controls reachable from any code in the same assembly, so other
    ''' forms or modules can read a box such as frm.ANC2e_U20.Text directly. Renaming a field here
    ''' breaks those outside references as well as any event handler that names it in a Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents ANC2e_U20 As TextBox
    ''' <summary>
    ''' In names such as ANC2Total2_Total, the Total before the underscore names the row and the
    ''' Total after it names the column. ANC2Total1 and ANC2Total2 are separate rows, each with its
    ''' own U20, G20 and Total boxes.
    ''' </summary>
    Friend WithEvents ANC2Total2_Total As TextBox
    ''' <summary>
    ''' Because the field is declared WithEvents, Visual Basic turns it into a property. Assigning a
    ''' new TextBox to it unhooks every Handles-clause handler from the old box and hooks it to the
    ''' new one, and assigning Nothing leaves those handlers attached to nothing.
    ''' </summary>
    Friend WithEvents ANC2Total2_G20 As TextBox
    Friend WithEvents ANC2Total2_U20 As TextBox
    Friend WithEvents ANC2d_Total As TextBox
    Friend WithEvents ANC2d_G20 As TextBox
    Friend WithEvents ANC2d_U20 As TextBox
    Friend WithEvents ANC2c_Total As TextBox
    Friend WithEvents ANC2c_G20 As TextBox
    Friend WithEvents ANC2c_U20 As TextBox
    ''' <summary>
    ''' The Text of each of these boxes is a String, so any sum across the U20, G20 and Total
    ''' columns needs a conversion first. CInt on an empty box throws InvalidCastException, whereas
    ''' Integer.TryParse returns False and sets its output to 0, so a blank box can be counted as
    ''' zero.
    ''' </summary>
    Friend WithEvents ANC2Total1_Total As TextBox
    Friend WithEvents ANC2Total1_G20 As TextBox
    Friend WithEvents ANC2Total1_U20 As TextBox
    Friend WithEvents ANC2b_Total As TextBox
    Friend WithEvents ANC2b_G20 As TextBox
    Friend WithEvents ANC2b_U20 As TextBox
    Friend WithEvents ANC2a_Total As TextBox
    Friend WithEvents ANC2a_G20 As TextBox
    Friend WithEvents ANC2a_U20 As TextBox
    ''' <summary>
    ''' The U20 box for ANC1 is declared much further down. The order of these declarations does not
    ''' set layout or tab order, so related boxes can sit anywhere in this list.
    ''' </summary>
    Friend WithEvents ANC1_Total As TextBox
    ''' <summary>
    ''' ANC1 has its G20 and Total boxes here and its U20 box after the labels. Code that treats
    ''' ANC1 as one row has to name all three fields, because nothing in this class groups them.
    ''' </summary>
    Friend WithEvents ANC1_G20 As TextBox
    ''' <summary>
    ''' The labels carry numbered names with gaps, so a label's number says nothing about where it
    ''' appears on screen or which box it describes. That follows from where the label is placed,
    ''' not from its name.
    ''' </summary>
    Friend WithEvents Label229 As Label
    Friend WithEvents Label228 As Label
    Friend WithEvents Label227 As Label
    Friend WithEvents Label185 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents Label182 As Label
    Friend WithEvents Label181 As Label
    Friend WithEvents Label180 As Label
    Friend WithEvents Label179 As Label
    Friend WithEvents Label178 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents Label173 As Label
    Friend WithEvents Label172 As Label
    Friend WithEvents Label171 As Label
    Friend WithEvents Label170 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents Label168 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents Label166 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents Label160 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Label152 As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents Label150 As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents Label148 As Label
    Friend WithEvents Label147 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents ANC1_U20 As TextBox
    ''' <summary>
    ''' A TabPage shows its controls only while it is the selected page of its TabControl. Controls
    ''' on a page that is not selected still exist, though, so code can read or set their Text at
    ''' any time.
    ''' </summary>
    Friend WithEvents LD As TabPage
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell and sizes it from the panel's
    ''' row and column styles. Moving a box on screen therefore means changing its cell rather than
    ''' its Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    ''' <summary>
    ''' These LD names follow the same pattern as the ANC fields. The part before the underscore is
    ''' the row, for example LD12c, LD9a or LD8Total, and the part after it is U20, G20 or Total.
    ''' </summary>
    Friend WithEvents LD12c_Total As TextBox
    Friend WithEvents LD12c_G20 As TextBox
    Friend WithEvents LD12c_U20 As TextBox
    Friend WithEvents LD12b_Total As TextBox
    Friend WithEvents LD12b_G20 As TextBox
    Friend WithEvents LD12b_U20 As TextBox
    Friend WithEvents LD12a_Total As TextBox
    Friend WithEvents LD9f_U20 As TextBox
    Friend WithEvents LD9e_Total As TextBox
    Friend WithEvents LD9e_G20 As TextBox
    Friend WithEvents LD9e_U20 As TextBox
    Friend WithEvents LD9d_Total As TextBox
    Friend WithEvents LD9d_G20 As TextBox
    Friend WithEvents LD9d_U20 As TextBox
    Friend WithEvents LD9c_Total As TextBox
    Friend WithEvents LD9c_G20 As TextBox
    Friend WithEvents LD9c_U20 As TextBox
    Friend WithEvents LD9b_Total As TextBox
    Friend WithEvents LD9b_G20 As TextBox
    Friend WithEvents LD9b_U20 As TextBox
    Friend WithEvents LD9a_Total As TextBox
    Friend WithEvents LD9a_G20 As TextBox
    Friend WithEvents LD9a_U20 As TextBox
    Friend WithEvents LD8h_Total As TextBox
    Friend WithEvents LD8h_G20 As TextBox
    Friend WithEvents LD8h_U20 As TextBox
    Friend WithEvents LD8g_Total As TextBox
    Friend WithEvents LD8g_G20 As TextBox
    Friend WithEvents LD8g_U20 As TextBox
    Friend WithEvents LD8f_Total As TextBox
    Friend WithEvents LD8f_G20 As TextBox
    Friend WithEvents LD8f_U20 As TextBox
    Friend WithEvents LD8e_Total As TextBox
    Friend WithEvents LD8e_G20 As TextBox
    Friend WithEvents LD8e_U20 As TextBox
    ''' <summary>
    ''' LD8Total sits between LD8d and LD8e in this list. A loop that builds names from the letters
    ''' a to h, such as "LD8" &amp; c &amp; "_U20", would never reach it and would need a separate
    ''' step.
    ''' </summary>
    Friend WithEvents LD8Total_Total As TextBox
    Friend WithEvents LD8Total_G20 As TextBox
    Friend WithEvents LD8Total_U20 As TextBox
    Friend WithEvents LD8d_Total As TextBox
    Friend WithEvents LD8d_G20 As TextBox
    Friend WithEvents LD8d_U20 As TextBox
    Friend WithEvents LD8c_Total As TextBox
    Friend WithEvents LD8c_G20 As TextBox
    Friend WithEvents LD8c_U20 As TextBox
    Friend WithEvents LD8b_Total As TextBox
    Friend WithEvents LD8b_G20 As TextBox
    Friend WithEvents LD8b_U20 As TextBox
    Friend WithEvents LD8a_Total As TextBox
    Friend WithEvents LD8a_G20 As TextBox
    Friend WithEvents LD8a_U20 As TextBox
    Friend WithEvents LD7d_Total As TextBox
    Friend WithEvents LD7d_G20 As TextBox
    Friend WithEvents LD7d_U20 As TextBox
    Friend WithEvents LD7c_Total As TextBox
    Friend WithEvents LD7c_G20 As TextBox
    Friend WithEvents LD5d_U20 As TextBox
    Friend WithEvents LD5d_G20 As TextBox
    Friend WithEvents LD5d_Total As TextBox
    Friend WithEvents LD6h_U20 As TextBox
    Friend WithEvents LD6h_G20 As TextBox
    Friend WithEvents LD6h_Total As TextBox
    ''' <summary>
    ''' These last rows list U20, G20 and Total in that order, while most rows above list Total
    ''' first. Code that reaches boxes by field name is unaffected by either order.
    ''' </summary>
    Friend WithEvents LD4e_U20 As TextBox
    Friend WithEvents LD4e_G20 As TextBox
    Friend WithEvents LD4e_Total As TextBox
    Friend WithEvents LD4f_U20 As TextBox
    Friend WithEvents LD4f_G20 As TextBox
    Friend WithEvents LD4f_Total As TextBox
    Friend WithEvents LD4g_U20 As TextBox
    Friend WithEvents LD4g_G20 As TextBox
    Friend WithEvents LD4g_Total As TextBox

    ''' <summary>
    ''' A Dim at class level is Private, so these four fields can be reached only from within
    ''' frmPMTCT. They start as Nothing, not as an empty string. In Visual Basic, comparing one with
    ''' = treats Nothing as equal to "", but calling a method on one before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim ComboQuarterValue As String
    ''' <summary>
    ''' ComboMonthValue holds text, not a number, so comparing it with a month compares strings.
    ''' Under binary comparison "10" &lt; "9" is True, and "09" does not equal "9".
    ''' </summary>
    Dim ComboMonthValue As String
    ''' <summary>
    ''' The tab is recorded as a string, so any comparison with it has to match the text stored
    ''' exactly, including case under the default binary comparison.
    ''' </summary>
    Dim PreviousSelectedTab As String
    ''' <summary>
    ''' These are two separate strings. To keep the earlier value on a tab change,
    ''' CurrentSelectedTab has to be copied into PreviousSelectedTab before CurrentSelectedTab is
    ''' overwritten. Reversing the two steps leaves both fields holding the new tab's text.
    ''' </summary>
    Dim CurrentSelectedTab As String
End Class
