''' <summary>
''' Cascades region, district and facility pickers and redraws TableLayoutPanel1 through ViewData,
''' passing POS_Monthly, txtFacilityID and the quarter and year lists. Each pick clears the levels
''' beneath it, stores its SelectedValue in its ID box and refills the next list. As a result,
''' ViewData sees an empty facility ID until a facility is picked. Year and quarter changes share
''' one handler that only redraws.
''' </summary>
Public Class frmMonthly
    Private Sub ComboRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ViewData(TableLayoutPanel1, POS_Monthly, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' In VB an empty Text equals Nothing, so this skips any run where the box shows no text,
        ' as after the region handler blanks it.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            FillComboboxFacility(ComboFacility, txtDistrictID.Text, POS_Monthly)
            ViewData(TableLayoutPanel1, POS_Monthly, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewData(TableLayoutPanel1, POS_Monthly, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboYear.SelectedIndexChanged, ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel1, POS_Monthly, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub Monthly_TX_NEW_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Monthly_TX_NEW.KeyPress, Monthly_TX_CURR.KeyPress,
        Monthly_TX_ML.KeyPress, Monthly_TX_RTT.KeyPress, Monthly_VL_Tested.KeyPress, Monthly_VL_Suppressed.KeyPress
        ' TrapKey gets the character code as text, e.g. "56" for the key 8; a True result marks
        ' the key handled, so it is not typed.
        e.Handled = TrapKey(CStr(Asc(e.KeyChar)))
    End Sub
End Class
