' Keeps this form's location and period selectors in step with its data panels. Region, district
' and facility combo boxes form a cascade whose selected values are copied into ID text boxes.
' Every change to location, year or period re-runs ViewData on four TableLayoutPanels, passing the
' facility ID, ComboQuater and ComboYear. Picking a higher level clears the lower levels first, so
' the panels reload against an empty facility ID until a facility is chosen. Tab switches swap
' ComboQuater between monthly and quarterly lists, and one KeyPress handler filters typing in the
' indicator boxes through TrapKey.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.WebRequestMethods
Imports System.Drawing.Printing
Partial Public Class frmPMTCT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Region change clears every lower-level ID and combo text before anything else, so no
    ''' district or facility from the old region survives the switch. SelectedValue is read only
    ''' once frmLoaded is True.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            ' The district list is rebuilt for the new region. Because txtFacilityID was emptied
            ' above, each ViewData call below runs with an empty facility ID.
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text) 'Fill District
            ViewData(TableLayoutPanel1, POS_LD, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_ANC, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel4, POS_MC, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel3, POS_MC, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    ''' <summary>
    ''' District change drops any facility choice first, so the facility ID never belongs to another
    ''' district.
    ''' </summary>
    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' VB compares a String with Nothing as if Nothing were an empty string. So an empty
        ' district text, such as the one set by the region handler, fails this test, and
        ' SelectedValue is not read.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ' The facility list is rebuilt from the district ID just stored. The panels below
            ' still reload with the empty facility ID until a facility is picked.
            FillComboboxFacility(ComboFacility, txtDistrictID.Text, 41)
            ViewData(TableLayoutPanel1, POS_LD, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_ANC, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel4, POS_MC, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel3, POS_MC, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    ''' <summary>
    ''' The facility ID is reset before the check, so an empty facility text leaves it empty rather
    ''' than holding the previous facility.
    ''' </summary>
    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        ' The same empty-string rule as the district guard applies, so SelectedValue is read only
        ' when a facility name is shown.
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewData(TableLayoutPanel1, POS_LD, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel2, POS_ANC, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel4, POS_MC, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel3, POS_MC, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub
    ''' <summary>
    ''' Year and period changes leave the location untouched and only reload all four panels with
    ''' the current facility ID.
    ''' </summary>
    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged
        ViewData(TableLayoutPanel1, POS_LD, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel2, POS_ANC, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel4, POS_MC, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel3, POS_MC, txtFacilityID, ComboQuater, ComboYear)
    End Sub
    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel1, POS_LD, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel2, POS_ANC, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel4, POS_MC, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel3, POS_MC, txtFacilityID, ComboQuater, ComboYear)
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    End Sub
    ''' <summary>
    ''' ComboQuater is shared by all tabs. Its list is swapped only on the transition into or out of
    ''' the MC tab. Before each swap, the outgoing text is saved: to ComboMonthValue when entering
    ''' MC, to ComboQuarterValue when leaving it. After the refill, the other saved value is
    ''' restored. Example: a month picked on an ANC tab is saved on entering MC, the quarterly list
    ''' loads and the last quarter is restored. Going back saves that quarter and restores the
    ''' month.
    ''' </summary>
    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Selected

        If TabControl1.SelectedTab.Name = "MC" Then

            ' Nothing here also covers the first tab selection, when no previous tab has been
            ' recorded yet, so the quarterly list is loaded on the first visit to MC.
            If PreviousSelectedTab = "ANC_LD" Or PreviousSelectedTab = Nothing Then
                ComboMonthValue = ComboQuater.Text
                FillComboboxPeriodQuarterly(ComboQuater)
                ComboQuater.Text = ComboQuarterValue
            End If
            PreviousSelectedTab = "MC"
        Else
            ' Moving between two non-MC tabs skips this block, so the monthly list and its current
            ' choice stay as they are.
            If PreviousSelectedTab = "MC" Then
                ComboQuarterValue = ComboQuater.Text
                FillComboboxPeriodMonthly(ComboQuater)
                ComboQuater.Text = ComboMonthValue
            End If
            PreviousSelectedTab = "ANC_LD"
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ANC1_U20_TextChanged(sender As Object, e As EventArgs) Handles ANC1_U20.TextChanged

    End Sub
    ''' <summary>
    ''' One handler serves every indicator entry box on the ANC, LD and MC panels, including the
    ''' listed _Total boxes, so all of them follow the same key rule.
    ''' </summary>
    Private Sub ANC1_U20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ANC10_G20.KeyPress, ANC10_U20.KeyPress, ANC9_G20.KeyPress, ANC9_U20.KeyPress, ANC8_G20.KeyPress, ANC8_U20.KeyPress, ANC7_G20.KeyPress, ANC7_U20.KeyPress, ANC6e_G20.KeyPress, ANC6e_U20.KeyPress, ANC6d_G20.KeyPress, ANC6d_U20.KeyPress, ANC6c_G20.KeyPress, ANC6c_U20.KeyPress, ANC6b_G20.KeyPress, ANC6b_U20.KeyPress, ANC6a_G20.KeyPress, ANC6a_U20.KeyPress, ANC5o_G20.KeyPress, ANC5o_U20.KeyPress, ANC5m_G20.KeyPress, ANC5m_U20.KeyPress, ANC5l_G20.KeyPress, ANC5l_U20.KeyPress, ANC5k_G20.KeyPress, ANC5k_U20.KeyPress, ANC5j_G20.KeyPress, ANC5j_U20.KeyPress, ANC5i_G20.KeyPress, ANC5i_U20.KeyPress, ANC5h_G20.KeyPress, ANC5h_U20.KeyPress, ANC5g_G20.KeyPress, ANC5g_U20.KeyPress, ANC5f_G20.KeyPress, ANC5f_U20.KeyPress, ANC5d_G20.KeyPress, ANC5d_U20.KeyPress, ANC5c_G20.KeyPress, ANC5c_U20.KeyPress, ANC5b_G20.KeyPress, ANC5b_U20.KeyPress, ANC5a_G20.KeyPress, ANC5a_U20.KeyPress, ANC4r_G20.KeyPress, ANC4r_U20.KeyPress, ANC4q_G20.KeyPress, ANC4q_U20.KeyPress, ANC4p_G20.KeyPress, ANC4p_U20.KeyPress, ANC4o_G20.KeyPress, ANC4o_U20.KeyPress, ANC4n_G20.KeyPress, ANC4n_U20.KeyPress, ANC4m_G20.KeyPress, ANC4m_U20.KeyPress, ANC4l_G20.KeyPress, ANC4l_U20.KeyPress, ANC4k_G20.KeyPress, ANC4k_U20.KeyPress, ANC4j_G20.KeyPress, ANC4j_U20.KeyPress, ANC4i_G20.KeyPress, ANC4i_U20.KeyPress, ANC4h_G20.KeyPress, ANC4h_U20.KeyPress, ANC4g_G20.KeyPress, ANC4g_U20.KeyPress, ANC4f_G20.KeyPress, ANC4f_U20.KeyPress, ANC4e_G20.KeyPress, ANC4e_U20.KeyPress, ANC4d_G20.KeyPress, ANC4d_U20.KeyPress, ANC4c_G20.KeyPress, ANC4b_U20.KeyPress, ANC4a_G20.KeyPress, ANC3_G20.KeyPress, ANC3_U20.KeyPress, ANC2e_G20.KeyPress, ANC2e_U20.KeyPress, ANC2d_G20.KeyPress, ANC2d_U20.KeyPress, ANC2c_G20.KeyPress, ANC2c_U20.KeyPress, ANC2b_G20.KeyPress, ANC2b_U20.KeyPress, ANC2a_G20.KeyPress, ANC2a_U20.KeyPress, ANC1_G20.KeyPress, ANC1_U20.KeyPress, LD12c_G20.KeyPress, LD12c_U20.KeyPress, LD12b_G20.KeyPress, LD12b_U20.KeyPress, LD12a_G20.KeyPress, LD12a_U20.KeyPress, LD11c_G20.KeyPress, LD11c_U20.KeyPress, LD11b_G20.KeyPress, LD11b_U20.KeyPress, LD11a_G20.KeyPress, LD11a_U20.KeyPress, LD10h_G20.KeyPress, LD10h_U20.KeyPress, LD10g_G20.KeyPress, LD10g_U20.KeyPress, LD10f_G20.KeyPress, LD10f_U20.KeyPress, LD10e_G20.KeyPress, LD10e_U20.KeyPress, LD10d_G20.KeyPress, LD10d_U20.KeyPress, LD10c_G20.KeyPress, LD10c_U20.KeyPress, LD10b_G20.KeyPress, LD10b_U20.KeyPress, LD10a_G20.KeyPress, LD10a_U20.KeyPress, LD9h_G20.KeyPress, LD9h_U20.KeyPress, LD9g_G20.KeyPress, LD9g_U20.KeyPress, LD9f_G20.KeyPress, LD9f_U20.KeyPress, LD9e_G20.KeyPress, LD9e_U20.KeyPress, LD9d_G20.KeyPress, LD9d_U20.KeyPress, LD9c_G20.KeyPress, LD9c_U20.KeyPress, LD9b_G20.KeyPress, LD9b_U20.KeyPress, LD9a_G20.KeyPress, LD9a_U20.KeyPress, LD8h_G20.KeyPress, LD8h_U20.KeyPress, LD8g_G20.KeyPress, LD8g_U20.KeyPress, LD8f_G20.KeyPress, LD8f_U20.KeyPress, LD8e_G20.KeyPress, LD8e_U20.KeyPress, LD8d_G20.KeyPress, LD8d_U20.KeyPress, LD8c_G20.KeyPress, LD8c_U20.KeyPress, LD8b_G20.KeyPress, LD8b_U20.KeyPress, LD8a_G20.KeyPress, LD8a_U20.KeyPress, LD7d_G20.KeyPress, LD7d_U20.KeyPress, LD7c_G20.KeyPress, LD7c_U20.KeyPress, LD7b_G20.KeyPress, LD7b_U20.KeyPress, LD7a_G20.KeyPress, LD7a_U20.KeyPress, LD6g_G20.KeyPress, LD6g_U20.KeyPress, LD6f_G20.KeyPress, LD6f_U20.KeyPress, LD6e_G20.KeyPress, LD6e_U20.KeyPress, LD6d_G20.KeyPress, LD6d_U20.KeyPress, LD6c_G20.KeyPress, LD6c_U20.KeyPress, LD6b_G20.KeyPress, LD6b_U20.KeyPress, LD6a_G20.KeyPress, LD6a_U20.KeyPress, LD5i_G20.KeyPress, LD5i_U20.KeyPress, LD5h_G20.KeyPress, LD5h_U20.KeyPress, LD5g_G20.KeyPress, LD5g_U20.KeyPress, LD5f_G20.KeyPress, LD5f_U20.KeyPress, LD5e_G20.KeyPress, LD5e_U20.KeyPress, LD5c_G20.KeyPress, LD5c_U20.KeyPress, LD5b_G20.KeyPress, LD5b_U20.KeyPress, LD5a_G20.KeyPress, LD5a_U20.KeyPress, LD4d_G20.KeyPress, LD4d_U20.KeyPress, LD4c_G20.KeyPress, LD4c_U20.KeyPress, LD4b_G20.KeyPress, LD4b_U20.KeyPress, LD4a_G20.KeyPress, LD4a_U20.KeyPress, LD2e_G20.KeyPress, LD2e_U20.KeyPress, LD2d_G20.KeyPress, LD2d_U20.KeyPress, LD2c_G20.KeyPress, LD2c_U20.KeyPress, LD2b_G20.KeyPress, LD2b_U20.KeyPress, LD2a_G20.KeyPress, LD2a_U20.KeyPress, LD1_G20.KeyPress, LD1_U20.KeyPress, MC09.KeyPress, MC08.KeyPress, MC05.KeyPress, MC04.KeyPress, MC03.KeyPress, MC02.KeyPress, MC01.KeyPress, MC06.KeyPress, MC07.KeyPress, MC10.KeyPress, MC11.KeyPress, MC12.KeyPress, MC13.KeyPress, MC14.KeyPress, MC15.KeyPress, MC16.KeyPress, MC17.KeyPress, MC18.KeyPress, MC19.KeyPress, ANC5e_G20.KeyPress, ANC5e_U20.KeyPress, ANC5n_U20.KeyPress, ANC5n_G20.KeyPress, ANC5n_Total.KeyPress, LD3a_U20.KeyPress, LD3a_G20.KeyPress, LD3a_Total.KeyPress, LD5d_U20.KeyPress, LD5d_G20.KeyPress, LD5d_Total.KeyPress, LD6h_U20.KeyPress, LD6h_G20.KeyPress, LD6h_Total.KeyPress, LD4e_U20.KeyPress, LD4e_G20.KeyPress, LD4e_Total.KeyPress, LD4f_U20.KeyPress, LD4f_G20.KeyPress, LD4f_Total.KeyPress, LD4g_U20.KeyPress, LD4g_G20.KeyPress, LD4g_Total.KeyPress
        ' Setting Handled to True tells the TextBox to discard the keystroke, so any character
        ' code for which TrapKey returns True never reaches the box.
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub
End Class
