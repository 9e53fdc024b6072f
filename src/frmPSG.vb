''' <summary>
''' Keeps a cascading region, district and facility selection and refreshes the data panel when that
''' selection, the year or the quarter changes. Picking a region clears everything below it and
''' fills the district list. Picking a district fills the facility list. Picking a facility, year or
''' quarter only refreshes. The hidden ID text boxes hold the chosen keys between handlers, and
''' txtFacilityID is the one ViewData gets. One shared KeyPress handler filters typing in every PSG
''' entry box.
''' </summary>
Public Class frmPSG
    Private Sub ComboRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboRegion.SelectedIndexChanged
        'populate
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""

        txtRegionID.Text = Nothing
        ' Until ModAllPrograms.frmLoaded is True, this handler only clears the fields and reads no
        ' SelectedValue.
        If ModAllPrograms.frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            ModSetup.FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ' The refresh runs with txtFacilityID already emptied above, so it is asked for data
            ' with no facility selected.
            ModAllPrograms.ViewData(TableLayoutPanel3, ModAllPrograms.POS_PSG, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""

        txtDistrictID.Text = Nothing
        ' An empty district text skips the lookup, so a cleared combo leaves txtDistrictID empty
        ' and fills no facility list.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ModSetup.FillComboboxFacility(ComboFacility, txtDistrictID.Text, 67)
            ModAllPrograms.ViewData(TableLayoutPanel3, ModAllPrograms.POS_PSG, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        ' As with districts, a blank facility text leaves txtFacilityID empty and triggers no
        ' refresh.
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ModAllPrograms.ViewData(TableLayoutPanel3, ModAllPrograms.POS_PSG, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboYear.SelectedIndexChanged
        ModAllPrograms.ViewData(TableLayoutPanel3, ModAllPrograms.POS_PSG, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub ComboQuater_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboQuater.SelectedIndexChanged
        ModAllPrograms.ViewData(TableLayoutPanel3, ModAllPrograms.POS_PSG, txtFacilityID, ComboQuater, ComboYear)

    End Sub


    Private Sub PSG1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PSG1.KeyPress, PSG21_1mo.KeyPress, PSG21_2mo.KeyPress, PSG21_3mo.KeyPress, PSG22_1mo.KeyPress, PSG22_2mo.KeyPress, PSG22_3mo.KeyPress, PSG23_1mo.KeyPress, PSG23_2mo.KeyPress, PSG23_3mo.KeyPress, PSG24_1mo.KeyPress, PSG24_2mo.KeyPress, PSG24_3mo.KeyPress, PSG25_1mo.KeyPress, PSG25_2mo.KeyPress, PSG25_3mo.KeyPress, PSG2Total_1mo.KeyPress, PSGTotal_2mo.KeyPress, PSGTotal_3mo.KeyPress, PSG31_1mo.KeyPress, PSG31_2mo.KeyPress, PSG31_3mo.KeyPress, PSG32_1mo.KeyPress, PSG32_2mo.KeyPress, PSG32_3mo.KeyPress, PSG33_1mo.KeyPress, PSG33_2mo.KeyPress, PSG33_3mo.KeyPress, PSG34_1mo.KeyPress, PSG34_2mo.KeyPress, PSG34_3mo.KeyPress, PSG35_1mo.KeyPress, PSG35_2mo.KeyPress, PSG35_3mo.KeyPress, PSG41_1mo.KeyPress, PSG41_2mo.KeyPress, PSG41_3mo.KeyPress, PSG42_1mo.KeyPress, PSG42_2mo.KeyPress, PSG42_3mo.KeyPress, PSG43_1mo.KeyPress, PSG43_2mo.KeyPress, PSG43_3mo.KeyPress, PSG44_1mo.KeyPress, PSG44_2mo.KeyPress, PSG44_3mo.KeyPress, PSG5.KeyPress, PSG6a1.KeyPress, PSG6a2.KeyPress, PSG6a3.KeyPress, PSG6b1.KeyPress, PSG6b2.KeyPress, PSG6b3.KeyPress, PSG6c1.KeyPress, PSG6c2.KeyPress, PSG6c3.KeyPress, PSG7a.KeyPress, PSG7b.KeyPress
        ' The character code goes to TrapKey as a string, for example "A" becomes "65", and a True
        ' result suppresses the keystroke.
        e.Handled = ModChecks.TrapKey(CStr(Asc(e.KeyChar)))
    End Sub


End Class
