' Drives a data-entry form keyed by region, district, facility, year and quarter. The three
' location combos cascade. Each change clears the lower levels and stores the chosen value in an
' ID text box. It then refills the next combo and calls ViewData with TableLayoutPanel3, POS_BEM,
' txtFacilityID and the quarter and year combos. Year and quarter changes call ViewData directly
' with the same arguments. Every BEM entry box shares one KeyPress handler that lets TrapKey veto
' keystrokes, and Button1 opens frmSendSMS as a modal dialog.
Option Explicit On
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic
Imports QuabeTec.ModAnalysis
Imports QuabeTec.ModAllPrograms

Partial Public Class frmBEM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These control fields are declared WithEvents so the Handles clauses below can bind to them,
    ''' and each BEM text box here is also listed in the shared KeyPress filter.
    ''' </summary>
    Friend WithEvents BEM05_COL2_6 As System.Windows.Forms.TextBox
    Friend WithEvents BEM05_COL2_7 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents BEM041_1 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_2 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_3 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_4 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_5 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_6 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents BEM042_1 As System.Windows.Forms.TextBox
    Friend WithEvents BEM042_3 As System.Windows.Forms.TextBox
    Friend WithEvents BEM042_4 As System.Windows.Forms.TextBox
    Friend WithEvents BEM042_5 As System.Windows.Forms.TextBox
    Friend WithEvents BEM042_6 As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents BEM042_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents BEM041_7 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_8 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_9 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_10 As System.Windows.Forms.TextBox
    Friend WithEvents BEM041_11 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

#Region " Combo "
    ''' <summary>
    ''' The district and facility IDs and combo texts are cleared first so that no lower-level
    ''' choice from the previous region survives. The lookup only runs while frmLoaded is True;
    ''' otherwise the event just leaves every ID box empty.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboRegion.SelectedIndexChanged

        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing
        If frmLoaded = True Then
            ' txtRegionID must be filled before the district combo is refilled, because the
            ' district handler later reads it when loading facilities.
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            Call FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ViewData(TableLayoutPanel3, POS_BEM, txtFacilityID, ComboQuater, ComboYear)
        End If

    End Sub
    ''' <summary>
    ''' Clears the facility level before reading the new district so that a facility from another
    ''' district cannot stay selected.
    ''' </summary>
    Private Sub ComboDistrict_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboDistrict.SelectedIndexChanged

        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' In VB an empty string compares equal to Nothing, so this guard treats a blank combo text
        ' as no selection and skips reading SelectedValue.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ' Facilities are loaded from both the region ID stored by the region handler and this
            ' district ID, so a region has to be chosen first.
            Call FillComboboxFacilityALL_BeMONC(ComboFacility, txtRegionID.Text, txtDistrictID.Text)
            ViewData(TableLayoutPanel3, POS_BEM, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    ''' <summary>
    ''' ViewData receives txtFacilityID rather than the combo, so the value written here is what it
    ''' gets; a blank facility text leaves the box empty.
    ''' </summary>
    Private Sub ComboFacility_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewData(TableLayoutPanel3, POS_BEM, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    ''' <summary>
    ''' Year and quarter changes leave the location IDs alone and re-run ViewData with whatever
    ''' facility ID is currently stored, which may be empty.
    ''' </summary>
    Private Sub ComboYear_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboYear.SelectedIndexChanged
        ViewData(TableLayoutPanel3, POS_BEM, txtFacilityID, ComboQuater, ComboYear)
    End Sub
    Private Sub ComboQuater_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel3, POS_BEM, txtFacilityID, ComboQuater, ComboYear)
    End Sub
#End Region

#Region "Save BeMoNC"
    Private Sub BEM01_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles _
    BEM01_1.KeyPress, BEM01_2.KeyPress, BEM01_3.KeyPress, BEM01_4.KeyPress, BEM01_5.KeyPress, BEM01_6.KeyPress,
    BEM01_7.KeyPress, BEM01_8.KeyPress, BEM01_9.KeyPress, BEM01_10.KeyPress, BEM01_11.KeyPress, BEMC01_12.KeyPress,
    BEM01_13.KeyPress, BEM01_14.KeyPress, BEM01_15.KeyPress, BEM01_16.KeyPress, BEM01_17.KeyPress, BEM01_18.KeyPress,
    BEM01_19.KeyPress, BEM02_1.KeyPress, BEM02_2.KeyPress, BEM02_3.KeyPress, BEM02_4.KeyPress, BEM02_5.KeyPress,
    BEM02_6.KeyPress, BEM02_7.KeyPress, BEM02_8.KeyPress, BEM02_9.KeyPress, BEM02_10.KeyPress, BEM02_11.KeyPress,
    BEM02_12.KeyPress, BEM02_13.KeyPress, BEM02_14.KeyPress, BEM02_15.KeyPress, BEM02_16.KeyPress, BEM02_17.KeyPress,
    BEM02_18.KeyPress, BEM03_1.KeyPress, BEM03_2.KeyPress, BEM03_3.KeyPress, BEM03_4.KeyPress, BEM03_5.KeyPress,
    BEM03_6.KeyPress, BEM03_7.KeyPress, BEM03_8.KeyPress, BEM03_9.KeyPress, BEM03_10.KeyPress, BEM03_11.KeyPress,
    BEM03_12.KeyPress, BEM03_13.KeyPress, BEM03_14.KeyPress, BEM03_15.KeyPress, BEM03_16.KeyPress, BEM03_17.KeyPress,
    BEM04_1.KeyPress, BEM04_2.KeyPress, BEM04_3.KeyPress, BEM04_4.KeyPress, BEM04_5.KeyPress, BEM04_6.KeyPress,
    BEM04_7.KeyPress, BEM04_8.KeyPress, BEM04_9.KeyPress, BEM04_10.KeyPress, BEM04_11.KeyPress, BEM05_COL1_1.KeyPress,
    BEM05_COL1_3.KeyPress, BEM05_COL1_2.KeyPress, BEM05_COL1_4.KeyPress, BEM05_COL1_5.KeyPress, BEM05_COL1_6.KeyPress,
    BEM05_COL1_7.KeyPress, BEM05_COL2_1.KeyPress, BEM05_COL2_2.KeyPress, BEM05_COL2_3.KeyPress, BEM05_COL2_4.KeyPress,
    BEM05_COL2_5.KeyPress, BEM05_COL2_6.KeyPress, BEM05_COL2_7.KeyPress, BEM041_1.KeyPress, BEM041_2.KeyPress,
    BEM041_3.KeyPress, BEM041_4.KeyPress, BEM041_5.KeyPress, BEM041_6.KeyPress, BEM042_1.KeyPress, BEM042_3.KeyPress,
    BEM042_4.KeyPress, BEM042_5.KeyPress, BEM042_6.KeyPress, BEM042_2.KeyPress, BEM041_7.KeyPress, BEM041_8.KeyPress,
    BEM041_9.KeyPress, BEM041_10.KeyPress, BEM041_11.KeyPress

        ' Asc gives the character code of the pressed key. When TrapKey returns True, setting
        ' Handled keeps the character out of the text box, so this one line filters input for
        ' every box in the Handles list. For example, if TrapKey returned True for code 65, typing
        ' A in BEM01_1 would leave the box unchanged.
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub
#End Region

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' ShowDialog blocks this form until the SMS window is closed.
        frmSendSMS.ShowDialog()
    End Sub

    Private Sub frmBEM_Load(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

End Class
