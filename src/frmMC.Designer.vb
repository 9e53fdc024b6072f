<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboRegion = New System.Windows.Forms.ComboBox()
        Me.ComboDistrict = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRegionID = New System.Windows.Forms.TextBox()
        Me.txtDistrictID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboFacility = New System.Windows.Forms.ComboBox()
        Me.txtFacilityID = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboQuater = New System.Windows.Forms.ComboBox()
        Me.ComboYear = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.VMMC_Surgical_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Surgical_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Surgical_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Surgical_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Surgical_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Surgical_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Surgical_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Surgical_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Surgical_Total = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.VMMC_Device_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Device_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Device_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Device_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Device_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Device_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Device_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Device_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Device_Total = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.VMMC_Screen_HTS_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Total = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.VMMC_Screen_HTS_Elig_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Elig_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Elig_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Elig_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Elig_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Elig_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Elig_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Elig_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Screen_HTS_Elig_Total = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.VMMC_HTS_TST_NEG_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_NEG_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_NEG_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_NEG_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_NEG_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_NEG_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_NEG_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_NEG_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_NEG_Total = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.VMMC_HTS_TST_POS_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_POS_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_POS_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_POS_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_POS_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_POS_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_POS_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_POS_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_TST_POS_Total = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.VMMC_HTS_Known_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Known_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Known_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Known_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Known_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Known_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Known_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Known_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Known_Total = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.VMMC_HTS_Refused_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Refused_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Refused_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Refused_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Refused_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Refused_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Refused_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Refused_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_HTS_Refused_Total = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredCTC_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredCTC_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredCTC_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredCTC_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredCTC_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredCTC_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredCTC_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredCTC_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredCTC_Total = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.VMMC_EnrolledCTC_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_EnrolledCTC_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_EnrolledCTC_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_EnrolledCTC_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_EnrolledCTC_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_EnrolledCTC_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_EnrolledCTC_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_EnrolledCTC_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_EnrolledCTC_Total = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.VMMC_Moderate_Infection_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Infection_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Infection_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Infection_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Infection_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Infection_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Infection_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Infection_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Infection_Total = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.VMMC_Moderate_Swelling_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Swelling_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Swelling_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Swelling_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Swelling_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Swelling_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Swelling_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Swelling_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Swelling_Total = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.VMMC_Moderate_Excessive_bleeding_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_bleeding_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_bleeding_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_bleeding_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_bleeding_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_bleeding_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_bleeding_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_bleeding_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_bleeding_Total = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.VMMC_Moderate_Delayed_wound_healing_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Delayed_wound_healing_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Delayed_wound_healing_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Delayed_wound_healing_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Delayed_wound_healing_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Delayed_wound_healing_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Delayed_wound_healing_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Delayed_wound_healing_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Delayed_wound_healing_Total = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.VMMC_Moderate_Insufficient_skin_removal_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Insufficient_skin_removal_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Insufficient_skin_removal_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Insufficient_skin_removal_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Insufficient_skin_removal_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Insufficient_skin_removal_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Insufficient_skin_removal_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Insufficient_skin_removal_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Insufficient_skin_removal_Total = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.VMMC_Moderate_Excessive_skin_removal_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_skin_removal_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_skin_removal_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_skin_removal_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_skin_removal_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_skin_removal_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_skin_removal_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_skin_removal_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Excessive_skin_removal_Total = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.VMMC_Moderate_Pain_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Pain_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Pain_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Pain_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Pain_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Pain_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Pain_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Pain_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Moderate_Pain_Total = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.VMMC_Severe_Infection_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Infection_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Infection_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Infection_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Infection_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Infection_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Infection_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Infection_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Infection_Total = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.VMMC_Severe_Swelling_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Swelling_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Swelling_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Swelling_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Swelling_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Swelling_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Swelling_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Swelling_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Swelling_Total = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.VMMC_Severe_Excessive_bleeding_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_bleeding_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_bleeding_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_bleeding_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_bleeding_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_bleeding_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_bleeding_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_bleeding_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_bleeding_Total = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.VMMC_Severe_Delayed_wound_healing_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Delayed_wound_healing_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Delayed_wound_healing_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Delayed_wound_healing_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Delayed_wound_healing_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Delayed_wound_healing_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Delayed_wound_healing_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Delayed_wound_healing_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Delayed_wound_healing_Total = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.VMMC_Severe_Insufficient_skin_removal_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Insufficient_skin_removal_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Insufficient_skin_removal_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Insufficient_skin_removal_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Insufficient_skin_removal_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Insufficient_skin_removal_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Insufficient_skin_removal_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Insufficient_skin_removal_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Insufficient_skin_removal_Total = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.VMMC_Severe_Excessive_skin_removal_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_skin_removal_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_skin_removal_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_skin_removal_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_skin_removal_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_skin_removal_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_skin_removal_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_skin_removal_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Excessive_skin_removal_Total = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.VMMC_Severe_Pain_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Pain_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Pain_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Pain_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Pain_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Pain_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Pain_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Pain_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Severe_Pain_Total = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.VMMC_Mild_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Mild_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Mild_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Mild_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Mild_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Mild_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Mild_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Mild_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Mild_Total = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.VMMC_Followup1stwithin48HRS_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stwithin48HRS_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stwithin48HRS_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stwithin48HRS_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stwithin48HRS_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stwithin48HRS_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stwithin48HRS_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stwithin48HRS_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stwithin48HRS_Total = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.VMMC_Followup1stMore48HRS_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stMore48HRS_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stMore48HRS_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stMore48HRS_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stMore48HRS_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stMore48HRS_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stMore48HRS_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stMore48HRS_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stMore48HRS_Total = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.VMMC_Followup1stTotal48HRS_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stTotal48HRS_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stTotal48HRS_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stTotal48HRS_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stTotal48HRS_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stTotal48HRS_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stTotal48HRS_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stTotal48HRS_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup1stTotal48HRS_Total = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.VMMC_Followup2ndWithin7days_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndWithin7days_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndWithin7days_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndWithin7days_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndWithin7days_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndWithin7days_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndWithin7days_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndWithin7days_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndWithin7days_Total = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.VMMC_Followup2ndMore7days_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndMore7days_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndMore7days_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndMore7days_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndMore7days_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndMore7days_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndMore7days_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndMore7days_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndMore7days_Total = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.VMMC_Followup2ndTotal7days_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndTotal7days_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndTotal7days_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndTotal7days_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndTotal7days_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndTotal7days_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndTotal7days_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndTotal7days_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_Followup2ndTotal7days_Total = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_Self_Referral_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Self_Referral_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Self_Referral_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Self_Referral_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Self_Referral_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Self_Referral_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Self_Referral_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Self_Referral_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Self_Referral_Total = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_OPD_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_OPD_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_OPD_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_OPD_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_OPD_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_OPD_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_OPD_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_OPD_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_OPD_Total = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_IPD_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_IPD_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_IPD_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_IPD_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_IPD_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_IPD_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_IPD_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_IPD_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_IPD_Total = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_CITC_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CITC_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CITC_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CITC_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CITC_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CITC_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CITC_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CITC_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CITC_Total = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_CHWs_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CHWs_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CHWs_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CHWs_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CHWs_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CHWs_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CHWs_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CHWs_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_CHWs_Total = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_PA_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_PA_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_PA_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_PA_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_PA_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_PA_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_PA_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_PA_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_PA_Total = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_EC_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_EC_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_EC_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_EC_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_EC_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_EC_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_EC_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_EC_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_EC_Total = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_BodaBoda_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_BodaBoda_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_BodaBoda_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_BodaBoda_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_BodaBoda_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_BodaBoda_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_BodaBoda_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_BodaBoda_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_BodaBoda_Total = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_MCProvider_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_MCProvider_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_MCProvider_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_MCProvider_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_MCProvider_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_MCProvider_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_MCProvider_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_MCProvider_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_MCProvider_Total = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredFrom_Total_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Total_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Total_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Total_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Total_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Total_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Total_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Total_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredFrom_Total_Total = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredTo_STI_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_STI_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_STI_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_STI_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_STI_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_STI_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_STI_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_STI_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_STI_Total = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredTo_OtherMedical_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_OtherMedical_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_OtherMedical_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_OtherMedical_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_OtherMedical_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_OtherMedical_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_OtherMedical_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_OtherMedical_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_OtherMedical_Total = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.VMMC_ReferredTo_Psychosocial_15to19 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_Psychosocial_20to24 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_Psychosocial_25to29 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_Psychosocial_30to34 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_Psychosocial_35to39 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_Psychosocial_40to44 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_Psychosocial_45to49 = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_Psychosocial_50Plus = New System.Windows.Forms.TextBox()
        Me.VMMC_ReferredTo_Psychosocial_Total = New System.Windows.Forms.TextBox()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1102, 102)
        Me.Panel3.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(308, 90)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.Location = New System.Drawing.Point(87, 17)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(160, 26)
        Me.ComboRegion.TabIndex = 1
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.Location = New System.Drawing.Point(87, 53)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(160, 26)
        Me.ComboDistrict.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Region"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "District"
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Location = New System.Drawing.Point(248, 26)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(39, 15)
        Me.txtRegionID.TabIndex = 16
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(248, 60)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(39, 15)
        Me.txtDistrictID.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(343, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Facility"
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.Location = New System.Drawing.Point(407, 36)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(231, 26)
        Me.ComboFacility.TabIndex = 3
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(644, 42)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID.TabIndex = 18
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(720, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(196, 96)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.Location = New System.Drawing.Point(84, 22)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(97, 26)
        Me.ComboQuater.TabIndex = 4
        '
        'ComboYear
        '
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboYear.Location = New System.Drawing.Point(84, 59)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(97, 26)
        Me.ComboYear.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Quarter"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Year"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 7, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 8, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 9, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 10, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label21, 11, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_15to19, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_20to24, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_25to29, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_30to34, 6, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_35to39, 7, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_40to44, 8, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_45to49, 9, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_50Plus, 10, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Surgical_Total, 11, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_15to19, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_20to24, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_25to29, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_30to34, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_35to39, 7, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_40to44, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_45to49, 9, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_50Plus, 10, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Device_Total, 11, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_15to19, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_20to24, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_25to29, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_30to34, 6, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_35to39, 7, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_40to44, 8, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_45to49, 9, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_50Plus, 10, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Total, 11, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_15to19, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_20to24, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_25to29, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_30to34, 6, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_35to39, 7, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_40to44, 8, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_45to49, 9, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_50Plus, 10, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Screen_HTS_Elig_Total, 11, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label33, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_15to19, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_20to24, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_25to29, 5, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_30to34, 6, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_35to39, 7, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_40to44, 8, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_45to49, 9, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_50Plus, 10, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_NEG_Total, 11, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label34, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_15to19, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_20to24, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_25to29, 5, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_30to34, 6, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_35to39, 7, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_40to44, 8, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_45to49, 9, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_50Plus, 10, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_TST_POS_Total, 11, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label36, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label37, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_15to19, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_20to24, 4, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_25to29, 5, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_30to34, 6, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_35to39, 7, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_40to44, 8, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_45to49, 9, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_50Plus, 10, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Known_Total, 11, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label38, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label39, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_15to19, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_20to24, 4, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_25to29, 5, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_30to34, 6, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_35to39, 7, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_40to44, 8, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_45to49, 9, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_50Plus, 10, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_HTS_Refused_Total, 11, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label41, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_15to19, 3, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_20to24, 4, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_25to29, 5, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_30to34, 6, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_35to39, 7, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_40to44, 8, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_45to49, 9, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_50Plus, 10, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredCTC_Total, 11, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label42, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 2, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_15to19, 3, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_20to24, 4, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_25to29, 5, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_30to34, 6, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_35to39, 7, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_40to44, 8, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_45to49, 9, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_50Plus, 10, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_EnrolledCTC_Total, 11, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label44, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label45, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label46, 2, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_15to19, 3, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_20to24, 4, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_25to29, 5, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_30to34, 6, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_35to39, 7, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_40to44, 8, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_45to49, 9, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_50Plus, 10, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Infection_Total, 11, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label47, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label48, 2, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_15to19, 3, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_20to24, 4, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_25to29, 5, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_30to34, 6, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_35to39, 7, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_40to44, 8, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_45to49, 9, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_50Plus, 10, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Swelling_Total, 11, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label49, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label50, 2, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_15to19, 3, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_20to24, 4, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_25to29, 5, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_30to34, 6, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_35to39, 7, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_40to44, 8, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_45to49, 9, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_50Plus, 10, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_bleeding_Total, 11, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label51, 1, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label52, 2, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_15to19, 3, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_20to24, 4, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_25to29, 5, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_30to34, 6, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_35to39, 7, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_40to44, 8, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_45to49, 9, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_50Plus, 10, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Delayed_wound_healing_Total, 11, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label53, 1, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label54, 2, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_15to19, 3, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_20to24, 4, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_25to29, 5, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_30to34, 6, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_35to39, 7, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_40to44, 8, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_45to49, 9, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_50Plus, 10, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Insufficient_skin_removal_Total, 11, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label55, 1, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label56, 2, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_15to19, 3, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_20to24, 4, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_25to29, 5, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_30to34, 6, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_35to39, 7, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_40to44, 8, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_45to49, 9, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_50Plus, 10, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Excessive_skin_removal_Total, 11, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label57, 1, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label58, 2, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_15to19, 3, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_20to24, 4, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_25to29, 5, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_30to34, 6, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_35to39, 7, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_40to44, 8, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_45to49, 9, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_50Plus, 10, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Moderate_Pain_Total, 11, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label59, 0, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label60, 1, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label61, 2, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_15to19, 3, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_20to24, 4, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_25to29, 5, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_30to34, 6, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_35to39, 7, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_40to44, 8, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_45to49, 9, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_50Plus, 10, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Infection_Total, 11, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label62, 1, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Label63, 2, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_15to19, 3, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_20to24, 4, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_25to29, 5, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_30to34, 6, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_35to39, 7, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_40to44, 8, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_45to49, 9, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_50Plus, 10, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Swelling_Total, 11, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Label64, 1, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Label65, 2, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_15to19, 3, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_20to24, 4, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_25to29, 5, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_30to34, 6, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_35to39, 7, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_40to44, 8, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_45to49, 9, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_50Plus, 10, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_bleeding_Total, 11, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Label66, 1, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.Label67, 2, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_15to19, 3, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_20to24, 4, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_25to29, 5, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_30to34, 6, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_35to39, 7, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_40to44, 8, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_45to49, 9, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_50Plus, 10, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Delayed_wound_healing_Total, 11, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.Label68, 1, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label69, 2, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_15to19, 3, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_20to24, 4, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_25to29, 5, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_30to34, 6, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_35to39, 7, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_40to44, 8, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_45to49, 9, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_50Plus, 10, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Insufficient_skin_removal_Total, 11, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label70, 1, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label71, 2, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_15to19, 3, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_20to24, 4, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_25to29, 5, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_30to34, 6, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_35to39, 7, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_40to44, 8, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_45to49, 9, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_50Plus, 10, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Excessive_skin_removal_Total, 11, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label72, 1, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Label73, 2, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_15to19, 3, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_20to24, 4, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_25to29, 5, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_30to34, 6, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_35to39, 7, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_40to44, 8, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_45to49, 9, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_50Plus, 10, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Severe_Pain_Total, 11, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Label74, 0, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.Label75, 1, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.Label76, 2, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_15to19, 3, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_20to24, 4, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_25to29, 5, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_30to34, 6, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_35to39, 7, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_40to44, 8, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_45to49, 9, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_50Plus, 10, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Mild_Total, 11, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.Label77, 0, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.Label78, 1, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.Label79, 2, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_15to19, 3, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_20to24, 4, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_25to29, 5, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_30to34, 6, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_35to39, 7, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_40to44, 8, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_45to49, 9, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_50Plus, 10, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stwithin48HRS_Total, 11, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.Label80, 1, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.Label81, 2, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_15to19, 3, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_20to24, 4, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_25to29, 5, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_30to34, 6, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_35to39, 7, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_40to44, 8, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_45to49, 9, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_50Plus, 10, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stMore48HRS_Total, 11, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.Label82, 1, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.Label83, 2, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_15to19, 3, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_20to24, 4, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_25to29, 5, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_30to34, 6, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_35to39, 7, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_40to44, 8, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_45to49, 9, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_50Plus, 10, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup1stTotal48HRS_Total, 11, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.Label84, 1, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.Label85, 2, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_15to19, 3, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_20to24, 4, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_25to29, 5, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_30to34, 6, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_35to39, 7, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_40to44, 8, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_45to49, 9, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_50Plus, 10, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndWithin7days_Total, 11, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.Label86, 1, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.Label87, 2, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_15to19, 3, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_20to24, 4, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_25to29, 5, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_30to34, 6, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_35to39, 7, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_40to44, 8, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_45to49, 9, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_50Plus, 10, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndMore7days_Total, 11, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.Label88, 1, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Label89, 2, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_15to19, 3, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_20to24, 4, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_25to29, 5, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_30to34, 6, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_35to39, 7, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_40to44, 8, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_45to49, 9, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_50Plus, 10, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_Followup2ndTotal7days_Total, 11, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Label90, 0, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.Label91, 1, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.Label92, 2, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_15to19, 3, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_20to24, 4, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_25to29, 5, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_30to34, 6, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_35to39, 7, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_40to44, 8, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_45to49, 9, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_50Plus, 10, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Self_Referral_Total, 11, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.Label93, 1, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.Label94, 2, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_15to19, 3, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_20to24, 4, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_25to29, 5, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_30to34, 6, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_35to39, 7, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_40to44, 8, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_45to49, 9, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_50Plus, 10, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_OPD_Total, 11, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.Label95, 1, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.Label96, 2, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_15to19, 3, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_20to24, 4, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_25to29, 5, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_30to34, 6, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_35to39, 7, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_40to44, 8, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_45to49, 9, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_50Plus, 10, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_IPD_Total, 11, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.Label97, 1, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.Label98, 2, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_15to19, 3, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_20to24, 4, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_25to29, 5, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_30to34, 6, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_35to39, 7, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_40to44, 8, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_45to49, 9, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_50Plus, 10, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CITC_Total, 11, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.Label99, 1, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.Label100, 2, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_15to19, 3, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_20to24, 4, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_25to29, 5, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_30to34, 6, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_35to39, 7, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_40to44, 8, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_45to49, 9, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_50Plus, 10, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_CHWs_Total, 11, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.Label101, 1, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.Label102, 2, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_15to19, 3, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_20to24, 4, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_25to29, 5, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_30to34, 6, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_35to39, 7, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_40to44, 8, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_45to49, 9, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_50Plus, 10, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_PA_Total, 11, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.Label103, 1, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.Label104, 2, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_15to19, 3, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_20to24, 4, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_25to29, 5, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_30to34, 6, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_35to39, 7, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_40to44, 8, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_45to49, 9, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_50Plus, 10, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_EC_Total, 11, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.Label105, 1, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.Label106, 2, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_15to19, 3, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_20to24, 4, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_25to29, 5, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_30to34, 6, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_35to39, 7, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_40to44, 8, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_45to49, 9, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_50Plus, 10, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_BodaBoda_Total, 11, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.Label107, 1, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.Label108, 2, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_15to19, 3, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_20to24, 4, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_25to29, 5, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_30to34, 6, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_35to39, 7, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_40to44, 8, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_45to49, 9, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_50Plus, 10, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_MCProvider_Total, 11, 40)
        Me.TableLayoutPanel3.Controls.Add(Me.Label109, 1, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.Label110, 2, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_15to19, 3, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_20to24, 4, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_25to29, 5, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_30to34, 6, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_35to39, 7, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_40to44, 8, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_45to49, 9, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_50Plus, 10, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredFrom_Total_Total, 11, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.Label111, 0, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.Label112, 1, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.Label113, 2, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_15to19, 3, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_20to24, 4, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_25to29, 5, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_30to34, 6, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_35to39, 7, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_40to44, 8, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_45to49, 9, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_50Plus, 10, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_STI_Total, 11, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.Label114, 1, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.Label115, 2, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_15to19, 3, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_20to24, 4, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_25to29, 5, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_30to34, 6, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_35to39, 7, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_40to44, 8, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_45to49, 9, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_50Plus, 10, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_OtherMedical_Total, 11, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.Label116, 1, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.Label117, 2, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_15to19, 3, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_20to24, 4, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_25to29, 5, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_30to34, 6, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_35to39, 7, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_40to44, 8, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_45to49, 9, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_50Plus, 10, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.VMMC_ReferredTo_Psychosocial_Total, 11, 44)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 260.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.SetRowSpan(Me.Label22, 2)
        Me.TableLayoutPanel3.SetRowSpan(Me.Label27, 8)
        Me.TableLayoutPanel3.SetRowSpan(Me.Label44, 7)
        Me.TableLayoutPanel3.SetRowSpan(Me.Label59, 7)
        Me.TableLayoutPanel3.SetRowSpan(Me.Label74, 1)
        Me.TableLayoutPanel3.SetRowSpan(Me.Label77, 6)
        Me.TableLayoutPanel3.SetRowSpan(Me.Label90, 10)
        Me.TableLayoutPanel3.SetRowSpan(Me.Label111, 3)
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel3.ColumnCount = 12
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 110)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 45
        Me.TableLayoutPanel3.TabIndex = 7
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Section"
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "No"
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Indicator"
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "15-19"
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "20-24"
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "25-29"
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "30-34"
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "35-39"
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "40-44"
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "45-49"
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "50+"
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Total"
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(0)
        Me.Label22.Text = "Circumcised by method"
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "1"
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Surgical method"
        Me.VMMC_Surgical_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_15to19.Name = "VMMC_Surgical_15to19"
        Me.VMMC_Surgical_15to19.TabIndex = 7011
        Me.VMMC_Surgical_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_20to24.Name = "VMMC_Surgical_20to24"
        Me.VMMC_Surgical_20to24.TabIndex = 7012
        Me.VMMC_Surgical_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_25to29.Name = "VMMC_Surgical_25to29"
        Me.VMMC_Surgical_25to29.TabIndex = 7013
        Me.VMMC_Surgical_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_30to34.Name = "VMMC_Surgical_30to34"
        Me.VMMC_Surgical_30to34.TabIndex = 7014
        Me.VMMC_Surgical_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_35to39.Name = "VMMC_Surgical_35to39"
        Me.VMMC_Surgical_35to39.TabIndex = 7015
        Me.VMMC_Surgical_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_40to44.Name = "VMMC_Surgical_40to44"
        Me.VMMC_Surgical_40to44.TabIndex = 7016
        Me.VMMC_Surgical_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_45to49.Name = "VMMC_Surgical_45to49"
        Me.VMMC_Surgical_45to49.TabIndex = 7017
        Me.VMMC_Surgical_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_50Plus.Name = "VMMC_Surgical_50Plus"
        Me.VMMC_Surgical_50Plus.TabIndex = 7018
        Me.VMMC_Surgical_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Surgical_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Surgical_Total.Name = "VMMC_Surgical_Total"
        Me.VMMC_Surgical_Total.ReadOnly = True
        Me.VMMC_Surgical_Total.TabIndex = 7019
        Me.VMMC_Surgical_Total.TabStop = False
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "2"
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Device method"
        Me.VMMC_Device_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_15to19.Name = "VMMC_Device_15to19"
        Me.VMMC_Device_15to19.TabIndex = 7021
        Me.VMMC_Device_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_20to24.Name = "VMMC_Device_20to24"
        Me.VMMC_Device_20to24.TabIndex = 7022
        Me.VMMC_Device_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_25to29.Name = "VMMC_Device_25to29"
        Me.VMMC_Device_25to29.TabIndex = 7023
        Me.VMMC_Device_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_30to34.Name = "VMMC_Device_30to34"
        Me.VMMC_Device_30to34.TabIndex = 7024
        Me.VMMC_Device_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_35to39.Name = "VMMC_Device_35to39"
        Me.VMMC_Device_35to39.TabIndex = 7025
        Me.VMMC_Device_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_40to44.Name = "VMMC_Device_40to44"
        Me.VMMC_Device_40to44.TabIndex = 7026
        Me.VMMC_Device_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_45to49.Name = "VMMC_Device_45to49"
        Me.VMMC_Device_45to49.TabIndex = 7027
        Me.VMMC_Device_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_50Plus.Name = "VMMC_Device_50Plus"
        Me.VMMC_Device_50Plus.TabIndex = 7028
        Me.VMMC_Device_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Device_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Device_Total.Name = "VMMC_Device_Total"
        Me.VMMC_Device_Total.ReadOnly = True
        Me.VMMC_Device_Total.TabIndex = 7029
        Me.VMMC_Device_Total.TabStop = False
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(0)
        Me.Label27.Text = "HIV testing and linkage"
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "3"
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Screened for HIV testing"
        Me.VMMC_Screen_HTS_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_15to19.Name = "VMMC_Screen_HTS_15to19"
        Me.VMMC_Screen_HTS_15to19.TabIndex = 7031
        Me.VMMC_Screen_HTS_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_20to24.Name = "VMMC_Screen_HTS_20to24"
        Me.VMMC_Screen_HTS_20to24.TabIndex = 7032
        Me.VMMC_Screen_HTS_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_25to29.Name = "VMMC_Screen_HTS_25to29"
        Me.VMMC_Screen_HTS_25to29.TabIndex = 7033
        Me.VMMC_Screen_HTS_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_30to34.Name = "VMMC_Screen_HTS_30to34"
        Me.VMMC_Screen_HTS_30to34.TabIndex = 7034
        Me.VMMC_Screen_HTS_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_35to39.Name = "VMMC_Screen_HTS_35to39"
        Me.VMMC_Screen_HTS_35to39.TabIndex = 7035
        Me.VMMC_Screen_HTS_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_40to44.Name = "VMMC_Screen_HTS_40to44"
        Me.VMMC_Screen_HTS_40to44.TabIndex = 7036
        Me.VMMC_Screen_HTS_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_45to49.Name = "VMMC_Screen_HTS_45to49"
        Me.VMMC_Screen_HTS_45to49.TabIndex = 7037
        Me.VMMC_Screen_HTS_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_50Plus.Name = "VMMC_Screen_HTS_50Plus"
        Me.VMMC_Screen_HTS_50Plus.TabIndex = 7038
        Me.VMMC_Screen_HTS_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Screen_HTS_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Total.Name = "VMMC_Screen_HTS_Total"
        Me.VMMC_Screen_HTS_Total.ReadOnly = True
        Me.VMMC_Screen_HTS_Total.TabIndex = 7039
        Me.VMMC_Screen_HTS_Total.TabStop = False
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "4"
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Eligible for HIV testing"
        Me.VMMC_Screen_HTS_Elig_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_15to19.Name = "VMMC_Screen_HTS_Elig_15to19"
        Me.VMMC_Screen_HTS_Elig_15to19.TabIndex = 7041
        Me.VMMC_Screen_HTS_Elig_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_20to24.Name = "VMMC_Screen_HTS_Elig_20to24"
        Me.VMMC_Screen_HTS_Elig_20to24.TabIndex = 7042
        Me.VMMC_Screen_HTS_Elig_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_25to29.Name = "VMMC_Screen_HTS_Elig_25to29"
        Me.VMMC_Screen_HTS_Elig_25to29.TabIndex = 7043
        Me.VMMC_Screen_HTS_Elig_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_30to34.Name = "VMMC_Screen_HTS_Elig_30to34"
        Me.VMMC_Screen_HTS_Elig_30to34.TabIndex = 7044
        Me.VMMC_Screen_HTS_Elig_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_35to39.Name = "VMMC_Screen_HTS_Elig_35to39"
        Me.VMMC_Screen_HTS_Elig_35to39.TabIndex = 7045
        Me.VMMC_Screen_HTS_Elig_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_40to44.Name = "VMMC_Screen_HTS_Elig_40to44"
        Me.VMMC_Screen_HTS_Elig_40to44.TabIndex = 7046
        Me.VMMC_Screen_HTS_Elig_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_45to49.Name = "VMMC_Screen_HTS_Elig_45to49"
        Me.VMMC_Screen_HTS_Elig_45to49.TabIndex = 7047
        Me.VMMC_Screen_HTS_Elig_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_50Plus.Name = "VMMC_Screen_HTS_Elig_50Plus"
        Me.VMMC_Screen_HTS_Elig_50Plus.TabIndex = 7048
        Me.VMMC_Screen_HTS_Elig_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Screen_HTS_Elig_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Screen_HTS_Elig_Total.Name = "VMMC_Screen_HTS_Elig_Total"
        Me.VMMC_Screen_HTS_Elig_Total.ReadOnly = True
        Me.VMMC_Screen_HTS_Elig_Total.TabIndex = 7049
        Me.VMMC_Screen_HTS_Elig_Total.TabStop = False
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "5"
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Tested HIV negative"
        Me.VMMC_HTS_TST_NEG_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_15to19.Name = "VMMC_HTS_TST_NEG_15to19"
        Me.VMMC_HTS_TST_NEG_15to19.TabIndex = 7051
        Me.VMMC_HTS_TST_NEG_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_20to24.Name = "VMMC_HTS_TST_NEG_20to24"
        Me.VMMC_HTS_TST_NEG_20to24.TabIndex = 7052
        Me.VMMC_HTS_TST_NEG_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_25to29.Name = "VMMC_HTS_TST_NEG_25to29"
        Me.VMMC_HTS_TST_NEG_25to29.TabIndex = 7053
        Me.VMMC_HTS_TST_NEG_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_30to34.Name = "VMMC_HTS_TST_NEG_30to34"
        Me.VMMC_HTS_TST_NEG_30to34.TabIndex = 7054
        Me.VMMC_HTS_TST_NEG_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_35to39.Name = "VMMC_HTS_TST_NEG_35to39"
        Me.VMMC_HTS_TST_NEG_35to39.TabIndex = 7055
        Me.VMMC_HTS_TST_NEG_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_40to44.Name = "VMMC_HTS_TST_NEG_40to44"
        Me.VMMC_HTS_TST_NEG_40to44.TabIndex = 7056
        Me.VMMC_HTS_TST_NEG_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_45to49.Name = "VMMC_HTS_TST_NEG_45to49"
        Me.VMMC_HTS_TST_NEG_45to49.TabIndex = 7057
        Me.VMMC_HTS_TST_NEG_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_50Plus.Name = "VMMC_HTS_TST_NEG_50Plus"
        Me.VMMC_HTS_TST_NEG_50Plus.TabIndex = 7058
        Me.VMMC_HTS_TST_NEG_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_HTS_TST_NEG_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_NEG_Total.Name = "VMMC_HTS_TST_NEG_Total"
        Me.VMMC_HTS_TST_NEG_Total.ReadOnly = True
        Me.VMMC_HTS_TST_NEG_Total.TabIndex = 7059
        Me.VMMC_HTS_TST_NEG_Total.TabStop = False
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "6"
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Tested HIV positive"
        Me.VMMC_HTS_TST_POS_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_15to19.Name = "VMMC_HTS_TST_POS_15to19"
        Me.VMMC_HTS_TST_POS_15to19.TabIndex = 7061
        Me.VMMC_HTS_TST_POS_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_20to24.Name = "VMMC_HTS_TST_POS_20to24"
        Me.VMMC_HTS_TST_POS_20to24.TabIndex = 7062
        Me.VMMC_HTS_TST_POS_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_25to29.Name = "VMMC_HTS_TST_POS_25to29"
        Me.VMMC_HTS_TST_POS_25to29.TabIndex = 7063
        Me.VMMC_HTS_TST_POS_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_30to34.Name = "VMMC_HTS_TST_POS_30to34"
        Me.VMMC_HTS_TST_POS_30to34.TabIndex = 7064
        Me.VMMC_HTS_TST_POS_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_35to39.Name = "VMMC_HTS_TST_POS_35to39"
        Me.VMMC_HTS_TST_POS_35to39.TabIndex = 7065
        Me.VMMC_HTS_TST_POS_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_40to44.Name = "VMMC_HTS_TST_POS_40to44"
        Me.VMMC_HTS_TST_POS_40to44.TabIndex = 7066
        Me.VMMC_HTS_TST_POS_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_45to49.Name = "VMMC_HTS_TST_POS_45to49"
        Me.VMMC_HTS_TST_POS_45to49.TabIndex = 7067
        Me.VMMC_HTS_TST_POS_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_50Plus.Name = "VMMC_HTS_TST_POS_50Plus"
        Me.VMMC_HTS_TST_POS_50Plus.TabIndex = 7068
        Me.VMMC_HTS_TST_POS_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_HTS_TST_POS_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_TST_POS_Total.Name = "VMMC_HTS_TST_POS_Total"
        Me.VMMC_HTS_TST_POS_Total.ReadOnly = True
        Me.VMMC_HTS_TST_POS_Total.TabIndex = 7069
        Me.VMMC_HTS_TST_POS_Total.TabStop = False
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "7"
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Known HIV positive"
        Me.VMMC_HTS_Known_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_15to19.Name = "VMMC_HTS_Known_15to19"
        Me.VMMC_HTS_Known_15to19.TabIndex = 7071
        Me.VMMC_HTS_Known_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_20to24.Name = "VMMC_HTS_Known_20to24"
        Me.VMMC_HTS_Known_20to24.TabIndex = 7072
        Me.VMMC_HTS_Known_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_25to29.Name = "VMMC_HTS_Known_25to29"
        Me.VMMC_HTS_Known_25to29.TabIndex = 7073
        Me.VMMC_HTS_Known_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_30to34.Name = "VMMC_HTS_Known_30to34"
        Me.VMMC_HTS_Known_30to34.TabIndex = 7074
        Me.VMMC_HTS_Known_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_35to39.Name = "VMMC_HTS_Known_35to39"
        Me.VMMC_HTS_Known_35to39.TabIndex = 7075
        Me.VMMC_HTS_Known_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_40to44.Name = "VMMC_HTS_Known_40to44"
        Me.VMMC_HTS_Known_40to44.TabIndex = 7076
        Me.VMMC_HTS_Known_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_45to49.Name = "VMMC_HTS_Known_45to49"
        Me.VMMC_HTS_Known_45to49.TabIndex = 7077
        Me.VMMC_HTS_Known_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_50Plus.Name = "VMMC_HTS_Known_50Plus"
        Me.VMMC_HTS_Known_50Plus.TabIndex = 7078
        Me.VMMC_HTS_Known_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_HTS_Known_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Known_Total.Name = "VMMC_HTS_Known_Total"
        Me.VMMC_HTS_Known_Total.ReadOnly = True
        Me.VMMC_HTS_Known_Total.TabIndex = 7079
        Me.VMMC_HTS_Known_Total.TabStop = False
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "8"
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Refused HIV testing"
        Me.VMMC_HTS_Refused_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_15to19.Name = "VMMC_HTS_Refused_15to19"
        Me.VMMC_HTS_Refused_15to19.TabIndex = 7081
        Me.VMMC_HTS_Refused_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_20to24.Name = "VMMC_HTS_Refused_20to24"
        Me.VMMC_HTS_Refused_20to24.TabIndex = 7082
        Me.VMMC_HTS_Refused_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_25to29.Name = "VMMC_HTS_Refused_25to29"
        Me.VMMC_HTS_Refused_25to29.TabIndex = 7083
        Me.VMMC_HTS_Refused_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_30to34.Name = "VMMC_HTS_Refused_30to34"
        Me.VMMC_HTS_Refused_30to34.TabIndex = 7084
        Me.VMMC_HTS_Refused_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_35to39.Name = "VMMC_HTS_Refused_35to39"
        Me.VMMC_HTS_Refused_35to39.TabIndex = 7085
        Me.VMMC_HTS_Refused_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_40to44.Name = "VMMC_HTS_Refused_40to44"
        Me.VMMC_HTS_Refused_40to44.TabIndex = 7086
        Me.VMMC_HTS_Refused_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_45to49.Name = "VMMC_HTS_Refused_45to49"
        Me.VMMC_HTS_Refused_45to49.TabIndex = 7087
        Me.VMMC_HTS_Refused_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_50Plus.Name = "VMMC_HTS_Refused_50Plus"
        Me.VMMC_HTS_Refused_50Plus.TabIndex = 7088
        Me.VMMC_HTS_Refused_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_HTS_Refused_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_HTS_Refused_Total.Name = "VMMC_HTS_Refused_Total"
        Me.VMMC_HTS_Refused_Total.ReadOnly = True
        Me.VMMC_HTS_Refused_Total.TabIndex = 7089
        Me.VMMC_HTS_Refused_Total.TabStop = False
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "9"
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Referred to CTC"
        Me.VMMC_ReferredCTC_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_15to19.Name = "VMMC_ReferredCTC_15to19"
        Me.VMMC_ReferredCTC_15to19.TabIndex = 7091
        Me.VMMC_ReferredCTC_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_20to24.Name = "VMMC_ReferredCTC_20to24"
        Me.VMMC_ReferredCTC_20to24.TabIndex = 7092
        Me.VMMC_ReferredCTC_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_25to29.Name = "VMMC_ReferredCTC_25to29"
        Me.VMMC_ReferredCTC_25to29.TabIndex = 7093
        Me.VMMC_ReferredCTC_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_30to34.Name = "VMMC_ReferredCTC_30to34"
        Me.VMMC_ReferredCTC_30to34.TabIndex = 7094
        Me.VMMC_ReferredCTC_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_35to39.Name = "VMMC_ReferredCTC_35to39"
        Me.VMMC_ReferredCTC_35to39.TabIndex = 7095
        Me.VMMC_ReferredCTC_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_40to44.Name = "VMMC_ReferredCTC_40to44"
        Me.VMMC_ReferredCTC_40to44.TabIndex = 7096
        Me.VMMC_ReferredCTC_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_45to49.Name = "VMMC_ReferredCTC_45to49"
        Me.VMMC_ReferredCTC_45to49.TabIndex = 7097
        Me.VMMC_ReferredCTC_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_50Plus.Name = "VMMC_ReferredCTC_50Plus"
        Me.VMMC_ReferredCTC_50Plus.TabIndex = 7098
        Me.VMMC_ReferredCTC_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredCTC_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredCTC_Total.Name = "VMMC_ReferredCTC_Total"
        Me.VMMC_ReferredCTC_Total.ReadOnly = True
        Me.VMMC_ReferredCTC_Total.TabIndex = 7099
        Me.VMMC_ReferredCTC_Total.TabStop = False
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "10"
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Enrolled in CTC"
        Me.VMMC_EnrolledCTC_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_15to19.Name = "VMMC_EnrolledCTC_15to19"
        Me.VMMC_EnrolledCTC_15to19.TabIndex = 7101
        Me.VMMC_EnrolledCTC_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_20to24.Name = "VMMC_EnrolledCTC_20to24"
        Me.VMMC_EnrolledCTC_20to24.TabIndex = 7102
        Me.VMMC_EnrolledCTC_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_25to29.Name = "VMMC_EnrolledCTC_25to29"
        Me.VMMC_EnrolledCTC_25to29.TabIndex = 7103
        Me.VMMC_EnrolledCTC_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_30to34.Name = "VMMC_EnrolledCTC_30to34"
        Me.VMMC_EnrolledCTC_30to34.TabIndex = 7104
        Me.VMMC_EnrolledCTC_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_35to39.Name = "VMMC_EnrolledCTC_35to39"
        Me.VMMC_EnrolledCTC_35to39.TabIndex = 7105
        Me.VMMC_EnrolledCTC_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_40to44.Name = "VMMC_EnrolledCTC_40to44"
        Me.VMMC_EnrolledCTC_40to44.TabIndex = 7106
        Me.VMMC_EnrolledCTC_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_45to49.Name = "VMMC_EnrolledCTC_45to49"
        Me.VMMC_EnrolledCTC_45to49.TabIndex = 7107
        Me.VMMC_EnrolledCTC_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_50Plus.Name = "VMMC_EnrolledCTC_50Plus"
        Me.VMMC_EnrolledCTC_50Plus.TabIndex = 7108
        Me.VMMC_EnrolledCTC_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_EnrolledCTC_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_EnrolledCTC_Total.Name = "VMMC_EnrolledCTC_Total"
        Me.VMMC_EnrolledCTC_Total.ReadOnly = True
        Me.VMMC_EnrolledCTC_Total.TabIndex = 7109
        Me.VMMC_EnrolledCTC_Total.TabStop = False
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Name = "Label44"
        Me.Label44.Padding = New System.Windows.Forms.Padding(0)
        Me.Label44.Text = "Adverse events: moderate"
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "11"
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Infection"
        Me.VMMC_Moderate_Infection_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_15to19.Name = "VMMC_Moderate_Infection_15to19"
        Me.VMMC_Moderate_Infection_15to19.TabIndex = 7111
        Me.VMMC_Moderate_Infection_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_20to24.Name = "VMMC_Moderate_Infection_20to24"
        Me.VMMC_Moderate_Infection_20to24.TabIndex = 7112
        Me.VMMC_Moderate_Infection_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_25to29.Name = "VMMC_Moderate_Infection_25to29"
        Me.VMMC_Moderate_Infection_25to29.TabIndex = 7113
        Me.VMMC_Moderate_Infection_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_30to34.Name = "VMMC_Moderate_Infection_30to34"
        Me.VMMC_Moderate_Infection_30to34.TabIndex = 7114
        Me.VMMC_Moderate_Infection_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_35to39.Name = "VMMC_Moderate_Infection_35to39"
        Me.VMMC_Moderate_Infection_35to39.TabIndex = 7115
        Me.VMMC_Moderate_Infection_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_40to44.Name = "VMMC_Moderate_Infection_40to44"
        Me.VMMC_Moderate_Infection_40to44.TabIndex = 7116
        Me.VMMC_Moderate_Infection_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_45to49.Name = "VMMC_Moderate_Infection_45to49"
        Me.VMMC_Moderate_Infection_45to49.TabIndex = 7117
        Me.VMMC_Moderate_Infection_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_50Plus.Name = "VMMC_Moderate_Infection_50Plus"
        Me.VMMC_Moderate_Infection_50Plus.TabIndex = 7118
        Me.VMMC_Moderate_Infection_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Moderate_Infection_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Infection_Total.Name = "VMMC_Moderate_Infection_Total"
        Me.VMMC_Moderate_Infection_Total.ReadOnly = True
        Me.VMMC_Moderate_Infection_Total.TabIndex = 7119
        Me.VMMC_Moderate_Infection_Total.TabStop = False
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "12"
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Swelling"
        Me.VMMC_Moderate_Swelling_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_15to19.Name = "VMMC_Moderate_Swelling_15to19"
        Me.VMMC_Moderate_Swelling_15to19.TabIndex = 7121
        Me.VMMC_Moderate_Swelling_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_20to24.Name = "VMMC_Moderate_Swelling_20to24"
        Me.VMMC_Moderate_Swelling_20to24.TabIndex = 7122
        Me.VMMC_Moderate_Swelling_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_25to29.Name = "VMMC_Moderate_Swelling_25to29"
        Me.VMMC_Moderate_Swelling_25to29.TabIndex = 7123
        Me.VMMC_Moderate_Swelling_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_30to34.Name = "VMMC_Moderate_Swelling_30to34"
        Me.VMMC_Moderate_Swelling_30to34.TabIndex = 7124
        Me.VMMC_Moderate_Swelling_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_35to39.Name = "VMMC_Moderate_Swelling_35to39"
        Me.VMMC_Moderate_Swelling_35to39.TabIndex = 7125
        Me.VMMC_Moderate_Swelling_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_40to44.Name = "VMMC_Moderate_Swelling_40to44"
        Me.VMMC_Moderate_Swelling_40to44.TabIndex = 7126
        Me.VMMC_Moderate_Swelling_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_45to49.Name = "VMMC_Moderate_Swelling_45to49"
        Me.VMMC_Moderate_Swelling_45to49.TabIndex = 7127
        Me.VMMC_Moderate_Swelling_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_50Plus.Name = "VMMC_Moderate_Swelling_50Plus"
        Me.VMMC_Moderate_Swelling_50Plus.TabIndex = 7128
        Me.VMMC_Moderate_Swelling_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Moderate_Swelling_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Swelling_Total.Name = "VMMC_Moderate_Swelling_Total"
        Me.VMMC_Moderate_Swelling_Total.ReadOnly = True
        Me.VMMC_Moderate_Swelling_Total.TabIndex = 7129
        Me.VMMC_Moderate_Swelling_Total.TabStop = False
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "13"
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Excessive bleeding"
        Me.VMMC_Moderate_Excessive_bleeding_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_15to19.Name = "VMMC_Moderate_Excessive_bleeding_15to19"
        Me.VMMC_Moderate_Excessive_bleeding_15to19.TabIndex = 7131
        Me.VMMC_Moderate_Excessive_bleeding_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_20to24.Name = "VMMC_Moderate_Excessive_bleeding_20to24"
        Me.VMMC_Moderate_Excessive_bleeding_20to24.TabIndex = 7132
        Me.VMMC_Moderate_Excessive_bleeding_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_25to29.Name = "VMMC_Moderate_Excessive_bleeding_25to29"
        Me.VMMC_Moderate_Excessive_bleeding_25to29.TabIndex = 7133
        Me.VMMC_Moderate_Excessive_bleeding_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_30to34.Name = "VMMC_Moderate_Excessive_bleeding_30to34"
        Me.VMMC_Moderate_Excessive_bleeding_30to34.TabIndex = 7134
        Me.VMMC_Moderate_Excessive_bleeding_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_35to39.Name = "VMMC_Moderate_Excessive_bleeding_35to39"
        Me.VMMC_Moderate_Excessive_bleeding_35to39.TabIndex = 7135
        Me.VMMC_Moderate_Excessive_bleeding_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_40to44.Name = "VMMC_Moderate_Excessive_bleeding_40to44"
        Me.VMMC_Moderate_Excessive_bleeding_40to44.TabIndex = 7136
        Me.VMMC_Moderate_Excessive_bleeding_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_45to49.Name = "VMMC_Moderate_Excessive_bleeding_45to49"
        Me.VMMC_Moderate_Excessive_bleeding_45to49.TabIndex = 7137
        Me.VMMC_Moderate_Excessive_bleeding_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_50Plus.Name = "VMMC_Moderate_Excessive_bleeding_50Plus"
        Me.VMMC_Moderate_Excessive_bleeding_50Plus.TabIndex = 7138
        Me.VMMC_Moderate_Excessive_bleeding_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Moderate_Excessive_bleeding_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_bleeding_Total.Name = "VMMC_Moderate_Excessive_bleeding_Total"
        Me.VMMC_Moderate_Excessive_bleeding_Total.ReadOnly = True
        Me.VMMC_Moderate_Excessive_bleeding_Total.TabIndex = 7139
        Me.VMMC_Moderate_Excessive_bleeding_Total.TabStop = False
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "14"
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "Delayed wound healing"
        Me.VMMC_Moderate_Delayed_wound_healing_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_15to19.Name = "VMMC_Moderate_Delayed_wound_healing_15to19"
        Me.VMMC_Moderate_Delayed_wound_healing_15to19.TabIndex = 7141
        Me.VMMC_Moderate_Delayed_wound_healing_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_20to24.Name = "VMMC_Moderate_Delayed_wound_healing_20to24"
        Me.VMMC_Moderate_Delayed_wound_healing_20to24.TabIndex = 7142
        Me.VMMC_Moderate_Delayed_wound_healing_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_25to29.Name = "VMMC_Moderate_Delayed_wound_healing_25to29"
        Me.VMMC_Moderate_Delayed_wound_healing_25to29.TabIndex = 7143
        Me.VMMC_Moderate_Delayed_wound_healing_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_30to34.Name = "VMMC_Moderate_Delayed_wound_healing_30to34"
        Me.VMMC_Moderate_Delayed_wound_healing_30to34.TabIndex = 7144
        Me.VMMC_Moderate_Delayed_wound_healing_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_35to39.Name = "VMMC_Moderate_Delayed_wound_healing_35to39"
        Me.VMMC_Moderate_Delayed_wound_healing_35to39.TabIndex = 7145
        Me.VMMC_Moderate_Delayed_wound_healing_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_40to44.Name = "VMMC_Moderate_Delayed_wound_healing_40to44"
        Me.VMMC_Moderate_Delayed_wound_healing_40to44.TabIndex = 7146
        Me.VMMC_Moderate_Delayed_wound_healing_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_45to49.Name = "VMMC_Moderate_Delayed_wound_healing_45to49"
        Me.VMMC_Moderate_Delayed_wound_healing_45to49.TabIndex = 7147
        Me.VMMC_Moderate_Delayed_wound_healing_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_50Plus.Name = "VMMC_Moderate_Delayed_wound_healing_50Plus"
        Me.VMMC_Moderate_Delayed_wound_healing_50Plus.TabIndex = 7148
        Me.VMMC_Moderate_Delayed_wound_healing_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Moderate_Delayed_wound_healing_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Delayed_wound_healing_Total.Name = "VMMC_Moderate_Delayed_wound_healing_Total"
        Me.VMMC_Moderate_Delayed_wound_healing_Total.ReadOnly = True
        Me.VMMC_Moderate_Delayed_wound_healing_Total.TabIndex = 7149
        Me.VMMC_Moderate_Delayed_wound_healing_Total.TabStop = False
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "15"
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Insufficient skin removal"
        Me.VMMC_Moderate_Insufficient_skin_removal_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_15to19.Name = "VMMC_Moderate_Insufficient_skin_removal_15to19"
        Me.VMMC_Moderate_Insufficient_skin_removal_15to19.TabIndex = 7151
        Me.VMMC_Moderate_Insufficient_skin_removal_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_20to24.Name = "VMMC_Moderate_Insufficient_skin_removal_20to24"
        Me.VMMC_Moderate_Insufficient_skin_removal_20to24.TabIndex = 7152
        Me.VMMC_Moderate_Insufficient_skin_removal_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_25to29.Name = "VMMC_Moderate_Insufficient_skin_removal_25to29"
        Me.VMMC_Moderate_Insufficient_skin_removal_25to29.TabIndex = 7153
        Me.VMMC_Moderate_Insufficient_skin_removal_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_30to34.Name = "VMMC_Moderate_Insufficient_skin_removal_30to34"
        Me.VMMC_Moderate_Insufficient_skin_removal_30to34.TabIndex = 7154
        Me.VMMC_Moderate_Insufficient_skin_removal_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_35to39.Name = "VMMC_Moderate_Insufficient_skin_removal_35to39"
        Me.VMMC_Moderate_Insufficient_skin_removal_35to39.TabIndex = 7155
        Me.VMMC_Moderate_Insufficient_skin_removal_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_40to44.Name = "VMMC_Moderate_Insufficient_skin_removal_40to44"
        Me.VMMC_Moderate_Insufficient_skin_removal_40to44.TabIndex = 7156
        Me.VMMC_Moderate_Insufficient_skin_removal_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_45to49.Name = "VMMC_Moderate_Insufficient_skin_removal_45to49"
        Me.VMMC_Moderate_Insufficient_skin_removal_45to49.TabIndex = 7157
        Me.VMMC_Moderate_Insufficient_skin_removal_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_50Plus.Name = "VMMC_Moderate_Insufficient_skin_removal_50Plus"
        Me.VMMC_Moderate_Insufficient_skin_removal_50Plus.TabIndex = 7158
        Me.VMMC_Moderate_Insufficient_skin_removal_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Moderate_Insufficient_skin_removal_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Insufficient_skin_removal_Total.Name = "VMMC_Moderate_Insufficient_skin_removal_Total"
        Me.VMMC_Moderate_Insufficient_skin_removal_Total.ReadOnly = True
        Me.VMMC_Moderate_Insufficient_skin_removal_Total.TabIndex = 7159
        Me.VMMC_Moderate_Insufficient_skin_removal_Total.TabStop = False
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "16"
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Excessive skin removal"
        Me.VMMC_Moderate_Excessive_skin_removal_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_15to19.Name = "VMMC_Moderate_Excessive_skin_removal_15to19"
        Me.VMMC_Moderate_Excessive_skin_removal_15to19.TabIndex = 7161
        Me.VMMC_Moderate_Excessive_skin_removal_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_20to24.Name = "VMMC_Moderate_Excessive_skin_removal_20to24"
        Me.VMMC_Moderate_Excessive_skin_removal_20to24.TabIndex = 7162
        Me.VMMC_Moderate_Excessive_skin_removal_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_25to29.Name = "VMMC_Moderate_Excessive_skin_removal_25to29"
        Me.VMMC_Moderate_Excessive_skin_removal_25to29.TabIndex = 7163
        Me.VMMC_Moderate_Excessive_skin_removal_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_30to34.Name = "VMMC_Moderate_Excessive_skin_removal_30to34"
        Me.VMMC_Moderate_Excessive_skin_removal_30to34.TabIndex = 7164
        Me.VMMC_Moderate_Excessive_skin_removal_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_35to39.Name = "VMMC_Moderate_Excessive_skin_removal_35to39"
        Me.VMMC_Moderate_Excessive_skin_removal_35to39.TabIndex = 7165
        Me.VMMC_Moderate_Excessive_skin_removal_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_40to44.Name = "VMMC_Moderate_Excessive_skin_removal_40to44"
        Me.VMMC_Moderate_Excessive_skin_removal_40to44.TabIndex = 7166
        Me.VMMC_Moderate_Excessive_skin_removal_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_45to49.Name = "VMMC_Moderate_Excessive_skin_removal_45to49"
        Me.VMMC_Moderate_Excessive_skin_removal_45to49.TabIndex = 7167
        Me.VMMC_Moderate_Excessive_skin_removal_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_50Plus.Name = "VMMC_Moderate_Excessive_skin_removal_50Plus"
        Me.VMMC_Moderate_Excessive_skin_removal_50Plus.TabIndex = 7168
        Me.VMMC_Moderate_Excessive_skin_removal_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Moderate_Excessive_skin_removal_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Excessive_skin_removal_Total.Name = "VMMC_Moderate_Excessive_skin_removal_Total"
        Me.VMMC_Moderate_Excessive_skin_removal_Total.ReadOnly = True
        Me.VMMC_Moderate_Excessive_skin_removal_Total.TabIndex = 7169
        Me.VMMC_Moderate_Excessive_skin_removal_Total.TabStop = False
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "17"
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Pain"
        Me.VMMC_Moderate_Pain_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_15to19.Name = "VMMC_Moderate_Pain_15to19"
        Me.VMMC_Moderate_Pain_15to19.TabIndex = 7171
        Me.VMMC_Moderate_Pain_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_20to24.Name = "VMMC_Moderate_Pain_20to24"
        Me.VMMC_Moderate_Pain_20to24.TabIndex = 7172
        Me.VMMC_Moderate_Pain_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_25to29.Name = "VMMC_Moderate_Pain_25to29"
        Me.VMMC_Moderate_Pain_25to29.TabIndex = 7173
        Me.VMMC_Moderate_Pain_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_30to34.Name = "VMMC_Moderate_Pain_30to34"
        Me.VMMC_Moderate_Pain_30to34.TabIndex = 7174
        Me.VMMC_Moderate_Pain_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_35to39.Name = "VMMC_Moderate_Pain_35to39"
        Me.VMMC_Moderate_Pain_35to39.TabIndex = 7175
        Me.VMMC_Moderate_Pain_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_40to44.Name = "VMMC_Moderate_Pain_40to44"
        Me.VMMC_Moderate_Pain_40to44.TabIndex = 7176
        Me.VMMC_Moderate_Pain_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_45to49.Name = "VMMC_Moderate_Pain_45to49"
        Me.VMMC_Moderate_Pain_45to49.TabIndex = 7177
        Me.VMMC_Moderate_Pain_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_50Plus.Name = "VMMC_Moderate_Pain_50Plus"
        Me.VMMC_Moderate_Pain_50Plus.TabIndex = 7178
        Me.VMMC_Moderate_Pain_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Moderate_Pain_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Moderate_Pain_Total.Name = "VMMC_Moderate_Pain_Total"
        Me.VMMC_Moderate_Pain_Total.ReadOnly = True
        Me.VMMC_Moderate_Pain_Total.TabIndex = 7179
        Me.VMMC_Moderate_Pain_Total.TabStop = False
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Name = "Label59"
        Me.Label59.Padding = New System.Windows.Forms.Padding(0)
        Me.Label59.Text = "Adverse events: severe"
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "18"
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "Infection"
        Me.VMMC_Severe_Infection_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_15to19.Name = "VMMC_Severe_Infection_15to19"
        Me.VMMC_Severe_Infection_15to19.TabIndex = 7181
        Me.VMMC_Severe_Infection_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_20to24.Name = "VMMC_Severe_Infection_20to24"
        Me.VMMC_Severe_Infection_20to24.TabIndex = 7182
        Me.VMMC_Severe_Infection_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_25to29.Name = "VMMC_Severe_Infection_25to29"
        Me.VMMC_Severe_Infection_25to29.TabIndex = 7183
        Me.VMMC_Severe_Infection_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_30to34.Name = "VMMC_Severe_Infection_30to34"
        Me.VMMC_Severe_Infection_30to34.TabIndex = 7184
        Me.VMMC_Severe_Infection_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_35to39.Name = "VMMC_Severe_Infection_35to39"
        Me.VMMC_Severe_Infection_35to39.TabIndex = 7185
        Me.VMMC_Severe_Infection_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_40to44.Name = "VMMC_Severe_Infection_40to44"
        Me.VMMC_Severe_Infection_40to44.TabIndex = 7186
        Me.VMMC_Severe_Infection_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_45to49.Name = "VMMC_Severe_Infection_45to49"
        Me.VMMC_Severe_Infection_45to49.TabIndex = 7187
        Me.VMMC_Severe_Infection_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_50Plus.Name = "VMMC_Severe_Infection_50Plus"
        Me.VMMC_Severe_Infection_50Plus.TabIndex = 7188
        Me.VMMC_Severe_Infection_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Severe_Infection_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Infection_Total.Name = "VMMC_Severe_Infection_Total"
        Me.VMMC_Severe_Infection_Total.ReadOnly = True
        Me.VMMC_Severe_Infection_Total.TabIndex = 7189
        Me.VMMC_Severe_Infection_Total.TabStop = False
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "19"
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "Swelling"
        Me.VMMC_Severe_Swelling_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_15to19.Name = "VMMC_Severe_Swelling_15to19"
        Me.VMMC_Severe_Swelling_15to19.TabIndex = 7191
        Me.VMMC_Severe_Swelling_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_20to24.Name = "VMMC_Severe_Swelling_20to24"
        Me.VMMC_Severe_Swelling_20to24.TabIndex = 7192
        Me.VMMC_Severe_Swelling_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_25to29.Name = "VMMC_Severe_Swelling_25to29"
        Me.VMMC_Severe_Swelling_25to29.TabIndex = 7193
        Me.VMMC_Severe_Swelling_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_30to34.Name = "VMMC_Severe_Swelling_30to34"
        Me.VMMC_Severe_Swelling_30to34.TabIndex = 7194
        Me.VMMC_Severe_Swelling_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_35to39.Name = "VMMC_Severe_Swelling_35to39"
        Me.VMMC_Severe_Swelling_35to39.TabIndex = 7195
        Me.VMMC_Severe_Swelling_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_40to44.Name = "VMMC_Severe_Swelling_40to44"
        Me.VMMC_Severe_Swelling_40to44.TabIndex = 7196
        Me.VMMC_Severe_Swelling_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_45to49.Name = "VMMC_Severe_Swelling_45to49"
        Me.VMMC_Severe_Swelling_45to49.TabIndex = 7197
        Me.VMMC_Severe_Swelling_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_50Plus.Name = "VMMC_Severe_Swelling_50Plus"
        Me.VMMC_Severe_Swelling_50Plus.TabIndex = 7198
        Me.VMMC_Severe_Swelling_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Severe_Swelling_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Swelling_Total.Name = "VMMC_Severe_Swelling_Total"
        Me.VMMC_Severe_Swelling_Total.ReadOnly = True
        Me.VMMC_Severe_Swelling_Total.TabIndex = 7199
        Me.VMMC_Severe_Swelling_Total.TabStop = False
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "20"
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "Excessive bleeding"
        Me.VMMC_Severe_Excessive_bleeding_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_15to19.Name = "VMMC_Severe_Excessive_bleeding_15to19"
        Me.VMMC_Severe_Excessive_bleeding_15to19.TabIndex = 7201
        Me.VMMC_Severe_Excessive_bleeding_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_20to24.Name = "VMMC_Severe_Excessive_bleeding_20to24"
        Me.VMMC_Severe_Excessive_bleeding_20to24.TabIndex = 7202
        Me.VMMC_Severe_Excessive_bleeding_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_25to29.Name = "VMMC_Severe_Excessive_bleeding_25to29"
        Me.VMMC_Severe_Excessive_bleeding_25to29.TabIndex = 7203
        Me.VMMC_Severe_Excessive_bleeding_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_30to34.Name = "VMMC_Severe_Excessive_bleeding_30to34"
        Me.VMMC_Severe_Excessive_bleeding_30to34.TabIndex = 7204
        Me.VMMC_Severe_Excessive_bleeding_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_35to39.Name = "VMMC_Severe_Excessive_bleeding_35to39"
        Me.VMMC_Severe_Excessive_bleeding_35to39.TabIndex = 7205
        Me.VMMC_Severe_Excessive_bleeding_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_40to44.Name = "VMMC_Severe_Excessive_bleeding_40to44"
        Me.VMMC_Severe_Excessive_bleeding_40to44.TabIndex = 7206
        Me.VMMC_Severe_Excessive_bleeding_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_45to49.Name = "VMMC_Severe_Excessive_bleeding_45to49"
        Me.VMMC_Severe_Excessive_bleeding_45to49.TabIndex = 7207
        Me.VMMC_Severe_Excessive_bleeding_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_50Plus.Name = "VMMC_Severe_Excessive_bleeding_50Plus"
        Me.VMMC_Severe_Excessive_bleeding_50Plus.TabIndex = 7208
        Me.VMMC_Severe_Excessive_bleeding_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Severe_Excessive_bleeding_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_bleeding_Total.Name = "VMMC_Severe_Excessive_bleeding_Total"
        Me.VMMC_Severe_Excessive_bleeding_Total.ReadOnly = True
        Me.VMMC_Severe_Excessive_bleeding_Total.TabIndex = 7209
        Me.VMMC_Severe_Excessive_bleeding_Total.TabStop = False
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "21"
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "Delayed wound healing"
        Me.VMMC_Severe_Delayed_wound_healing_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_15to19.Name = "VMMC_Severe_Delayed_wound_healing_15to19"
        Me.VMMC_Severe_Delayed_wound_healing_15to19.TabIndex = 7211
        Me.VMMC_Severe_Delayed_wound_healing_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_20to24.Name = "VMMC_Severe_Delayed_wound_healing_20to24"
        Me.VMMC_Severe_Delayed_wound_healing_20to24.TabIndex = 7212
        Me.VMMC_Severe_Delayed_wound_healing_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_25to29.Name = "VMMC_Severe_Delayed_wound_healing_25to29"
        Me.VMMC_Severe_Delayed_wound_healing_25to29.TabIndex = 7213
        Me.VMMC_Severe_Delayed_wound_healing_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_30to34.Name = "VMMC_Severe_Delayed_wound_healing_30to34"
        Me.VMMC_Severe_Delayed_wound_healing_30to34.TabIndex = 7214
        Me.VMMC_Severe_Delayed_wound_healing_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_35to39.Name = "VMMC_Severe_Delayed_wound_healing_35to39"
        Me.VMMC_Severe_Delayed_wound_healing_35to39.TabIndex = 7215
        Me.VMMC_Severe_Delayed_wound_healing_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_40to44.Name = "VMMC_Severe_Delayed_wound_healing_40to44"
        Me.VMMC_Severe_Delayed_wound_healing_40to44.TabIndex = 7216
        Me.VMMC_Severe_Delayed_wound_healing_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_45to49.Name = "VMMC_Severe_Delayed_wound_healing_45to49"
        Me.VMMC_Severe_Delayed_wound_healing_45to49.TabIndex = 7217
        Me.VMMC_Severe_Delayed_wound_healing_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_50Plus.Name = "VMMC_Severe_Delayed_wound_healing_50Plus"
        Me.VMMC_Severe_Delayed_wound_healing_50Plus.TabIndex = 7218
        Me.VMMC_Severe_Delayed_wound_healing_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Severe_Delayed_wound_healing_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Delayed_wound_healing_Total.Name = "VMMC_Severe_Delayed_wound_healing_Total"
        Me.VMMC_Severe_Delayed_wound_healing_Total.ReadOnly = True
        Me.VMMC_Severe_Delayed_wound_healing_Total.TabIndex = 7219
        Me.VMMC_Severe_Delayed_wound_healing_Total.TabStop = False
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "22"
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "Insufficient skin removal"
        Me.VMMC_Severe_Insufficient_skin_removal_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_15to19.Name = "VMMC_Severe_Insufficient_skin_removal_15to19"
        Me.VMMC_Severe_Insufficient_skin_removal_15to19.TabIndex = 7221
        Me.VMMC_Severe_Insufficient_skin_removal_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_20to24.Name = "VMMC_Severe_Insufficient_skin_removal_20to24"
        Me.VMMC_Severe_Insufficient_skin_removal_20to24.TabIndex = 7222
        Me.VMMC_Severe_Insufficient_skin_removal_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_25to29.Name = "VMMC_Severe_Insufficient_skin_removal_25to29"
        Me.VMMC_Severe_Insufficient_skin_removal_25to29.TabIndex = 7223
        Me.VMMC_Severe_Insufficient_skin_removal_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_30to34.Name = "VMMC_Severe_Insufficient_skin_removal_30to34"
        Me.VMMC_Severe_Insufficient_skin_removal_30to34.TabIndex = 7224
        Me.VMMC_Severe_Insufficient_skin_removal_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_35to39.Name = "VMMC_Severe_Insufficient_skin_removal_35to39"
        Me.VMMC_Severe_Insufficient_skin_removal_35to39.TabIndex = 7225
        Me.VMMC_Severe_Insufficient_skin_removal_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_40to44.Name = "VMMC_Severe_Insufficient_skin_removal_40to44"
        Me.VMMC_Severe_Insufficient_skin_removal_40to44.TabIndex = 7226
        Me.VMMC_Severe_Insufficient_skin_removal_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_45to49.Name = "VMMC_Severe_Insufficient_skin_removal_45to49"
        Me.VMMC_Severe_Insufficient_skin_removal_45to49.TabIndex = 7227
        Me.VMMC_Severe_Insufficient_skin_removal_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_50Plus.Name = "VMMC_Severe_Insufficient_skin_removal_50Plus"
        Me.VMMC_Severe_Insufficient_skin_removal_50Plus.TabIndex = 7228
        Me.VMMC_Severe_Insufficient_skin_removal_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Severe_Insufficient_skin_removal_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Insufficient_skin_removal_Total.Name = "VMMC_Severe_Insufficient_skin_removal_Total"
        Me.VMMC_Severe_Insufficient_skin_removal_Total.ReadOnly = True
        Me.VMMC_Severe_Insufficient_skin_removal_Total.TabIndex = 7229
        Me.VMMC_Severe_Insufficient_skin_removal_Total.TabStop = False
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "23"
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "Excessive skin removal"
        Me.VMMC_Severe_Excessive_skin_removal_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_15to19.Name = "VMMC_Severe_Excessive_skin_removal_15to19"
        Me.VMMC_Severe_Excessive_skin_removal_15to19.TabIndex = 7231
        Me.VMMC_Severe_Excessive_skin_removal_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_20to24.Name = "VMMC_Severe_Excessive_skin_removal_20to24"
        Me.VMMC_Severe_Excessive_skin_removal_20to24.TabIndex = 7232
        Me.VMMC_Severe_Excessive_skin_removal_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_25to29.Name = "VMMC_Severe_Excessive_skin_removal_25to29"
        Me.VMMC_Severe_Excessive_skin_removal_25to29.TabIndex = 7233
        Me.VMMC_Severe_Excessive_skin_removal_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_30to34.Name = "VMMC_Severe_Excessive_skin_removal_30to34"
        Me.VMMC_Severe_Excessive_skin_removal_30to34.TabIndex = 7234
        Me.VMMC_Severe_Excessive_skin_removal_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_35to39.Name = "VMMC_Severe_Excessive_skin_removal_35to39"
        Me.VMMC_Severe_Excessive_skin_removal_35to39.TabIndex = 7235
        Me.VMMC_Severe_Excessive_skin_removal_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_40to44.Name = "VMMC_Severe_Excessive_skin_removal_40to44"
        Me.VMMC_Severe_Excessive_skin_removal_40to44.TabIndex = 7236
        Me.VMMC_Severe_Excessive_skin_removal_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_45to49.Name = "VMMC_Severe_Excessive_skin_removal_45to49"
        Me.VMMC_Severe_Excessive_skin_removal_45to49.TabIndex = 7237
        Me.VMMC_Severe_Excessive_skin_removal_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_50Plus.Name = "VMMC_Severe_Excessive_skin_removal_50Plus"
        Me.VMMC_Severe_Excessive_skin_removal_50Plus.TabIndex = 7238
        Me.VMMC_Severe_Excessive_skin_removal_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Severe_Excessive_skin_removal_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Excessive_skin_removal_Total.Name = "VMMC_Severe_Excessive_skin_removal_Total"
        Me.VMMC_Severe_Excessive_skin_removal_Total.ReadOnly = True
        Me.VMMC_Severe_Excessive_skin_removal_Total.TabIndex = 7239
        Me.VMMC_Severe_Excessive_skin_removal_Total.TabStop = False
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "24"
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "Pain"
        Me.VMMC_Severe_Pain_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_15to19.Name = "VMMC_Severe_Pain_15to19"
        Me.VMMC_Severe_Pain_15to19.TabIndex = 7241
        Me.VMMC_Severe_Pain_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_20to24.Name = "VMMC_Severe_Pain_20to24"
        Me.VMMC_Severe_Pain_20to24.TabIndex = 7242
        Me.VMMC_Severe_Pain_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_25to29.Name = "VMMC_Severe_Pain_25to29"
        Me.VMMC_Severe_Pain_25to29.TabIndex = 7243
        Me.VMMC_Severe_Pain_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_30to34.Name = "VMMC_Severe_Pain_30to34"
        Me.VMMC_Severe_Pain_30to34.TabIndex = 7244
        Me.VMMC_Severe_Pain_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_35to39.Name = "VMMC_Severe_Pain_35to39"
        Me.VMMC_Severe_Pain_35to39.TabIndex = 7245
        Me.VMMC_Severe_Pain_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_40to44.Name = "VMMC_Severe_Pain_40to44"
        Me.VMMC_Severe_Pain_40to44.TabIndex = 7246
        Me.VMMC_Severe_Pain_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_45to49.Name = "VMMC_Severe_Pain_45to49"
        Me.VMMC_Severe_Pain_45to49.TabIndex = 7247
        Me.VMMC_Severe_Pain_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_50Plus.Name = "VMMC_Severe_Pain_50Plus"
        Me.VMMC_Severe_Pain_50Plus.TabIndex = 7248
        Me.VMMC_Severe_Pain_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Severe_Pain_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Severe_Pain_Total.Name = "VMMC_Severe_Pain_Total"
        Me.VMMC_Severe_Pain_Total.ReadOnly = True
        Me.VMMC_Severe_Pain_Total.TabIndex = 7249
        Me.VMMC_Severe_Pain_Total.TabStop = False
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Name = "Label74"
        Me.Label74.Padding = New System.Windows.Forms.Padding(0)
        Me.Label74.Text = "Adverse events: mild"
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "25"
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "Mild adverse events"
        Me.VMMC_Mild_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_15to19.Name = "VMMC_Mild_15to19"
        Me.VMMC_Mild_15to19.TabIndex = 7251
        Me.VMMC_Mild_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_20to24.Name = "VMMC_Mild_20to24"
        Me.VMMC_Mild_20to24.TabIndex = 7252
        Me.VMMC_Mild_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_25to29.Name = "VMMC_Mild_25to29"
        Me.VMMC_Mild_25to29.TabIndex = 7253
        Me.VMMC_Mild_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_30to34.Name = "VMMC_Mild_30to34"
        Me.VMMC_Mild_30to34.TabIndex = 7254
        Me.VMMC_Mild_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_35to39.Name = "VMMC_Mild_35to39"
        Me.VMMC_Mild_35to39.TabIndex = 7255
        Me.VMMC_Mild_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_40to44.Name = "VMMC_Mild_40to44"
        Me.VMMC_Mild_40to44.TabIndex = 7256
        Me.VMMC_Mild_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_45to49.Name = "VMMC_Mild_45to49"
        Me.VMMC_Mild_45to49.TabIndex = 7257
        Me.VMMC_Mild_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_50Plus.Name = "VMMC_Mild_50Plus"
        Me.VMMC_Mild_50Plus.TabIndex = 7258
        Me.VMMC_Mild_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Mild_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Mild_Total.Name = "VMMC_Mild_Total"
        Me.VMMC_Mild_Total.ReadOnly = True
        Me.VMMC_Mild_Total.TabIndex = 7259
        Me.VMMC_Mild_Total.TabStop = False
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Name = "Label77"
        Me.Label77.Padding = New System.Windows.Forms.Padding(0)
        Me.Label77.Text = "Follow-up visits"
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "26"
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "1st follow-up within 48 hours"
        Me.VMMC_Followup1stwithin48HRS_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_15to19.Name = "VMMC_Followup1stwithin48HRS_15to19"
        Me.VMMC_Followup1stwithin48HRS_15to19.TabIndex = 7261
        Me.VMMC_Followup1stwithin48HRS_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_20to24.Name = "VMMC_Followup1stwithin48HRS_20to24"
        Me.VMMC_Followup1stwithin48HRS_20to24.TabIndex = 7262
        Me.VMMC_Followup1stwithin48HRS_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_25to29.Name = "VMMC_Followup1stwithin48HRS_25to29"
        Me.VMMC_Followup1stwithin48HRS_25to29.TabIndex = 7263
        Me.VMMC_Followup1stwithin48HRS_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_30to34.Name = "VMMC_Followup1stwithin48HRS_30to34"
        Me.VMMC_Followup1stwithin48HRS_30to34.TabIndex = 7264
        Me.VMMC_Followup1stwithin48HRS_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_35to39.Name = "VMMC_Followup1stwithin48HRS_35to39"
        Me.VMMC_Followup1stwithin48HRS_35to39.TabIndex = 7265
        Me.VMMC_Followup1stwithin48HRS_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_40to44.Name = "VMMC_Followup1stwithin48HRS_40to44"
        Me.VMMC_Followup1stwithin48HRS_40to44.TabIndex = 7266
        Me.VMMC_Followup1stwithin48HRS_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_45to49.Name = "VMMC_Followup1stwithin48HRS_45to49"
        Me.VMMC_Followup1stwithin48HRS_45to49.TabIndex = 7267
        Me.VMMC_Followup1stwithin48HRS_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_50Plus.Name = "VMMC_Followup1stwithin48HRS_50Plus"
        Me.VMMC_Followup1stwithin48HRS_50Plus.TabIndex = 7268
        Me.VMMC_Followup1stwithin48HRS_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stwithin48HRS_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stwithin48HRS_Total.Name = "VMMC_Followup1stwithin48HRS_Total"
        Me.VMMC_Followup1stwithin48HRS_Total.ReadOnly = True
        Me.VMMC_Followup1stwithin48HRS_Total.TabIndex = 7269
        Me.VMMC_Followup1stwithin48HRS_Total.TabStop = False
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "27"
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "1st follow-up after 48 hours"
        Me.VMMC_Followup1stMore48HRS_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_15to19.Name = "VMMC_Followup1stMore48HRS_15to19"
        Me.VMMC_Followup1stMore48HRS_15to19.TabIndex = 7271
        Me.VMMC_Followup1stMore48HRS_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_20to24.Name = "VMMC_Followup1stMore48HRS_20to24"
        Me.VMMC_Followup1stMore48HRS_20to24.TabIndex = 7272
        Me.VMMC_Followup1stMore48HRS_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_25to29.Name = "VMMC_Followup1stMore48HRS_25to29"
        Me.VMMC_Followup1stMore48HRS_25to29.TabIndex = 7273
        Me.VMMC_Followup1stMore48HRS_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_30to34.Name = "VMMC_Followup1stMore48HRS_30to34"
        Me.VMMC_Followup1stMore48HRS_30to34.TabIndex = 7274
        Me.VMMC_Followup1stMore48HRS_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_35to39.Name = "VMMC_Followup1stMore48HRS_35to39"
        Me.VMMC_Followup1stMore48HRS_35to39.TabIndex = 7275
        Me.VMMC_Followup1stMore48HRS_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_40to44.Name = "VMMC_Followup1stMore48HRS_40to44"
        Me.VMMC_Followup1stMore48HRS_40to44.TabIndex = 7276
        Me.VMMC_Followup1stMore48HRS_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_45to49.Name = "VMMC_Followup1stMore48HRS_45to49"
        Me.VMMC_Followup1stMore48HRS_45to49.TabIndex = 7277
        Me.VMMC_Followup1stMore48HRS_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_50Plus.Name = "VMMC_Followup1stMore48HRS_50Plus"
        Me.VMMC_Followup1stMore48HRS_50Plus.TabIndex = 7278
        Me.VMMC_Followup1stMore48HRS_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stMore48HRS_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stMore48HRS_Total.Name = "VMMC_Followup1stMore48HRS_Total"
        Me.VMMC_Followup1stMore48HRS_Total.ReadOnly = True
        Me.VMMC_Followup1stMore48HRS_Total.TabIndex = 7279
        Me.VMMC_Followup1stMore48HRS_Total.TabStop = False
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "28"
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "1st follow-up total"
        Me.VMMC_Followup1stTotal48HRS_15to19.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_15to19.Name = "VMMC_Followup1stTotal48HRS_15to19"
        Me.VMMC_Followup1stTotal48HRS_15to19.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_15to19.TabIndex = 7281
        Me.VMMC_Followup1stTotal48HRS_15to19.TabStop = False
        Me.VMMC_Followup1stTotal48HRS_20to24.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_20to24.Name = "VMMC_Followup1stTotal48HRS_20to24"
        Me.VMMC_Followup1stTotal48HRS_20to24.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_20to24.TabIndex = 7282
        Me.VMMC_Followup1stTotal48HRS_20to24.TabStop = False
        Me.VMMC_Followup1stTotal48HRS_25to29.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_25to29.Name = "VMMC_Followup1stTotal48HRS_25to29"
        Me.VMMC_Followup1stTotal48HRS_25to29.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_25to29.TabIndex = 7283
        Me.VMMC_Followup1stTotal48HRS_25to29.TabStop = False
        Me.VMMC_Followup1stTotal48HRS_30to34.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_30to34.Name = "VMMC_Followup1stTotal48HRS_30to34"
        Me.VMMC_Followup1stTotal48HRS_30to34.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_30to34.TabIndex = 7284
        Me.VMMC_Followup1stTotal48HRS_30to34.TabStop = False
        Me.VMMC_Followup1stTotal48HRS_35to39.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_35to39.Name = "VMMC_Followup1stTotal48HRS_35to39"
        Me.VMMC_Followup1stTotal48HRS_35to39.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_35to39.TabIndex = 7285
        Me.VMMC_Followup1stTotal48HRS_35to39.TabStop = False
        Me.VMMC_Followup1stTotal48HRS_40to44.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_40to44.Name = "VMMC_Followup1stTotal48HRS_40to44"
        Me.VMMC_Followup1stTotal48HRS_40to44.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_40to44.TabIndex = 7286
        Me.VMMC_Followup1stTotal48HRS_40to44.TabStop = False
        Me.VMMC_Followup1stTotal48HRS_45to49.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_45to49.Name = "VMMC_Followup1stTotal48HRS_45to49"
        Me.VMMC_Followup1stTotal48HRS_45to49.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_45to49.TabIndex = 7287
        Me.VMMC_Followup1stTotal48HRS_45to49.TabStop = False
        Me.VMMC_Followup1stTotal48HRS_50Plus.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_50Plus.Name = "VMMC_Followup1stTotal48HRS_50Plus"
        Me.VMMC_Followup1stTotal48HRS_50Plus.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_50Plus.TabIndex = 7288
        Me.VMMC_Followup1stTotal48HRS_50Plus.TabStop = False
        Me.VMMC_Followup1stTotal48HRS_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup1stTotal48HRS_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup1stTotal48HRS_Total.Name = "VMMC_Followup1stTotal48HRS_Total"
        Me.VMMC_Followup1stTotal48HRS_Total.ReadOnly = True
        Me.VMMC_Followup1stTotal48HRS_Total.TabIndex = 7289
        Me.VMMC_Followup1stTotal48HRS_Total.TabStop = False
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "29"
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "2nd follow-up within 7 days"
        Me.VMMC_Followup2ndWithin7days_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_15to19.Name = "VMMC_Followup2ndWithin7days_15to19"
        Me.VMMC_Followup2ndWithin7days_15to19.TabIndex = 7291
        Me.VMMC_Followup2ndWithin7days_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_20to24.Name = "VMMC_Followup2ndWithin7days_20to24"
        Me.VMMC_Followup2ndWithin7days_20to24.TabIndex = 7292
        Me.VMMC_Followup2ndWithin7days_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_25to29.Name = "VMMC_Followup2ndWithin7days_25to29"
        Me.VMMC_Followup2ndWithin7days_25to29.TabIndex = 7293
        Me.VMMC_Followup2ndWithin7days_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_30to34.Name = "VMMC_Followup2ndWithin7days_30to34"
        Me.VMMC_Followup2ndWithin7days_30to34.TabIndex = 7294
        Me.VMMC_Followup2ndWithin7days_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_35to39.Name = "VMMC_Followup2ndWithin7days_35to39"
        Me.VMMC_Followup2ndWithin7days_35to39.TabIndex = 7295
        Me.VMMC_Followup2ndWithin7days_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_40to44.Name = "VMMC_Followup2ndWithin7days_40to44"
        Me.VMMC_Followup2ndWithin7days_40to44.TabIndex = 7296
        Me.VMMC_Followup2ndWithin7days_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_45to49.Name = "VMMC_Followup2ndWithin7days_45to49"
        Me.VMMC_Followup2ndWithin7days_45to49.TabIndex = 7297
        Me.VMMC_Followup2ndWithin7days_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_50Plus.Name = "VMMC_Followup2ndWithin7days_50Plus"
        Me.VMMC_Followup2ndWithin7days_50Plus.TabIndex = 7298
        Me.VMMC_Followup2ndWithin7days_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndWithin7days_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndWithin7days_Total.Name = "VMMC_Followup2ndWithin7days_Total"
        Me.VMMC_Followup2ndWithin7days_Total.ReadOnly = True
        Me.VMMC_Followup2ndWithin7days_Total.TabIndex = 7299
        Me.VMMC_Followup2ndWithin7days_Total.TabStop = False
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "30"
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Name = "Label87"
        Me.Label87.Text = "2nd follow-up after 7 days"
        Me.VMMC_Followup2ndMore7days_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_15to19.Name = "VMMC_Followup2ndMore7days_15to19"
        Me.VMMC_Followup2ndMore7days_15to19.TabIndex = 7301
        Me.VMMC_Followup2ndMore7days_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_20to24.Name = "VMMC_Followup2ndMore7days_20to24"
        Me.VMMC_Followup2ndMore7days_20to24.TabIndex = 7302
        Me.VMMC_Followup2ndMore7days_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_25to29.Name = "VMMC_Followup2ndMore7days_25to29"
        Me.VMMC_Followup2ndMore7days_25to29.TabIndex = 7303
        Me.VMMC_Followup2ndMore7days_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_30to34.Name = "VMMC_Followup2ndMore7days_30to34"
        Me.VMMC_Followup2ndMore7days_30to34.TabIndex = 7304
        Me.VMMC_Followup2ndMore7days_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_35to39.Name = "VMMC_Followup2ndMore7days_35to39"
        Me.VMMC_Followup2ndMore7days_35to39.TabIndex = 7305
        Me.VMMC_Followup2ndMore7days_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_40to44.Name = "VMMC_Followup2ndMore7days_40to44"
        Me.VMMC_Followup2ndMore7days_40to44.TabIndex = 7306
        Me.VMMC_Followup2ndMore7days_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_45to49.Name = "VMMC_Followup2ndMore7days_45to49"
        Me.VMMC_Followup2ndMore7days_45to49.TabIndex = 7307
        Me.VMMC_Followup2ndMore7days_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_50Plus.Name = "VMMC_Followup2ndMore7days_50Plus"
        Me.VMMC_Followup2ndMore7days_50Plus.TabIndex = 7308
        Me.VMMC_Followup2ndMore7days_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndMore7days_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndMore7days_Total.Name = "VMMC_Followup2ndMore7days_Total"
        Me.VMMC_Followup2ndMore7days_Total.ReadOnly = True
        Me.VMMC_Followup2ndMore7days_Total.TabIndex = 7309
        Me.VMMC_Followup2ndMore7days_Total.TabStop = False
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Name = "Label88"
        Me.Label88.Text = "31"
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Name = "Label89"
        Me.Label89.Text = "2nd follow-up total"
        Me.VMMC_Followup2ndTotal7days_15to19.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_15to19.Name = "VMMC_Followup2ndTotal7days_15to19"
        Me.VMMC_Followup2ndTotal7days_15to19.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_15to19.TabIndex = 7311
        Me.VMMC_Followup2ndTotal7days_15to19.TabStop = False
        Me.VMMC_Followup2ndTotal7days_20to24.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_20to24.Name = "VMMC_Followup2ndTotal7days_20to24"
        Me.VMMC_Followup2ndTotal7days_20to24.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_20to24.TabIndex = 7312
        Me.VMMC_Followup2ndTotal7days_20to24.TabStop = False
        Me.VMMC_Followup2ndTotal7days_25to29.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_25to29.Name = "VMMC_Followup2ndTotal7days_25to29"
        Me.VMMC_Followup2ndTotal7days_25to29.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_25to29.TabIndex = 7313
        Me.VMMC_Followup2ndTotal7days_25to29.TabStop = False
        Me.VMMC_Followup2ndTotal7days_30to34.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_30to34.Name = "VMMC_Followup2ndTotal7days_30to34"
        Me.VMMC_Followup2ndTotal7days_30to34.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_30to34.TabIndex = 7314
        Me.VMMC_Followup2ndTotal7days_30to34.TabStop = False
        Me.VMMC_Followup2ndTotal7days_35to39.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_35to39.Name = "VMMC_Followup2ndTotal7days_35to39"
        Me.VMMC_Followup2ndTotal7days_35to39.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_35to39.TabIndex = 7315
        Me.VMMC_Followup2ndTotal7days_35to39.TabStop = False
        Me.VMMC_Followup2ndTotal7days_40to44.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_40to44.Name = "VMMC_Followup2ndTotal7days_40to44"
        Me.VMMC_Followup2ndTotal7days_40to44.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_40to44.TabIndex = 7316
        Me.VMMC_Followup2ndTotal7days_40to44.TabStop = False
        Me.VMMC_Followup2ndTotal7days_45to49.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_45to49.Name = "VMMC_Followup2ndTotal7days_45to49"
        Me.VMMC_Followup2ndTotal7days_45to49.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_45to49.TabIndex = 7317
        Me.VMMC_Followup2ndTotal7days_45to49.TabStop = False
        Me.VMMC_Followup2ndTotal7days_50Plus.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_50Plus.Name = "VMMC_Followup2ndTotal7days_50Plus"
        Me.VMMC_Followup2ndTotal7days_50Plus.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_50Plus.TabIndex = 7318
        Me.VMMC_Followup2ndTotal7days_50Plus.TabStop = False
        Me.VMMC_Followup2ndTotal7days_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_Followup2ndTotal7days_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_Followup2ndTotal7days_Total.Name = "VMMC_Followup2ndTotal7days_Total"
        Me.VMMC_Followup2ndTotal7days_Total.ReadOnly = True
        Me.VMMC_Followup2ndTotal7days_Total.TabIndex = 7319
        Me.VMMC_Followup2ndTotal7days_Total.TabStop = False
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Name = "Label90"
        Me.Label90.Padding = New System.Windows.Forms.Padding(0)
        Me.Label90.Text = "Referred from"
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Name = "Label91"
        Me.Label91.Text = "32"
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "Self referral"
        Me.VMMC_ReferredFrom_Self_Referral_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_15to19.Name = "VMMC_ReferredFrom_Self_Referral_15to19"
        Me.VMMC_ReferredFrom_Self_Referral_15to19.TabIndex = 7321
        Me.VMMC_ReferredFrom_Self_Referral_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_20to24.Name = "VMMC_ReferredFrom_Self_Referral_20to24"
        Me.VMMC_ReferredFrom_Self_Referral_20to24.TabIndex = 7322
        Me.VMMC_ReferredFrom_Self_Referral_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_25to29.Name = "VMMC_ReferredFrom_Self_Referral_25to29"
        Me.VMMC_ReferredFrom_Self_Referral_25to29.TabIndex = 7323
        Me.VMMC_ReferredFrom_Self_Referral_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_30to34.Name = "VMMC_ReferredFrom_Self_Referral_30to34"
        Me.VMMC_ReferredFrom_Self_Referral_30to34.TabIndex = 7324
        Me.VMMC_ReferredFrom_Self_Referral_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_35to39.Name = "VMMC_ReferredFrom_Self_Referral_35to39"
        Me.VMMC_ReferredFrom_Self_Referral_35to39.TabIndex = 7325
        Me.VMMC_ReferredFrom_Self_Referral_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_40to44.Name = "VMMC_ReferredFrom_Self_Referral_40to44"
        Me.VMMC_ReferredFrom_Self_Referral_40to44.TabIndex = 7326
        Me.VMMC_ReferredFrom_Self_Referral_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_45to49.Name = "VMMC_ReferredFrom_Self_Referral_45to49"
        Me.VMMC_ReferredFrom_Self_Referral_45to49.TabIndex = 7327
        Me.VMMC_ReferredFrom_Self_Referral_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_50Plus.Name = "VMMC_ReferredFrom_Self_Referral_50Plus"
        Me.VMMC_ReferredFrom_Self_Referral_50Plus.TabIndex = 7328
        Me.VMMC_ReferredFrom_Self_Referral_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Self_Referral_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Self_Referral_Total.Name = "VMMC_ReferredFrom_Self_Referral_Total"
        Me.VMMC_ReferredFrom_Self_Referral_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_Self_Referral_Total.TabIndex = 7329
        Me.VMMC_ReferredFrom_Self_Referral_Total.TabStop = False
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Name = "Label93"
        Me.Label93.Text = "33"
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Name = "Label94"
        Me.Label94.Text = "OPD"
        Me.VMMC_ReferredFrom_OPD_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_15to19.Name = "VMMC_ReferredFrom_OPD_15to19"
        Me.VMMC_ReferredFrom_OPD_15to19.TabIndex = 7331
        Me.VMMC_ReferredFrom_OPD_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_20to24.Name = "VMMC_ReferredFrom_OPD_20to24"
        Me.VMMC_ReferredFrom_OPD_20to24.TabIndex = 7332
        Me.VMMC_ReferredFrom_OPD_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_25to29.Name = "VMMC_ReferredFrom_OPD_25to29"
        Me.VMMC_ReferredFrom_OPD_25to29.TabIndex = 7333
        Me.VMMC_ReferredFrom_OPD_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_30to34.Name = "VMMC_ReferredFrom_OPD_30to34"
        Me.VMMC_ReferredFrom_OPD_30to34.TabIndex = 7334
        Me.VMMC_ReferredFrom_OPD_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_35to39.Name = "VMMC_ReferredFrom_OPD_35to39"
        Me.VMMC_ReferredFrom_OPD_35to39.TabIndex = 7335
        Me.VMMC_ReferredFrom_OPD_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_40to44.Name = "VMMC_ReferredFrom_OPD_40to44"
        Me.VMMC_ReferredFrom_OPD_40to44.TabIndex = 7336
        Me.VMMC_ReferredFrom_OPD_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_45to49.Name = "VMMC_ReferredFrom_OPD_45to49"
        Me.VMMC_ReferredFrom_OPD_45to49.TabIndex = 7337
        Me.VMMC_ReferredFrom_OPD_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_50Plus.Name = "VMMC_ReferredFrom_OPD_50Plus"
        Me.VMMC_ReferredFrom_OPD_50Plus.TabIndex = 7338
        Me.VMMC_ReferredFrom_OPD_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_OPD_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_OPD_Total.Name = "VMMC_ReferredFrom_OPD_Total"
        Me.VMMC_ReferredFrom_OPD_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_OPD_Total.TabIndex = 7339
        Me.VMMC_ReferredFrom_OPD_Total.TabStop = False
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Name = "Label95"
        Me.Label95.Text = "34"
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.Name = "Label96"
        Me.Label96.Text = "IPD"
        Me.VMMC_ReferredFrom_IPD_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_15to19.Name = "VMMC_ReferredFrom_IPD_15to19"
        Me.VMMC_ReferredFrom_IPD_15to19.TabIndex = 7341
        Me.VMMC_ReferredFrom_IPD_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_20to24.Name = "VMMC_ReferredFrom_IPD_20to24"
        Me.VMMC_ReferredFrom_IPD_20to24.TabIndex = 7342
        Me.VMMC_ReferredFrom_IPD_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_25to29.Name = "VMMC_ReferredFrom_IPD_25to29"
        Me.VMMC_ReferredFrom_IPD_25to29.TabIndex = 7343
        Me.VMMC_ReferredFrom_IPD_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_30to34.Name = "VMMC_ReferredFrom_IPD_30to34"
        Me.VMMC_ReferredFrom_IPD_30to34.TabIndex = 7344
        Me.VMMC_ReferredFrom_IPD_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_35to39.Name = "VMMC_ReferredFrom_IPD_35to39"
        Me.VMMC_ReferredFrom_IPD_35to39.TabIndex = 7345
        Me.VMMC_ReferredFrom_IPD_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_40to44.Name = "VMMC_ReferredFrom_IPD_40to44"
        Me.VMMC_ReferredFrom_IPD_40to44.TabIndex = 7346
        Me.VMMC_ReferredFrom_IPD_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_45to49.Name = "VMMC_ReferredFrom_IPD_45to49"
        Me.VMMC_ReferredFrom_IPD_45to49.TabIndex = 7347
        Me.VMMC_ReferredFrom_IPD_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_50Plus.Name = "VMMC_ReferredFrom_IPD_50Plus"
        Me.VMMC_ReferredFrom_IPD_50Plus.TabIndex = 7348
        Me.VMMC_ReferredFrom_IPD_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_IPD_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_IPD_Total.Name = "VMMC_ReferredFrom_IPD_Total"
        Me.VMMC_ReferredFrom_IPD_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_IPD_Total.TabIndex = 7349
        Me.VMMC_ReferredFrom_IPD_Total.TabStop = False
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Name = "Label97"
        Me.Label97.Text = "35"
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "CITC"
        Me.VMMC_ReferredFrom_CITC_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_15to19.Name = "VMMC_ReferredFrom_CITC_15to19"
        Me.VMMC_ReferredFrom_CITC_15to19.TabIndex = 7351
        Me.VMMC_ReferredFrom_CITC_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_20to24.Name = "VMMC_ReferredFrom_CITC_20to24"
        Me.VMMC_ReferredFrom_CITC_20to24.TabIndex = 7352
        Me.VMMC_ReferredFrom_CITC_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_25to29.Name = "VMMC_ReferredFrom_CITC_25to29"
        Me.VMMC_ReferredFrom_CITC_25to29.TabIndex = 7353
        Me.VMMC_ReferredFrom_CITC_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_30to34.Name = "VMMC_ReferredFrom_CITC_30to34"
        Me.VMMC_ReferredFrom_CITC_30to34.TabIndex = 7354
        Me.VMMC_ReferredFrom_CITC_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_35to39.Name = "VMMC_ReferredFrom_CITC_35to39"
        Me.VMMC_ReferredFrom_CITC_35to39.TabIndex = 7355
        Me.VMMC_ReferredFrom_CITC_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_40to44.Name = "VMMC_ReferredFrom_CITC_40to44"
        Me.VMMC_ReferredFrom_CITC_40to44.TabIndex = 7356
        Me.VMMC_ReferredFrom_CITC_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_45to49.Name = "VMMC_ReferredFrom_CITC_45to49"
        Me.VMMC_ReferredFrom_CITC_45to49.TabIndex = 7357
        Me.VMMC_ReferredFrom_CITC_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_50Plus.Name = "VMMC_ReferredFrom_CITC_50Plus"
        Me.VMMC_ReferredFrom_CITC_50Plus.TabIndex = 7358
        Me.VMMC_ReferredFrom_CITC_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_CITC_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CITC_Total.Name = "VMMC_ReferredFrom_CITC_Total"
        Me.VMMC_ReferredFrom_CITC_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_CITC_Total.TabIndex = 7359
        Me.VMMC_ReferredFrom_CITC_Total.TabStop = False
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "36"
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Community health workers"
        Me.VMMC_ReferredFrom_CHWs_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_15to19.Name = "VMMC_ReferredFrom_CHWs_15to19"
        Me.VMMC_ReferredFrom_CHWs_15to19.TabIndex = 7361
        Me.VMMC_ReferredFrom_CHWs_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_20to24.Name = "VMMC_ReferredFrom_CHWs_20to24"
        Me.VMMC_ReferredFrom_CHWs_20to24.TabIndex = 7362
        Me.VMMC_ReferredFrom_CHWs_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_25to29.Name = "VMMC_ReferredFrom_CHWs_25to29"
        Me.VMMC_ReferredFrom_CHWs_25to29.TabIndex = 7363
        Me.VMMC_ReferredFrom_CHWs_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_30to34.Name = "VMMC_ReferredFrom_CHWs_30to34"
        Me.VMMC_ReferredFrom_CHWs_30to34.TabIndex = 7364
        Me.VMMC_ReferredFrom_CHWs_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_35to39.Name = "VMMC_ReferredFrom_CHWs_35to39"
        Me.VMMC_ReferredFrom_CHWs_35to39.TabIndex = 7365
        Me.VMMC_ReferredFrom_CHWs_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_40to44.Name = "VMMC_ReferredFrom_CHWs_40to44"
        Me.VMMC_ReferredFrom_CHWs_40to44.TabIndex = 7366
        Me.VMMC_ReferredFrom_CHWs_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_45to49.Name = "VMMC_ReferredFrom_CHWs_45to49"
        Me.VMMC_ReferredFrom_CHWs_45to49.TabIndex = 7367
        Me.VMMC_ReferredFrom_CHWs_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_50Plus.Name = "VMMC_ReferredFrom_CHWs_50Plus"
        Me.VMMC_ReferredFrom_CHWs_50Plus.TabIndex = 7368
        Me.VMMC_ReferredFrom_CHWs_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_CHWs_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_CHWs_Total.Name = "VMMC_ReferredFrom_CHWs_Total"
        Me.VMMC_ReferredFrom_CHWs_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_CHWs_Total.TabIndex = 7369
        Me.VMMC_ReferredFrom_CHWs_Total.TabStop = False
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "37"
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "Peer advocates"
        Me.VMMC_ReferredFrom_PA_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_15to19.Name = "VMMC_ReferredFrom_PA_15to19"
        Me.VMMC_ReferredFrom_PA_15to19.TabIndex = 7371
        Me.VMMC_ReferredFrom_PA_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_20to24.Name = "VMMC_ReferredFrom_PA_20to24"
        Me.VMMC_ReferredFrom_PA_20to24.TabIndex = 7372
        Me.VMMC_ReferredFrom_PA_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_25to29.Name = "VMMC_ReferredFrom_PA_25to29"
        Me.VMMC_ReferredFrom_PA_25to29.TabIndex = 7373
        Me.VMMC_ReferredFrom_PA_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_30to34.Name = "VMMC_ReferredFrom_PA_30to34"
        Me.VMMC_ReferredFrom_PA_30to34.TabIndex = 7374
        Me.VMMC_ReferredFrom_PA_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_35to39.Name = "VMMC_ReferredFrom_PA_35to39"
        Me.VMMC_ReferredFrom_PA_35to39.TabIndex = 7375
        Me.VMMC_ReferredFrom_PA_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_40to44.Name = "VMMC_ReferredFrom_PA_40to44"
        Me.VMMC_ReferredFrom_PA_40to44.TabIndex = 7376
        Me.VMMC_ReferredFrom_PA_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_45to49.Name = "VMMC_ReferredFrom_PA_45to49"
        Me.VMMC_ReferredFrom_PA_45to49.TabIndex = 7377
        Me.VMMC_ReferredFrom_PA_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_50Plus.Name = "VMMC_ReferredFrom_PA_50Plus"
        Me.VMMC_ReferredFrom_PA_50Plus.TabIndex = 7378
        Me.VMMC_ReferredFrom_PA_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_PA_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_PA_Total.Name = "VMMC_ReferredFrom_PA_Total"
        Me.VMMC_ReferredFrom_PA_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_PA_Total.TabIndex = 7379
        Me.VMMC_ReferredFrom_PA_Total.TabStop = False
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Name = "Label103"
        Me.Label103.Text = "38"
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Name = "Label104"
        Me.Label104.Text = "Escort/community"
        Me.VMMC_ReferredFrom_EC_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_15to19.Name = "VMMC_ReferredFrom_EC_15to19"
        Me.VMMC_ReferredFrom_EC_15to19.TabIndex = 7381
        Me.VMMC_ReferredFrom_EC_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_20to24.Name = "VMMC_ReferredFrom_EC_20to24"
        Me.VMMC_ReferredFrom_EC_20to24.TabIndex = 7382
        Me.VMMC_ReferredFrom_EC_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_25to29.Name = "VMMC_ReferredFrom_EC_25to29"
        Me.VMMC_ReferredFrom_EC_25to29.TabIndex = 7383
        Me.VMMC_ReferredFrom_EC_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_30to34.Name = "VMMC_ReferredFrom_EC_30to34"
        Me.VMMC_ReferredFrom_EC_30to34.TabIndex = 7384
        Me.VMMC_ReferredFrom_EC_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_35to39.Name = "VMMC_ReferredFrom_EC_35to39"
        Me.VMMC_ReferredFrom_EC_35to39.TabIndex = 7385
        Me.VMMC_ReferredFrom_EC_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_40to44.Name = "VMMC_ReferredFrom_EC_40to44"
        Me.VMMC_ReferredFrom_EC_40to44.TabIndex = 7386
        Me.VMMC_ReferredFrom_EC_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_45to49.Name = "VMMC_ReferredFrom_EC_45to49"
        Me.VMMC_ReferredFrom_EC_45to49.TabIndex = 7387
        Me.VMMC_ReferredFrom_EC_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_50Plus.Name = "VMMC_ReferredFrom_EC_50Plus"
        Me.VMMC_ReferredFrom_EC_50Plus.TabIndex = 7388
        Me.VMMC_ReferredFrom_EC_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_EC_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_EC_Total.Name = "VMMC_ReferredFrom_EC_Total"
        Me.VMMC_ReferredFrom_EC_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_EC_Total.TabIndex = 7389
        Me.VMMC_ReferredFrom_EC_Total.TabStop = False
        Me.Label105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label105.Name = "Label105"
        Me.Label105.Text = "39"
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Name = "Label106"
        Me.Label106.Text = "Boda boda riders"
        Me.VMMC_ReferredFrom_BodaBoda_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_15to19.Name = "VMMC_ReferredFrom_BodaBoda_15to19"
        Me.VMMC_ReferredFrom_BodaBoda_15to19.TabIndex = 7391
        Me.VMMC_ReferredFrom_BodaBoda_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_20to24.Name = "VMMC_ReferredFrom_BodaBoda_20to24"
        Me.VMMC_ReferredFrom_BodaBoda_20to24.TabIndex = 7392
        Me.VMMC_ReferredFrom_BodaBoda_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_25to29.Name = "VMMC_ReferredFrom_BodaBoda_25to29"
        Me.VMMC_ReferredFrom_BodaBoda_25to29.TabIndex = 7393
        Me.VMMC_ReferredFrom_BodaBoda_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_30to34.Name = "VMMC_ReferredFrom_BodaBoda_30to34"
        Me.VMMC_ReferredFrom_BodaBoda_30to34.TabIndex = 7394
        Me.VMMC_ReferredFrom_BodaBoda_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_35to39.Name = "VMMC_ReferredFrom_BodaBoda_35to39"
        Me.VMMC_ReferredFrom_BodaBoda_35to39.TabIndex = 7395
        Me.VMMC_ReferredFrom_BodaBoda_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_40to44.Name = "VMMC_ReferredFrom_BodaBoda_40to44"
        Me.VMMC_ReferredFrom_BodaBoda_40to44.TabIndex = 7396
        Me.VMMC_ReferredFrom_BodaBoda_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_45to49.Name = "VMMC_ReferredFrom_BodaBoda_45to49"
        Me.VMMC_ReferredFrom_BodaBoda_45to49.TabIndex = 7397
        Me.VMMC_ReferredFrom_BodaBoda_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_50Plus.Name = "VMMC_ReferredFrom_BodaBoda_50Plus"
        Me.VMMC_ReferredFrom_BodaBoda_50Plus.TabIndex = 7398
        Me.VMMC_ReferredFrom_BodaBoda_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_BodaBoda_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_BodaBoda_Total.Name = "VMMC_ReferredFrom_BodaBoda_Total"
        Me.VMMC_ReferredFrom_BodaBoda_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_BodaBoda_Total.TabIndex = 7399
        Me.VMMC_ReferredFrom_BodaBoda_Total.TabStop = False
        Me.Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label107.Name = "Label107"
        Me.Label107.Text = "40"
        Me.Label108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label108.Name = "Label108"
        Me.Label108.Text = "MC provider"
        Me.VMMC_ReferredFrom_MCProvider_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_15to19.Name = "VMMC_ReferredFrom_MCProvider_15to19"
        Me.VMMC_ReferredFrom_MCProvider_15to19.TabIndex = 7401
        Me.VMMC_ReferredFrom_MCProvider_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_20to24.Name = "VMMC_ReferredFrom_MCProvider_20to24"
        Me.VMMC_ReferredFrom_MCProvider_20to24.TabIndex = 7402
        Me.VMMC_ReferredFrom_MCProvider_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_25to29.Name = "VMMC_ReferredFrom_MCProvider_25to29"
        Me.VMMC_ReferredFrom_MCProvider_25to29.TabIndex = 7403
        Me.VMMC_ReferredFrom_MCProvider_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_30to34.Name = "VMMC_ReferredFrom_MCProvider_30to34"
        Me.VMMC_ReferredFrom_MCProvider_30to34.TabIndex = 7404
        Me.VMMC_ReferredFrom_MCProvider_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_35to39.Name = "VMMC_ReferredFrom_MCProvider_35to39"
        Me.VMMC_ReferredFrom_MCProvider_35to39.TabIndex = 7405
        Me.VMMC_ReferredFrom_MCProvider_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_40to44.Name = "VMMC_ReferredFrom_MCProvider_40to44"
        Me.VMMC_ReferredFrom_MCProvider_40to44.TabIndex = 7406
        Me.VMMC_ReferredFrom_MCProvider_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_45to49.Name = "VMMC_ReferredFrom_MCProvider_45to49"
        Me.VMMC_ReferredFrom_MCProvider_45to49.TabIndex = 7407
        Me.VMMC_ReferredFrom_MCProvider_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_50Plus.Name = "VMMC_ReferredFrom_MCProvider_50Plus"
        Me.VMMC_ReferredFrom_MCProvider_50Plus.TabIndex = 7408
        Me.VMMC_ReferredFrom_MCProvider_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_MCProvider_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_MCProvider_Total.Name = "VMMC_ReferredFrom_MCProvider_Total"
        Me.VMMC_ReferredFrom_MCProvider_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_MCProvider_Total.TabIndex = 7409
        Me.VMMC_ReferredFrom_MCProvider_Total.TabStop = False
        Me.Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label109.Name = "Label109"
        Me.Label109.Text = "41"
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label110.Name = "Label110"
        Me.Label110.Text = "Total referred"
        Me.VMMC_ReferredFrom_Total_15to19.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_15to19.Name = "VMMC_ReferredFrom_Total_15to19"
        Me.VMMC_ReferredFrom_Total_15to19.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_15to19.TabIndex = 7411
        Me.VMMC_ReferredFrom_Total_15to19.TabStop = False
        Me.VMMC_ReferredFrom_Total_20to24.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_20to24.Name = "VMMC_ReferredFrom_Total_20to24"
        Me.VMMC_ReferredFrom_Total_20to24.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_20to24.TabIndex = 7412
        Me.VMMC_ReferredFrom_Total_20to24.TabStop = False
        Me.VMMC_ReferredFrom_Total_25to29.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_25to29.Name = "VMMC_ReferredFrom_Total_25to29"
        Me.VMMC_ReferredFrom_Total_25to29.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_25to29.TabIndex = 7413
        Me.VMMC_ReferredFrom_Total_25to29.TabStop = False
        Me.VMMC_ReferredFrom_Total_30to34.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_30to34.Name = "VMMC_ReferredFrom_Total_30to34"
        Me.VMMC_ReferredFrom_Total_30to34.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_30to34.TabIndex = 7414
        Me.VMMC_ReferredFrom_Total_30to34.TabStop = False
        Me.VMMC_ReferredFrom_Total_35to39.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_35to39.Name = "VMMC_ReferredFrom_Total_35to39"
        Me.VMMC_ReferredFrom_Total_35to39.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_35to39.TabIndex = 7415
        Me.VMMC_ReferredFrom_Total_35to39.TabStop = False
        Me.VMMC_ReferredFrom_Total_40to44.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_40to44.Name = "VMMC_ReferredFrom_Total_40to44"
        Me.VMMC_ReferredFrom_Total_40to44.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_40to44.TabIndex = 7416
        Me.VMMC_ReferredFrom_Total_40to44.TabStop = False
        Me.VMMC_ReferredFrom_Total_45to49.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_45to49.Name = "VMMC_ReferredFrom_Total_45to49"
        Me.VMMC_ReferredFrom_Total_45to49.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_45to49.TabIndex = 7417
        Me.VMMC_ReferredFrom_Total_45to49.TabStop = False
        Me.VMMC_ReferredFrom_Total_50Plus.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_50Plus.Name = "VMMC_ReferredFrom_Total_50Plus"
        Me.VMMC_ReferredFrom_Total_50Plus.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_50Plus.TabIndex = 7418
        Me.VMMC_ReferredFrom_Total_50Plus.TabStop = False
        Me.VMMC_ReferredFrom_Total_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredFrom_Total_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredFrom_Total_Total.Name = "VMMC_ReferredFrom_Total_Total"
        Me.VMMC_ReferredFrom_Total_Total.ReadOnly = True
        Me.VMMC_ReferredFrom_Total_Total.TabIndex = 7419
        Me.VMMC_ReferredFrom_Total_Total.TabStop = False
        Me.Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label111.Name = "Label111"
        Me.Label111.Padding = New System.Windows.Forms.Padding(0)
        Me.Label111.Text = "Referred to"
        Me.Label112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label112.Name = "Label112"
        Me.Label112.Text = "42"
        Me.Label113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label113.Name = "Label113"
        Me.Label113.Text = "STI services"
        Me.VMMC_ReferredTo_STI_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_15to19.Name = "VMMC_ReferredTo_STI_15to19"
        Me.VMMC_ReferredTo_STI_15to19.TabIndex = 7421
        Me.VMMC_ReferredTo_STI_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_20to24.Name = "VMMC_ReferredTo_STI_20to24"
        Me.VMMC_ReferredTo_STI_20to24.TabIndex = 7422
        Me.VMMC_ReferredTo_STI_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_25to29.Name = "VMMC_ReferredTo_STI_25to29"
        Me.VMMC_ReferredTo_STI_25to29.TabIndex = 7423
        Me.VMMC_ReferredTo_STI_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_30to34.Name = "VMMC_ReferredTo_STI_30to34"
        Me.VMMC_ReferredTo_STI_30to34.TabIndex = 7424
        Me.VMMC_ReferredTo_STI_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_35to39.Name = "VMMC_ReferredTo_STI_35to39"
        Me.VMMC_ReferredTo_STI_35to39.TabIndex = 7425
        Me.VMMC_ReferredTo_STI_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_40to44.Name = "VMMC_ReferredTo_STI_40to44"
        Me.VMMC_ReferredTo_STI_40to44.TabIndex = 7426
        Me.VMMC_ReferredTo_STI_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_45to49.Name = "VMMC_ReferredTo_STI_45to49"
        Me.VMMC_ReferredTo_STI_45to49.TabIndex = 7427
        Me.VMMC_ReferredTo_STI_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_50Plus.Name = "VMMC_ReferredTo_STI_50Plus"
        Me.VMMC_ReferredTo_STI_50Plus.TabIndex = 7428
        Me.VMMC_ReferredTo_STI_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredTo_STI_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_STI_Total.Name = "VMMC_ReferredTo_STI_Total"
        Me.VMMC_ReferredTo_STI_Total.ReadOnly = True
        Me.VMMC_ReferredTo_STI_Total.TabIndex = 7429
        Me.VMMC_ReferredTo_STI_Total.TabStop = False
        Me.Label114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label114.Name = "Label114"
        Me.Label114.Text = "43"
        Me.Label115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label115.Name = "Label115"
        Me.Label115.Text = "Other medical services"
        Me.VMMC_ReferredTo_OtherMedical_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_15to19.Name = "VMMC_ReferredTo_OtherMedical_15to19"
        Me.VMMC_ReferredTo_OtherMedical_15to19.TabIndex = 7431
        Me.VMMC_ReferredTo_OtherMedical_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_20to24.Name = "VMMC_ReferredTo_OtherMedical_20to24"
        Me.VMMC_ReferredTo_OtherMedical_20to24.TabIndex = 7432
        Me.VMMC_ReferredTo_OtherMedical_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_25to29.Name = "VMMC_ReferredTo_OtherMedical_25to29"
        Me.VMMC_ReferredTo_OtherMedical_25to29.TabIndex = 7433
        Me.VMMC_ReferredTo_OtherMedical_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_30to34.Name = "VMMC_ReferredTo_OtherMedical_30to34"
        Me.VMMC_ReferredTo_OtherMedical_30to34.TabIndex = 7434
        Me.VMMC_ReferredTo_OtherMedical_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_35to39.Name = "VMMC_ReferredTo_OtherMedical_35to39"
        Me.VMMC_ReferredTo_OtherMedical_35to39.TabIndex = 7435
        Me.VMMC_ReferredTo_OtherMedical_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_40to44.Name = "VMMC_ReferredTo_OtherMedical_40to44"
        Me.VMMC_ReferredTo_OtherMedical_40to44.TabIndex = 7436
        Me.VMMC_ReferredTo_OtherMedical_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_45to49.Name = "VMMC_ReferredTo_OtherMedical_45to49"
        Me.VMMC_ReferredTo_OtherMedical_45to49.TabIndex = 7437
        Me.VMMC_ReferredTo_OtherMedical_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_50Plus.Name = "VMMC_ReferredTo_OtherMedical_50Plus"
        Me.VMMC_ReferredTo_OtherMedical_50Plus.TabIndex = 7438
        Me.VMMC_ReferredTo_OtherMedical_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredTo_OtherMedical_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_OtherMedical_Total.Name = "VMMC_ReferredTo_OtherMedical_Total"
        Me.VMMC_ReferredTo_OtherMedical_Total.ReadOnly = True
        Me.VMMC_ReferredTo_OtherMedical_Total.TabIndex = 7439
        Me.VMMC_ReferredTo_OtherMedical_Total.TabStop = False
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label116.Name = "Label116"
        Me.Label116.Text = "44"
        Me.Label117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label117.Name = "Label117"
        Me.Label117.Text = "Psychosocial support"
        Me.VMMC_ReferredTo_Psychosocial_15to19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_15to19.Name = "VMMC_ReferredTo_Psychosocial_15to19"
        Me.VMMC_ReferredTo_Psychosocial_15to19.TabIndex = 7441
        Me.VMMC_ReferredTo_Psychosocial_20to24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_20to24.Name = "VMMC_ReferredTo_Psychosocial_20to24"
        Me.VMMC_ReferredTo_Psychosocial_20to24.TabIndex = 7442
        Me.VMMC_ReferredTo_Psychosocial_25to29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_25to29.Name = "VMMC_ReferredTo_Psychosocial_25to29"
        Me.VMMC_ReferredTo_Psychosocial_25to29.TabIndex = 7443
        Me.VMMC_ReferredTo_Psychosocial_30to34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_30to34.Name = "VMMC_ReferredTo_Psychosocial_30to34"
        Me.VMMC_ReferredTo_Psychosocial_30to34.TabIndex = 7444
        Me.VMMC_ReferredTo_Psychosocial_35to39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_35to39.Name = "VMMC_ReferredTo_Psychosocial_35to39"
        Me.VMMC_ReferredTo_Psychosocial_35to39.TabIndex = 7445
        Me.VMMC_ReferredTo_Psychosocial_40to44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_40to44.Name = "VMMC_ReferredTo_Psychosocial_40to44"
        Me.VMMC_ReferredTo_Psychosocial_40to44.TabIndex = 7446
        Me.VMMC_ReferredTo_Psychosocial_45to49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_45to49.Name = "VMMC_ReferredTo_Psychosocial_45to49"
        Me.VMMC_ReferredTo_Psychosocial_45to49.TabIndex = 7447
        Me.VMMC_ReferredTo_Psychosocial_50Plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_50Plus.Name = "VMMC_ReferredTo_Psychosocial_50Plus"
        Me.VMMC_ReferredTo_Psychosocial_50Plus.TabIndex = 7448
        Me.VMMC_ReferredTo_Psychosocial_Total.BackColor = System.Drawing.Color.LightYellow
        Me.VMMC_ReferredTo_Psychosocial_Total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VMMC_ReferredTo_Psychosocial_Total.Name = "VMMC_ReferredTo_Psychosocial_Total"
        Me.VMMC_ReferredTo_Psychosocial_Total.ReadOnly = True
        Me.VMMC_ReferredTo_Psychosocial_Total.TabIndex = 7449
        Me.VMMC_ReferredTo_Psychosocial_Total.TabStop = False
        '
        'frmMC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1272, 601)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Name = "frmMC"
        Me.Text = "Male Circumcision"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboRegion As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRegionID As System.Windows.Forms.TextBox
    Friend WithEvents txtDistrictID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboFacility As System.Windows.Forms.ComboBox
    Friend WithEvents txtFacilityID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboQuater As System.Windows.Forms.ComboBox
    Friend WithEvents ComboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Surgical_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Surgical_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Surgical_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Surgical_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Surgical_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Surgical_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Surgical_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Surgical_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Surgical_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Device_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Device_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Device_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Device_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Device_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Device_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Device_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Device_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Device_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Screen_HTS_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Screen_HTS_Elig_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Elig_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Elig_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Elig_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Elig_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Elig_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Elig_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Elig_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Screen_HTS_Elig_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents VMMC_HTS_TST_NEG_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_NEG_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_NEG_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_NEG_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_NEG_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_NEG_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_NEG_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_NEG_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_NEG_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents VMMC_HTS_TST_POS_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_POS_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_POS_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_POS_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_POS_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_POS_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_POS_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_POS_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_TST_POS_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents VMMC_HTS_Known_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Known_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Known_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Known_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Known_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Known_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Known_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Known_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Known_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents VMMC_HTS_Refused_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Refused_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Refused_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Refused_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Refused_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Refused_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Refused_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Refused_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_HTS_Refused_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredCTC_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredCTC_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredCTC_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredCTC_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredCTC_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredCTC_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredCTC_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredCTC_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredCTC_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents VMMC_EnrolledCTC_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_EnrolledCTC_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_EnrolledCTC_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_EnrolledCTC_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_EnrolledCTC_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_EnrolledCTC_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_EnrolledCTC_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_EnrolledCTC_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_EnrolledCTC_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Moderate_Infection_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Infection_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Infection_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Infection_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Infection_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Infection_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Infection_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Infection_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Infection_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Moderate_Swelling_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Swelling_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Swelling_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Swelling_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Swelling_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Swelling_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Swelling_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Swelling_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Swelling_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_bleeding_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Delayed_wound_healing_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Insufficient_skin_removal_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Excessive_skin_removal_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Moderate_Pain_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Pain_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Pain_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Pain_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Pain_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Pain_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Pain_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Pain_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Moderate_Pain_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Severe_Infection_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Infection_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Infection_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Infection_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Infection_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Infection_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Infection_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Infection_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Infection_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Severe_Swelling_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Swelling_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Swelling_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Swelling_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Swelling_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Swelling_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Swelling_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Swelling_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Swelling_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Severe_Excessive_bleeding_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_bleeding_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_bleeding_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_bleeding_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_bleeding_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_bleeding_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_bleeding_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_bleeding_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_bleeding_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Delayed_wound_healing_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Insufficient_skin_removal_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Excessive_skin_removal_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Severe_Pain_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Pain_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Pain_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Pain_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Pain_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Pain_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Pain_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Pain_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Severe_Pain_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Mild_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Mild_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Mild_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Mild_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Mild_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Mild_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Mild_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Mild_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Mild_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Followup1stwithin48HRS_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stwithin48HRS_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stwithin48HRS_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stwithin48HRS_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stwithin48HRS_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stwithin48HRS_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stwithin48HRS_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stwithin48HRS_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stwithin48HRS_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Followup1stMore48HRS_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stMore48HRS_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stMore48HRS_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stMore48HRS_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stMore48HRS_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stMore48HRS_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stMore48HRS_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stMore48HRS_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stMore48HRS_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Followup1stTotal48HRS_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stTotal48HRS_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stTotal48HRS_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stTotal48HRS_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stTotal48HRS_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stTotal48HRS_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stTotal48HRS_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stTotal48HRS_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup1stTotal48HRS_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Followup2ndWithin7days_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndWithin7days_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndWithin7days_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndWithin7days_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndWithin7days_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndWithin7days_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndWithin7days_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndWithin7days_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndWithin7days_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Followup2ndMore7days_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndMore7days_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndMore7days_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndMore7days_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndMore7days_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndMore7days_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndMore7days_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndMore7days_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndMore7days_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents VMMC_Followup2ndTotal7days_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndTotal7days_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndTotal7days_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndTotal7days_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndTotal7days_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndTotal7days_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndTotal7days_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndTotal7days_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_Followup2ndTotal7days_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Self_Referral_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_OPD_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_OPD_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_OPD_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_OPD_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_OPD_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_OPD_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_OPD_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_OPD_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_OPD_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_IPD_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_IPD_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_IPD_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_IPD_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_IPD_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_IPD_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_IPD_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_IPD_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_IPD_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_CITC_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CITC_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CITC_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CITC_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CITC_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CITC_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CITC_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CITC_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CITC_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_CHWs_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CHWs_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CHWs_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CHWs_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CHWs_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CHWs_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CHWs_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CHWs_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_CHWs_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_PA_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_PA_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_PA_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_PA_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_PA_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_PA_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_PA_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_PA_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_PA_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_EC_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_EC_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_EC_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_EC_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_EC_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_EC_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_EC_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_EC_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_EC_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_BodaBoda_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_MCProvider_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_MCProvider_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_MCProvider_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_MCProvider_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_MCProvider_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_MCProvider_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_MCProvider_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_MCProvider_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_MCProvider_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredFrom_Total_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Total_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Total_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Total_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Total_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Total_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Total_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Total_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredFrom_Total_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredTo_STI_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_STI_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_STI_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_STI_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_STI_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_STI_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_STI_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_STI_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_STI_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredTo_OtherMedical_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_OtherMedical_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_OtherMedical_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_OtherMedical_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_OtherMedical_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_OtherMedical_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_OtherMedical_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_OtherMedical_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_OtherMedical_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents VMMC_ReferredTo_Psychosocial_15to19 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_Psychosocial_20to24 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_Psychosocial_25to29 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_Psychosocial_30to34 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_Psychosocial_35to39 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_Psychosocial_40to44 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_Psychosocial_45to49 As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_Psychosocial_50Plus As System.Windows.Forms.TextBox
    Friend WithEvents VMMC_ReferredTo_Psychosocial_Total As System.Windows.Forms.TextBox
End Class
