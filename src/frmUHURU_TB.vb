''' <summary>
''' Cascades region, district and facility pickers, passing 212 to FillComboboxFacility and
''' ViewData. ViewData redraws tableLayoutPanel1 for the facility ID in txtFacilityID and the chosen
''' quarter and year. A region pick blanks the district and facility, and a district pick blanks the
''' facility. Each pick stores its SelectedValue in its ID box before refilling the next list. The
''' five UHURU_TB boxes filter keystrokes through TrapKey.
''' </summary>
Public Class frmUHURU_TB
    Private Sub ComboRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing
        ' Until frmLoaded is True the handler only clears the boxes, so region changes made before
        ' then load no districts and redraw nothing.
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ViewData(tableLayoutPanel1, 212, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            FillComboboxFacility(ComboFacility, txtDistrictID.Text, 212)
            ViewData(tableLayoutPanel1, 212, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        ' Both handlers above blank ComboFacility.Text, and empty text equals Nothing in VB, so
        ' those runs leave txtFacilityID empty and skip the redraw.
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewData(tableLayoutPanel1, 212, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboYear.SelectedIndexChanged, ComboQuater.SelectedIndexChanged
        ViewData(tableLayoutPanel1, 212, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub UHURU_TB_Screened_KeyPress(sender As Object, e As KeyPressEventArgs) Handles UHURU_TB_Screened.KeyPress, UHURU_TB_Presumptive.KeyPress,
        UHURU_TB_Tested.KeyPress, UHURU_TB_Diagnosed.KeyPress, UHURU_TB_Treatment.KeyPress
        e.Handled = TrapKey(CStr(Asc(e.KeyChar)))
    End Sub
End Class
