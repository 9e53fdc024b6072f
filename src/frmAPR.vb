' Drives a reporting form in which region, district, facility, quarter and year selections reload
' twelve TableLayoutPanels through ViewData, each panel paired with its own position argument.
' Selections cascade: a region choice fills the district list, and a district choice fills the
' facility list. Each step first blanks the IDs and texts of the levels beneath it, so a lower key
' from the previous selection is not carried forward. The chosen keys travel as text in
' txtRegionID, txtDistrictID and txtFacilityID, and every panel refresh reads the facility key.
' Two shared KeyPress handlers pass keystrokes in the many count boxes through TrapKey, and the
' frmLoaded flag gates the region, quarter and ART maturity handlers.
Partial Public Class frmAPR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every ViewData call below reads the quarter and year combos directly, and WithEvents is what
    ''' lets the Handles clauses on ComboQuater and ComboYear attach to them.
    ''' </summary>
    Friend WithEvents ComboQuater As ComboBox
    Friend WithEvents ComboYear As ComboBox
    ''' <summary>
    ''' Holds the district's SelectedValue as text; it is the key given to FillComboboxFacility and
    ''' is cleared whenever the region or district changes.
    ''' </summary>
    Friend WithEvents txtDistrictID As TextBox
    ''' <summary>
    ''' Holds the region's SelectedValue as text; it is the key given to FillComboboxDistrict and is
    ''' reset at the start of each region change.
    ''' </summary>
    Friend WithEvents txtRegionID As TextBox

    ''' <summary>
    ''' Runs when the region changes: it clears the lower levels, reloads districts for the new
    ''' region and redraws every panel. Because txtFacilityID is blanked first, all twelve ViewData
    ''' calls here receive an empty facility key, not the facility chosen before.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        ' Clearing happens before anything else, so the district and facility keys of the previous
        ' region cannot reach the ViewData calls below.
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        ' Assigning Nothing to Text leaves the box empty, the same as the blank strings above; it
        ' is refilled only if a region is actually selected.
        txtRegionID.Text = Nothing
        ' Nothing below runs until frmLoaded is True, so a region change before that point only
        ' clears the dependent fields.
        If frmLoaded = True Then
            ' Len of empty text is 0, so a cleared region combo skips the reload, and
            ' SelectedValue is read only when some text is present.
            If Len(ComboRegion.Text) > 0 Then
                ' The region key comes from SelectedValue rather than the displayed text, and it
                ' is stored as a string for FillComboboxDistrict.
                txtRegionID.Text = ComboRegion.SelectedValue.ToString()
                ' Narrows the district list to the new region using the key just stored.
                FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
                ' Starts the twelve-panel refresh shared by the other handlers; each call pairs
                ' one panel with a position argument and reads the current facility, quarter and
                ' year controls.
                ViewData(TableLayoutPanel_ViralLoad, POS_VL, txtFacilityID, ComboQuater, ComboYear)
                ' Retention is the one panel whose position argument is not fixed: it takes
                ' ComboARTMaturity.SelectedValue converted by CInt, so it also follows the current
                ' ART maturity choice.
                ViewData(TableLayoutPanel_Retention, CInt(ComboARTMaturity.SelectedValue), txtFacilityID, ComboQuater, ComboYear)
                ViewData(TableLayoutPanel_TX_TB, POS_TX_TB, txtFacilityID, ComboQuater, ComboYear)
                ViewData(TableLayoutPanel_TB_PREV, POS_TB_PREV, txtFacilityID, ComboQuater, ComboYear)
                ViewData(TableLayoutPanel_TX_NEW_CURR, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
                ViewData(TableLayoutPanel_TX_RTT, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
                ViewData(TableLayoutPanel_TX_ML, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
                ' HVL and TPT share the literal 27, and TX_NEW_CURR, TX_RTT and TX_ML share
                ' POS_Quarterly. Changing one of these arguments here must be matched in the four
                ' other handlers that repeat this list.
                ViewData(TableLayoutPanel_HVL, 27, txtFacilityID, ComboQuater, ComboYear)
                ViewData(TableLayoutPanel_TPT, 27, txtFacilityID, ComboQuater, ComboYear)
                ViewData(TableLayoutPanel_SC_ARVDISP, 93, txtFacilityID, ComboQuater, ComboYear)
                ViewData(tableLayoutPanel_SC_CURR, 94, txtFacilityID, ComboQuater, ComboYear)


                ' TX_HTN is refreshed last; the region, district, facility, year and quarter
                ' handlers keep the same list in the same order.
                ViewData(TableLayoutPanel_TX_HTN, POS_TX_HTN, txtFacilityID, ComboQuater, ComboYear)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs when the district changes: it clears the facility level, reloads facilities for the
    ''' district and redraws all panels. Only the non-empty text test gates the work here; frmLoaded
    ''' is not checked.
    ''' </summary>
    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' In Visual Basic a String compared with Nothing is treated as the empty string, so this
        ' is a non-empty check. An empty district text leaves both IDs blank, and no panel is
        ' redrawn.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString()
            ' Fills the facility combo for this district key; the second argument, 31, is passed
            ' unchanged to FillComboboxFacility.
            FillComboboxFacility(ComboFacility, txtDistrictID.Text, 31)

            ' txtFacilityID was blanked at the top, so these calls also use an empty facility key
            ' until a facility is picked.
            ViewData(TableLayoutPanel_ViralLoad, POS_VL, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_Retention, CInt(ComboARTMaturity.SelectedValue), txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_TB, POS_TX_TB, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TB_PREV, POS_TB_PREV, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_NEW_CURR, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_RTT, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_ML, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_HVL, 27, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TPT, 27, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_SC_ARVDISP, 93, txtFacilityID, ComboQuater, ComboYear)
            ViewData(tableLayoutPanel_SC_CURR, 94, txtFacilityID, ComboQuater, ComboYear)


            ViewData(TableLayoutPanel_TX_HTN, POS_TX_HTN, txtFacilityID, ComboQuater, ComboYear)
        End If

    End Sub

    ''' <summary>
    ''' Runs when a facility is picked. It is the only handler that writes a real key into
    ''' txtFacilityID, so it is the one that gives the panels facility-specific data.
    ''' </summary>
    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        ' txtCTCID is cleared on every facility change, even when the new text is empty, so it
        ' never keeps values from the prior facility.
        txtCTCID.Clear()
        If ComboFacility.Text <> Nothing Then
            ' Must come before the fill and ViewData calls, because both read txtFacilityID rather
            ' than the combo.
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString()
            ' Receives the text box itself, not its Text, so the routine reads the key written on
            ' the line above.
            FillComboboxFacilityALL_CTCID(txtFacilityID)

            ViewData(TableLayoutPanel_ViralLoad, POS_VL, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_Retention, CInt(ComboARTMaturity.SelectedValue), txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_TB, POS_TX_TB, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TB_PREV, POS_TB_PREV, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_NEW_CURR, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_RTT, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_ML, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_HVL, 27, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TPT, 27, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_SC_ARVDISP, 93, txtFacilityID, ComboQuater, ComboYear)
            ViewData(tableLayoutPanel_SC_CURR, 94, txtFacilityID, ComboQuater, ComboYear)


            ViewData(TableLayoutPanel_TX_HTN, POS_TX_HTN, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    ''' <summary>
    ''' Redraws every panel for the new year using whatever facility key is current. Unlike the
    ''' quarter handler, it has no frmLoaded guard, so it runs on any year change.
    ''' </summary>
    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged
        ViewData(TableLayoutPanel_ViralLoad, POS_VL, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_Retention, CInt(ComboARTMaturity.SelectedValue), txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_TX_TB, POS_TX_TB, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_TB_PREV, POS_TB_PREV, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_TX_NEW_CURR, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_TX_RTT, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_TX_ML, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_HVL, 27, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_TPT, 27, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel_SC_ARVDISP, 93, txtFacilityID, ComboQuater, ComboYear)
        ViewData(tableLayoutPanel_SC_CURR, 94, txtFacilityID, ComboQuater, ComboYear)


        ViewData(TableLayoutPanel_TX_HTN, POS_TX_HTN, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    ''' <summary>
    ''' Shared filter for the TV and RV count boxes listed below, each ending in an age band suffix
    ''' such as 50Plus, 45to49 or LT1; every keystroke in them is routed through TrapKey.
    ''' </summary>
    Private Sub Capture_KeyPress1(sender As Object, e As KeyPressEventArgs) _
                 Handles _
                 TVTFBFeed.KeyPress,
                 RVTFBFeed.KeyPress,
                 TVSFBFeed.KeyPress,
                 RVSFBFeed.KeyPress,
                 TVTFPreg.KeyPress,
                 RVTFPreg.KeyPress,
                 TVSFPreg.KeyPress,
                 RVSFPreg.KeyPress,
                 TVTF50Plus.KeyPress,
                 TVTM50Plus.KeyPress,
                 RVTF50Plus.KeyPress,
                 RVTM50Plus.KeyPress,
                 TVSF50Plus.KeyPress,
                 TVSM50Plus.KeyPress,
                 RVSF50Plus.KeyPress,
                 RVSM50Plus.KeyPress,
                 TVTF45to49.KeyPress,
                 TVTM45to49.KeyPress,
                 RVTF45to49.KeyPress,
                 RVTM45to49.KeyPress,
                 TVSF45to49.KeyPress,
                 TVSM45to49.KeyPress,
                 RVSF45to49.KeyPress,
                 RVSM45to49.KeyPress,
                 TVTF40to44.KeyPress,
                 TVTM40to44.KeyPress,
                 RVTF40to44.KeyPress,
                 RVTM40to44.KeyPress,
                 TVSF40to44.KeyPress,
                 TVSM40to44.KeyPress,
                 RVSF40to44.KeyPress,
                 RVSM40to44.KeyPress,
                 TVTF35to39.KeyPress,
                 TVTM35to39.KeyPress,
                 RVTF35to39.KeyPress,
                 RVTM35to39.KeyPress,
                 TVSF35to39.KeyPress,
                 TVSM35to39.KeyPress,
                 RVSF35to39.KeyPress,
                 RVSM35to39.KeyPress,
                 TVTF30to34.KeyPress,
                 TVTM30to34.KeyPress,
                 RVTF30to34.KeyPress,
                 RVTM30to34.KeyPress,
                 TVSF30to34.KeyPress,
                 TVSM30to34.KeyPress,
                 RVSF30to34.KeyPress,
                 RVSM30to34.KeyPress,
                 RVTF25to29.KeyPress,
                 RVTM25to29.KeyPress,
                 TVSF25to29.KeyPress,
                 TVSM25to29.KeyPress,
                 RVSF25to29.KeyPress,
                 RVSM25to29.KeyPress,
                 RVTF20to24.KeyPress,
                 RVTM20to24.KeyPress,
                 TVSF20to24.KeyPress,
                 TVSM20to24.KeyPress,
                 RVSF20to24.KeyPress,
                 RVSM20to24.KeyPress,
                 RVTF15to19.KeyPress,
                 RVTM15to19.KeyPress,
                 TVSF15to19.KeyPress,
                 TVSM15to19.KeyPress,
                 RVSF15to19.KeyPress,
                 RVSM15to19.KeyPress,
                 RVTF10to14.KeyPress,
                 RVTM10to14.KeyPress,
                 TVSF10to14.KeyPress,
                 TVSM10to14.KeyPress,
                 RVSF10to14.KeyPress,
                 RVSM10to14.KeyPress,
                 TVTF5to9.KeyPress,
                 TVTM5to9.KeyPress,
                 RVTF5to9.KeyPress,
                 RVTM5to9.KeyPress,
                 TVSF5to9.KeyPress,
                 TVSM5to9.KeyPress,
                 RVSF5to9.KeyPress,
                 RVSM5to9.KeyPress,
                 RVTF1to4.KeyPress,
                 RVTM1to4.KeyPress,
                 TVSF1to4.KeyPress,
                 TVSM1to4.KeyPress,
                 RVSF1to4.KeyPress,
                 RVSM1to4.KeyPress,
                 TVTFLT1.KeyPress,
                 TVTMLT1.KeyPress,
                 RVTFLT1.KeyPress,
                 RVTMLT1.KeyPress,
                 TVSFLT1.KeyPress,
                 TVSMLT1.KeyPress,
                 RVSFLT1.KeyPress,
                 RVSMLT1.KeyPress,
                 TVTM25to29.KeyPress,
                 TVTF25to29.KeyPress,
                 TVTM20to24.KeyPress,
                 TVTF20to24.KeyPress,
                 TVTM15to19.KeyPress,
                 TVTF15to19.KeyPress,
                 TVTM10to14.KeyPress,
                 TVTF10to14.KeyPress,
                 TVTM1to4.KeyPress,
                TVTF1to4.KeyPress

        ' Asc gives the character code and CStr turns it into text, so pressing the digit 5 passes
        ' "53" and Backspace passes "8". When TrapKey returns True, setting e.Handled stops
        ' WinForms from inserting the character.
        e.Handled = TrapKey(CStr(Asc(e.KeyChar)))
    End Sub
    ''' <summary>
    ''' Applies the same filter to the Den_, Num_, DISP_ and CURR_ boxes. Its body matches
    ''' Capture_KeyPress1, so a change to the key rule has to be made in both handlers.
    ''' </summary>
    Private Sub Capture_KeyPress2(sender As Object, e As KeyPressEventArgs) _
    Handles _
        Den_F50Plus.KeyPress,
        Den_M50Plus.KeyPress,
        Num_F50Plus.KeyPress,
        Num_M50Plus.KeyPress,
        Den_F45to49.KeyPress,
        Den_M45to49.KeyPress,
        Num_F45to49.KeyPress,
        Num_M45to49.KeyPress,
        Den_F40to44.KeyPress,
        Den_M40to44.KeyPress,
        Num_F40to44.KeyPress,
        Num_M40to44.KeyPress,
        Den_F35to39.KeyPress,
        Den_M35to39.KeyPress,
        Num_F35to39.KeyPress,
        Num_M35to39.KeyPress,
        Den_F30to34.KeyPress,
        Den_M30to34.KeyPress,
        Num_F30to34.KeyPress,
        Num_M30to34.KeyPress,
        Den_F25to29.KeyPress,
        Den_M25to29.KeyPress,
        Num_F25to29.KeyPress,
        Num_M25to29.KeyPress,
        Den_F20to24.KeyPress,
        Den_M20to24.KeyPress,
        Num_F20to24.KeyPress,
        Num_M20to24.KeyPress,
        Den_F15to19.KeyPress,
        Den_M15to19.KeyPress,
        Num_F15to19.KeyPress,
        Num_M15to19.KeyPress,
        Den_F10to14.KeyPress,
        Den_M10to14.KeyPress,
        Num_F10to14.KeyPress,
        Num_M10to14.KeyPress,
        Den_F5to9.KeyPress,
        Den_M5to9.KeyPress,
        Num_F5to9.KeyPress,
        Num_M5to9.KeyPress,
        Den_F1to4.KeyPress,
        Den_M1to4.KeyPress,
        Num_F1to4.KeyPress,
        Num_M1to4.KeyPress,
        Den_FLT1.KeyPress,
        Den_MLT1.KeyPress,
        Num_FLT1.KeyPress,
        Num_MLT1.KeyPress,
        Den_BFeed.KeyPress,
        Num_BFeed.KeyPress,
        Den_Preg.KeyPress,
        Num_Preg.KeyPress,
DISP_TLD30_TABS.KeyPress,
DISP_TLD90_TABS.KeyPress,
DISP_TLD30_BOTS.KeyPress,
DISP_TLD90_BOTS.KeyPress,
DISP_TLE600_TABS.KeyPress,
DISP_TLE600_BOTS.KeyPress,
DISP_LPV4010_PEDS_TABS.KeyPress,
DISP_LPV4010_PEDS_BOTS.KeyPress,
DISP_NVPBOTS_TABS.KeyPress,
DISP_NVPBOTS_BOTS.KeyPress,
DISP_1B_ADLT_TABS.KeyPress,
DISP_1B_PEDS_TABS.KeyPress,
DISP_COMB_ADLT_TABS.KeyPress,
DISP_COMB_PEDS_TABS.KeyPress,
DISP_ABC6003TC300_ADLT_TABS.KeyPress,
DISP_ABC1203TC30_PEDS_TABS.KeyPress,
DISP_ABC1203TC60_PEDS_TABS.KeyPress,
DISP_LPV20050_ADLT_TABS.KeyPress,
DISP_LPV10025_PEDS_TABS.KeyPress,
DISP_LPV8020_SYR_TABS.KeyPress,
DISP_ATV300100_ADLT_TABS.KeyPress,
DISP_TRVDA_ADLT_TABS.KeyPress,
DISP_DTG50_TABS.KeyPress,
DISP_EFV200_PEDS_TABS.KeyPress,
DISP_EFV600_ADLT_TABS.KeyPress,
DISP_1B_ADLT_BOTS.KeyPress,
DISP_1B_PEDS_BOTS.KeyPress,
DISP_COMB_ADLT_BOTS.KeyPress,
DISP_COMB_PEDS_BOTS.KeyPress,
DISP_ABC6003TC300_ADLT_BOTS.KeyPress,
DISP_ABC1203TC30_PEDS_BOTS.KeyPress,
DISP_ABC1203TC60_PEDS_BOTS.KeyPress,
DISP_LPV20050_ADLT_BOTS.KeyPress,
DISP_LPV10025_PEDS_BOTS.KeyPress,
DISP_LPV8020_SYR_BOTS.KeyPress,
DISP_ATV300100_ADLT_BOTS.KeyPress,
DISP_TRVDA_ADLT_BOTS.KeyPress,
DISP_DTG50_BOTS.KeyPress,
DISP_EFV200_PEDS_BOTS.KeyPress,
DISP_EFV600_ADLT_BOTS.KeyPress,
DISP_TLD30.KeyPress,
DISP_TLE30.KeyPress,
DISP_LPVPED.KeyPress,
DISP_NVPADLT.KeyPress,
DISP_OTHADLT.KeyPress,
DISP_TLETEE.KeyPress,
DISP_TLD90.KeyPress,
DISP_TLE90.KeyPress,
DISP_NVPPEDS.KeyPress,
DISP_OTHPEDS.KeyPress,
CURR_TLD30_TABS.KeyPress,
CURR_TLD90_TABS.KeyPress,
CURR_TLE600_TABS.KeyPress,
CURR_LPV4010_PEDS_TABS.KeyPress,
CURR_NVPBOTS_TABS.KeyPress,
CURR_1B_ADLT_TABS.KeyPress,
CURR_1B_PEDS_TABS.KeyPress,
CURR_COMB_ADLT_TABS.KeyPress,
CURR_COMB_PEDS_TABS.KeyPress,
CURR_ABC6003TC300_ADLT_TABS.KeyPress,
CURR_ABC1203TC30_PEDS_TABS.KeyPress,
CURR_ABC1203TC60_PEDS_TABS.KeyPress,
CURR_LPV20050_ADLT_TABS.KeyPress,
CURR_LPV10025_PEDS_TABS.KeyPress,
CURR_LPV8020_SYR_TABS.KeyPress,
CURR_ATV300100_ADLT_TABS.KeyPress,
CURR_TRVDA_ADLT_TABS.KeyPress,
CURR_DTG50_TABS.KeyPress,
CURR_EFV200_PEDS_TABS.KeyPress,
CURR_EFV600_ADLT_TABS.KeyPress,
CURR_TLD30_BOTS.KeyPress,
CURR_TLD90_BOTS.KeyPress,
CURR_TLE600_BOTS.KeyPress,
CURR_LPV4010_PEDS_BOTS.KeyPress,
CURR_NVPBOTS_BOTS.KeyPress,
CURR_1B_ADLT_BOTS.KeyPress,
CURR_1B_PEDS_BOTS.KeyPress,
CURR_COMB_ADLT_BOTS.KeyPress,
CURR_COMB_PEDS_BOTS.KeyPress,
CURR_ABC6003TC300_ADLT_BOTS.KeyPress,
CURR_ABC1203TC30_PEDS_BOTS.KeyPress,
CURR_ABC1203TC60_PEDS_BOTS.KeyPress,
CURR_LPV20050_ADLT_BOTS.KeyPress,
CURR_LPV10025_PEDS_BOTS.KeyPress,
CURR_LPV8020_SYR_BOTS.KeyPress,
CURR_ATV300100_ADLT_BOTS.KeyPress,
CURR_TRVDA_ADLT_BOTS.KeyPress,
CURR_DTG50_BOTS.KeyPress,
CURR_EFV200_PEDS_BOTS.KeyPress,
CURR_EFV600_ADLT_BOTS.KeyPress,
CURR_TLD30.KeyPress,
CURR_TLD90.KeyPress,
CURR_TLE30.KeyPress,
CURR_LPVPED.KeyPress,
CURR_TLE90.KeyPress,
CURR_TLETEE.KeyPress,
CURR_NVPADLT.KeyPress,
CURR_NVPPEDS.KeyPress,
CURR_OTHADLT.KeyPress,
CURR_OTHPEDS.KeyPress
        ' A box added to the form needs its KeyPress listed in one of these Handles clauses;
        ' otherwise its input does not pass through TrapKey.
        e.Handled = TrapKey(CStr(Asc(e.KeyChar)))
    End Sub

    ''' <summary>
    ''' Only the retention panel depends on ART maturity, so it is the only panel redrawn, and the
    ''' new SelectedValue becomes its position argument.
    ''' </summary>
    Private Sub ComboARTMaturity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboARTMaturity.SelectedIndexChanged
        If frmLoaded = True Then
            ' CInt on SelectedValue needs a value convertible to Integer bound to the combo. The
            ' guard above keeps this from running before frmLoaded is True.
            ViewData(TableLayoutPanel_Retention, CInt(ComboARTMaturity.SelectedValue), txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    ''' <summary>
    ''' A quarter change redraws all twelve panels, but only after frmLoaded is set. Every ViewData
    ''' call reads ComboQuater itself, so the new quarter takes effect without being stored anywhere
    ''' else.
    ''' </summary>
    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        If frmLoaded = True Then
            ViewData(TableLayoutPanel_ViralLoad, POS_VL, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_Retention, CInt(ComboARTMaturity.SelectedValue), txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_TB, POS_TX_TB, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TB_PREV, POS_TB_PREV, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_NEW_CURR, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_RTT, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TX_ML, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_HVL, 27, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_TPT, 27, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel_SC_ARVDISP, 93, txtFacilityID, ComboQuater, ComboYear)
            ViewData(tableLayoutPanel_SC_CURR, 94, txtFacilityID, ComboQuater, ComboYear)


            ViewData(TableLayoutPanel_TX_HTN, POS_TX_HTN, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
End Class
