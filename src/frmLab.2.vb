' Keeps the lab form's panels in step with a region, district, facility, quarter and year
' selection. Picking a region clears the district and facility, refills the district list and
' refreshes the four table panels. Picking a district does the same one level down. Picking a
' facility sets the facility ID that the panels read. Every handler refreshes the panels through
' ViewData using the current facility ID, quarter and year, and the facility, year and quarter
' handlers also call APR.
Partial Public Class frmLab
    Inherits System.Windows.Forms.Form

    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = vbNullString
        ' Until frmLoaded is True, a region change only clears the dependent fields, so selection
        ' events raised during loading neither fill districts nor refresh panels.
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ' txtFacilityID was cleared above, so these refreshes run with an empty facility ID.
            ViewData(TableLayoutPanel3, POS_LAB, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel7, POS_PT, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, POS_VL, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_VL, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = vbNullString
        ' A blank district name skips reading SelectedValue and every refresh, leaving the fields
        ' just cleared.
        If ComboDistrict.Text <> vbNullString Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ' Facilities are filtered by both region and district, so txtRegionID must already
            ' hold the value set by the region handler.
            FillComboboxFacilityALL(ComboFacility, txtRegionID.Text, txtDistrictID.Text)
            ViewData(TableLayoutPanel3, POS_LAB, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel7, POS_PT, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, POS_VL, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_VL, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = vbNullString
        txtFacilityID1.Text = vbNullString
        If ComboFacility.Text <> vbNullString Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewData(TableLayoutPanel3, POS_LAB, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel7, POS_PT, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, POS_VL, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_VL, txtFacilityID, ComboQuater, ComboYear)
            If TabControl1.SelectedTab.Name = "HVLCase" Then
                If txtFacilityID1.Text <> "" Then
                    FillComboboxPatientid(ComboPatients, txtFacilityID1)
                End If
            End If
        End If
        ' APR runs even when no facility is chosen.
        APR()

    End Sub

    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged
        ViewData(TableLayoutPanel3, POS_LAB, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel7, POS_PT, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel1, POS_VL, txtFacilityID, ComboQuater, ComboYear)
        ' Year changes clear nothing; APR runs between the third and fourth panel refresh.
        APR()
        ViewData(TableLayoutPanel2, POS_VL, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel3, POS_LAB, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel7, POS_PT, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel1, POS_VL, txtFacilityID, ComboQuater, ComboYear)
        APR()
        ViewData(TableLayoutPanel2, POS_VL, txtFacilityID, ComboQuater, ComboYear)
    End Sub

End Class
