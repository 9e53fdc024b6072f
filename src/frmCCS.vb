' Declares the controls for a data-entry form made of TextBox fields, together with Labels, a
' Panel, a PrintDocument and two drawing fields. The TextBox names combine a stage (FirstScreen,
' Rescreen or PostTreat), a result (Neg, Pos, Susp or Thermo) and an age band. Separate boxes
' carry totals for each stage and for the whole form. Because the class is Partial, these fields
' merge at compile time with its other declarations into a single frmCCS type. Every field
' declared with WithEvents allows methods that use a Handles clause on that field to receive its
' events.
Imports Microsoft.SharePoint.Client
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports VB = Microsoft.VisualBasic
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Windows.Forms
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCCS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each band suffix names a five-year range, such as 15to19 or 45to49, and 50Plus is the open
    ''' top band; code that looks up these boxes by name has to match the spelling exactly,
    ''' including the case of the word Plus.
    ''' </summary>
    Friend WithEvents RescreenThermo_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenThermo_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenSusp_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenThermo_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenThermo_30to34 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The names read as totals: Total_CCS_TX and PostTreatNeg_Total are declared here, and
    ''' RescreenTotal, PostTreatTotal and Total_CCS_Screen follow further down, but nothing in this
    ''' file computes them.
    ''' </summary>
    Friend WithEvents Total_CCS_TX As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatNeg_Total As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatNeg_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatPos_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatNeg_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenPos_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatSusp_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatNeg_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatPos_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatSusp_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatNeg_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatPos_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatSusp_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenSusp_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenPos_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenSusp_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenNeg_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenPos_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenSusp_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenSusp_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenNeg_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenPos_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenNeg_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents RescreenNeg_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents RescreenPos_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenSusp_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenPos_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenNeg_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenNeg_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenPos_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenPos_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenSusp_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenNeg_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenSusp_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenNeg_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenPos_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenSusp_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenNeg_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenPos_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenNeg_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenPos_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenNeg_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents FirstScreenPos_45to49 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each stage has its own total box and Total_CCS_Screen comes after them, so these boxes are
    ''' separate from the per-band boxes above.
    ''' </summary>
    Friend WithEvents RescreenTotal As System.Windows.Forms.TextBox
    Friend WithEvents PostTreatTotal As System.Windows.Forms.TextBox
    Friend WithEvents Total_CCS_Screen As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Labels carry only numbered designer names, so their roles have to be found where their
    ''' Text is set.
    ''' </summary>
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pd As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Plain Dim at class level makes this a Private field without WithEvents, so it stays Nothing
    ''' until code assigns a Bitmap to it.
    ''' </summary>
    Dim img As Bitmap
    ''' <summary>
    ''' Rectangle is a structure, so this field starts as the empty rectangle with zero location and
    ''' size until code gives it a value.
    ''' </summary>
    Dim pageRectangle As Rectangle

End Class
