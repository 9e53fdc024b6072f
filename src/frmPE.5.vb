' Keeps a region, district and facility selection chain and a quarter and year filter in step with
' three table layout panels. Each combo copies its SelectedValue into a matching ID text box,
' which the next combo's fill call and ViewData read. Picking a region clears the district and
' facility, picking a district clears the facility, and both refill the next list down. Every
' change reruns ViewData for all three panels with POS_PE, the facility ID, quarter and year.
Imports MySql.Data.MySqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class frmPE
    Inherits System.Windows.Forms.Form

#Region "Combo"
    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        ' The lower levels are cleared first so a facility ID from the old region is not passed to
        ' ViewData below.
        txtDistrictID.Text = "" : txtFacilityID.Text = "" : ComboFacility.Text = "" : ComboDistrict.Text = ""

        txtRegionID.Text = Nothing
        ' Until frmLoaded is set this handler only empties the IDs, so it never reads
        ' SelectedValue then.
        If frmLoaded Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString

            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)

            ViewData(TableLayoutPanel23, POS_PE, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, POS_PE, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_PE, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = "" : ComboFacility.Text = ""

        txtDistrictID.Text = Nothing
        ' VB compares a String with Nothing as with "", so this only tests that the district combo
        ' shows some text.
        If ComboDistrict.Text <> Nothing Then

            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString

            FillComboboxFacility(ComboFacility, txtDistrictID.Text, 57)

            ViewData(TableLayoutPanel23, POS_PE, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, POS_PE, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_PE, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString

            ViewData(TableLayoutPanel23, POS_PE, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, POS_PE, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_PE, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    ''' <summary>
    ''' Year and quarter only refresh the panels, reusing whatever facility ID is already in
    ''' txtFacilityID.
    ''' </summary>
    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged
        ViewData(TableLayoutPanel23, POS_PE, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel1, POS_PE, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel2, POS_PE, txtFacilityID, ComboQuater, ComboYear)
    End Sub
    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel23, POS_PE, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel1, POS_PE, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel2, POS_PE, txtFacilityID, ComboQuater, ComboYear)
    End Sub
#End Region

End Class
