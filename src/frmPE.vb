' Declares the controls and private state of the frmPE Windows Forms form as a designer-attributed
' partial class. Only fields are declared: text boxes, rotated labels, a tooltip, a timer, a print
' button and four private strings. Each control is held WithEvents, so handler methods can attach
' to its events with Handles clauses. The four strings carry values from one event handler to the
' next.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.ReportSource
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these text boxes. Because the field is
    ''' WithEvents, assigning a new control to it moves every Handles-based handler from the old
    ''' control to the new one. Replacing a control only in the Controls collection leaves the field
    ''' and its handlers pointing at the old control.
    ''' </summary>
    Friend WithEvents PE119 As TextBox
    Friend WithEvents PE144 As TextBox
    Friend WithEvents PE264 As TextBox
    Friend WithEvents PE036 As TextBox
    Friend WithEvents PE061 As TextBox
    Friend WithEvents PE086 As TextBox
    Friend WithEvents PE111 As TextBox
    Friend WithEvents PE136 As TextBox
    Friend WithEvents PE161 As TextBox
    Friend WithEvents PE186 As TextBox
    Friend WithEvents PE211 As TextBox
    Friend WithEvents PE236 As TextBox
    Friend WithEvents PE261 As TextBox
    ''' <summary>
    ''' PE001 to PE012 are declared in numeric order, unlike the PE fields above. The order in which
    ''' fields are declared has no effect on the form's layout, tab order or z-order.
    ''' </summary>
    Friend WithEvents PE001 As TextBox
    Friend WithEvents PE002 As TextBox
    Friend WithEvents PE003 As TextBox
    Friend WithEvents PE004 As TextBox
    Friend WithEvents PE005 As TextBox
    Friend WithEvents PE006 As TextBox
    Friend WithEvents PE007 As TextBox
    Friend WithEvents PE008 As TextBox
    Friend WithEvents PE009 As TextBox
    Friend WithEvents PE010 As TextBox
    Friend WithEvents PE011 As TextBox
    Friend WithEvents PE012 As TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handler can update these
    ''' controls directly. A slow Tick handler freezes the form until it returns.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The RotatedLabel_Ixnenex fields are numbered 1 to 71. Numbers 1 to 36 are declared before
    ''' TabControl1 and 37 to 71 after it, and within each run the numbers are not in order.
    ''' </summary>
    Friend WithEvents RotatedLabel_Ixnenex1 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex2 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex3 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex4 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex5 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex6 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex8 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex12 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex11 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex10 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex9 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex13 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex14 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex15 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex16 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex26 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex27 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex18 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex17 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex19 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex20 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex21 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex22 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex23 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex24 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex25 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex7 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex28 As RotatedLabel_Ixnenex
    Friend WithEvents RotatedLabel_Ixnenex29 As RotatedLabel_Ixnenex
    ''' <summary>
    ''' These text boxes share a prefix, an underscore and an M or F suffix. The NonNaturalDeath
    ''' group has both an MTotal and a Total field but no FTotal field, so code that builds control
    ''' names from the pattern must not expect every combination to exist.
    ''' </summary>
    Friend WithEvents UnknownCauseDeath_FLT1 As TextBox
    Friend WithEvents OtherInfectiousDeath_F15to19 As TextBox
    Friend WithEvents OtherDiseasesDeath_F40to44 As TextBox
    Friend WithEvents UnknownCauseDeath_M20to24 As TextBox
    Friend WithEvents UnknownCauseDeath_M15to19 As TextBox
    Friend WithEvents NonNaturalDeath_M50Plus As TextBox
    Friend WithEvents NonNaturalDeath_M45to49 As TextBox
    Friend WithEvents NonNaturalDeath_M40to44 As TextBox
    Friend WithEvents NonNaturalDeath_M35to39 As TextBox
    Friend WithEvents NonNaturalDeath_M30to34 As TextBox
    Friend WithEvents NonNaturalDeath_M25to29 As TextBox
    Friend WithEvents NonNaturalDeath_M20to24 As TextBox
    Friend WithEvents NonNaturalDeath_M15to19 As TextBox
    Friend WithEvents NonNaturalDeath_M10to14 As TextBox
    Friend WithEvents NonNaturalDeath_M5to9 As TextBox
    Friend WithEvents NonNaturalDeath_M1to4 As TextBox
    Friend WithEvents NonNaturalDeath_MLT1 As TextBox
    Friend WithEvents NonNaturalDeath_F50Plus As TextBox
    Friend WithEvents NonNaturalDeath_MTotal As TextBox
    Friend WithEvents NonNaturalDeath_F45to49 As TextBox
    Friend WithEvents NonNaturalDeath_F40to44 As TextBox
    Friend WithEvents NonNaturalDeath_F35to39 As TextBox
    Friend WithEvents NonNaturalDeath_F30to34 As TextBox
    Friend WithEvents NonNaturalDeath_F25to29 As TextBox
    Friend WithEvents NonNaturalDeath_F20to24 As TextBox
    Friend WithEvents NonNaturalDeath_F15to19 As TextBox
    Friend WithEvents NonNaturalDeath_F10to14 As TextBox
    Friend WithEvents NonNaturalDeath_Total As TextBox
    Friend WithEvents NonNaturalDeath_F1to4 As TextBox
    Friend WithEvents NonNaturalDeath_FLT1 As TextBox
    Friend WithEvents NonNaturalDeath_F5to9 As TextBox
    Friend WithEvents OtherInfectiousDeath_F10to14 As TextBox
    ''' <summary>
    ''' cmdPrint is held WithEvents, so its Click handler can be attached with a Handles clause
    ''' instead of AddHandler.
    ''' </summary>
    Friend WithEvents cmdPrint As Button

    ''' <summary>
    ''' These Private strings start as Nothing until some code assigns them. In Visual Basic, the =
    ''' operator treats Nothing as equal to an empty string. Calling a member such as Length or Trim
    ''' on Nothing throws NullReferenceException, so each use must either come after an assignment
    ''' or test for Nothing first.
    ''' </summary>
    Private ComboQuarterValue As String
    Private ComboMonthValue As String
    Private PreviousSelectedTab As String
    Private CurrentSelectedTab As String
End Class
