' Declares part of the frmKP form's control fields: text boxes for KP_PREV KnewTest and Known
' values, plus three labels. The fields hold no logic and stay Nothing until a control is assigned
' to them. Because each one is declared WithEvents, any Handles clause naming a field follows
' whichever control is currently assigned to it.
Imports System.Data.OleDb
Imports System.Net.Http
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Data.Common

Partial Public Class frmKP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each KnewTest field pairs a PWID, MSM or FSW part with a band suffix such as F25to29 or
    ''' M50Plus. The list is not sorted by band: the 15to19 fields for every part come after the
    ''' other bands, so locate a field by its name rather than its place here.
    ''' </summary>
    Friend WithEvents KP_PREV_KnewTest_FSW_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_FSW_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_M50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_M45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_M40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_M35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_M30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_M25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_M20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_F50Plus As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_F35to39 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_F30to34 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_F25to29 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_F20to24 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_PWID_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_MSM_M15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_KnewTest_FSW_F15to19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Four Known fields are declared here, for PWID and FSW bands only. Friend access lets other
    ''' code in the same assembly read them directly.
    ''' </summary>
    Friend WithEvents KP_PREV_Known_PWID_F15to19 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_FSW_F45to49 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_FSW_F40to44 As System.Windows.Forms.TextBox
    Friend WithEvents KP_PREV_Known_PWID_M15to19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These three labels are declared WithEvents like the text boxes, so a Handles clause can
    ''' attach to their events as well.
    ''' </summary>
    Friend WithEvents Label75 As Windows.Forms.Label
    Friend WithEvents Label76 As Windows.Forms.Label
    Friend WithEvents Label77 As Windows.Forms.Label
End Class
