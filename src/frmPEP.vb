' Region, district and facility combo boxes act as cascading filters: each change clears the IDs
' and text below it, stores its own selected ID in a hidden text box, refills the next combo box
' and calls ViewData with the facility ID, quarter and year. Year and quarter changes call
' ViewData directly, and all the PEP entry boxes share one key filter built on TrapKey.
Partial Public Class frmPEP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downstream district and facility IDs are cleared first so stale child IDs never reach
    ''' ViewData; the rest runs only once frmLoaded is True, and until then the region ID stays
    ''' empty.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = vbNullString
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ' txtFacilityID was just emptied above, so ViewData always receives an empty facility
            ' ID here.
            ViewData(TableLayoutPanel1, POS_PEP, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = vbNullString
        ' An empty district text leaves txtDistrictID empty and skips both the facility refill and
        ' the ViewData call.
        If ComboDistrict.Text <> vbNullString Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ' The facility list is filtered by both the region ID and the district ID.
            FillComboboxFacilityALL_PEP(ComboFacility, txtRegionID.Text, txtDistrictID.Text)
            ViewData(TableLayoutPanel1, POS_PEP, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = vbNullString
        ' The same empty-text guard keeps SelectedValue from being read when no facility is
        ' chosen.
        If ComboFacility.Text <> vbNullString Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewData(TableLayoutPanel1, POS_PEP, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub


    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged
        ' Uses whatever facility ID is current, which may be empty.
        ViewData(TableLayoutPanel1, POS_PEP, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel1, POS_PEP, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub PEP01_1M_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PEP02_N.KeyPress, PEP02_C.KeyPress, PEP01_5F.KeyPress, PEP01_5M.KeyPress, PEP01_G15_F.KeyPress, PEP01_G15_M.KeyPress, PEP01_U15_F.KeyPress, PEP01_U15_M.KeyPress, PEP01_2F.KeyPress, PEP01_2M.KeyPress, PEP01_1F.KeyPress, PEP01_1M.KeyPress, PEP07_4.KeyPress, PEP07_3.KeyPress, PEP07_2.KeyPress, PEP07_1.KeyPress, PEP06_4.KeyPress, PEP06_3.KeyPress, PEP06_2.KeyPress, PEP06_1.KeyPress, PEP05_5F.KeyPress, PEP05_5M.KeyPress, PEP05_G15_F.KeyPress, PEP05_G15_M.KeyPress, PEP05_U15_F.KeyPress, PEP05_U15_M.KeyPress, PEP05_2F.KeyPress, PEP05_2M.KeyPress, PEP05_1F.KeyPress, PEP05_1M.KeyPress, PEP04_4.KeyPress, PEP04_3.KeyPress, PEP04_2.KeyPress, PEP04_1.KeyPress, PEP03_O.KeyPress, PEP03_S.KeyPress, PEP03_SN.KeyPress, PEP03_HO.KeyPress, PEP03_HP.KeyPress, PEP02_O.KeyPress, PEP02_I.KeyPress, PEP02_L.KeyPress, PEP02_H.KeyPress, PEP02_S.KeyPress, PEP02_P.KeyPress
        ' Setting e.Handled to TrapKey's result discards the keystroke whenever TrapKey returns
        ' True.
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

End Class
