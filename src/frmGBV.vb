Partial Public Class frmGBV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' As on the other report forms: until frmLoaded is True only the clearing runs, and both tabs
    ''' (Quarter and Annual) reload under POS 44 on every selection.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        ' Lower levels are emptied first, so no district or facility ID from the previous region
        ' is left for the reloads below.
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = vbNullString
        If frmLoaded = True Then
            ' Needs a selected region, since ToString on a missing SelectedValue raises an
            ' exception. The frmLoaded check keeps this line from running before that flag is set.
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ViewData(tableLayoutPanelGBV, 44, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, 44, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = vbNullString
        ' In VB an empty string equals vbNullString, so a cleared district text, as the region
        ' handler leaves it, skips the rest.
        If ComboDistrict.Text <> vbNullString Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ' Facilities are filled from both region and district through FillComboboxFacilityALL,
            ' and no service point is passed, unlike the FillComboboxFacility calls on the other
            ' forms.
            FillComboboxFacilityALL(ComboFacility, txtRegionID.Text, txtDistrictID.Text)
            ViewData(tableLayoutPanelGBV, 44, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, 44, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        ' Cleared before the check, so an emptied facility text leaves no stale ID behind.
        txtFacilityID.Text = vbNullString
        If ComboFacility.Text <> vbNullString Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewData(tableLayoutPanelGBV, 44, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel1, 44, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves year and quarter. It has no frmLoaded check, so it reloads both panels
    ''' whenever either combo changes.
    ''' </summary>
    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged, ComboQuater.SelectedIndexChanged
        ViewData(tableLayoutPanelGBV, 44, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel1, 44, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub SexualVio_FU10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PEPService_F10to14.KeyPress, PEPService_F15to19.KeyPress, PEPService_F20to24.KeyPress, PEPService_F25to29.KeyPress, PEPService_F30to34.KeyPress, PEPService_F35to39.KeyPress, PEPService_F40to44.KeyPress, PEPService_F45to49.KeyPress, PEPService_FG50.KeyPress, PEPService_FU10.KeyPress, PEPService_M10to14.KeyPress, PEPService_M15to19.KeyPress, PEPService_M20to24.KeyPress, PEPService_M25to29.KeyPress, PEPService_M30to34.KeyPress, PEPService_M35to39.KeyPress, PEPService_M40to44.KeyPress, PEPService_M45to49.KeyPress, PEPService_MG50.KeyPress, PEPService_MU10.KeyPress, PhysicalVio_M10to14.KeyPress, PhysicalVio_M15to19.KeyPress, PhysicalVio_M20to24.KeyPress, PhysicalVio_M25to29.KeyPress, PhysicalVio_M30to34.KeyPress, PhysicalVio_MU10.KeyPress, SexualVio_F10to14.KeyPress, SexualVio_F15to19.KeyPress, SexualVio_F20to24.KeyPress, SexualVio_F25to29.KeyPress, SexualVio_F30to34.KeyPress, SexualVio_F35to39.KeyPress, SexualVio_F40to44.KeyPress, SexualVio_F45to49.KeyPress, SexualVio_FG50.KeyPress, SexualVio_FU10.KeyPress, SexualVio_M10to14.KeyPress, SexualVio_M15to19.KeyPress, SexualVio_M20to24.KeyPress, SexualVio_M25to29.KeyPress, SexualVio_M30to34.KeyPress, SexualVio_M35to39.KeyPress, SexualVio_M40to44.KeyPress, SexualVio_M45to49.KeyPress, SexualVio_MG50.KeyPress, SexualVio_MU10.KeyPress
        ' Every listed age/sex box shares this filter. The key's character code (for "7", the
        ' string "55") goes to TrapKey, and a True result discards the key. A new box must be
        ' added to the Handles list to be filtered.
        e.Handled = TrapKey(CStr(Asc(e.KeyChar)))
    End Sub

    ''' <summary>
    ''' The Annual tab's totals follow the entry boxes on every tick and on these edits.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick, SexualVio_FU10.TextChanged, GBV_PE_HTS_POS_ENROLLED_F30to34.TextChanged, GBV_PE_HTS_POS_ENROLLED_M35to39.TextChanged
        ' SumGBV runs on each timer tick, and at once on edits to only three boxes: SexualVio_FU10
        ' and two GBV_PE_HTS_POS_ENROLLED boxes. Edits in any other box reach the totals on the
        ' next tick.
        SumGBV()
    End Sub

    ''' <summary>
    ''' Age headings of the Quarter tab; a click on one does nothing.
    ''' </summary>
    Private Sub Label78_Click(sender As Object, e As EventArgs) Handles Label78.Click, Label79.Click, Label86.Click, Label87.Click, Label100.Click, Label101.Click
    End Sub
End Class
