' Drives a cascading Region, District and Facility selection that reloads the CCS data view. Each
' change clears the IDs of the levels below it, stores the chosen ID in a hidden text box, and
' refills the next combo. ViewData then reloads TableLayoutPanel3 from the facility ID, quarter
' and year. A timer recalculates totals through SumCCS, the print button prints Panel1, and a key
' filter uses TrapKey.
Imports System.Data.SqlClient
Imports System.Drawing.Printing


Partial Public Class frmCCS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clearing the district and facility first means a new region never keeps IDs from the
    ''' previous one.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing
        ' The district fill and reload run only once frmLoaded is True, so selection changes
        ' before that point only clear the fields.
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
        End If

    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' If no district text is present, the facility combo is not refilled and txtFacilityID
        ' stays empty.
        If Me.ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            'NOW Fill The Facility Combobox
            FillComboboxFacility(ComboFacility, txtDistrictID.Text, 51)
            ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        ' The facility ID is cleared first, so an empty facility selection leaves ViewData without
        ' a facility ID.
        txtFacilityID.Text = Nothing
        If Me.ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            With Me
                ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
                ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
            End With

        End If
    End Sub

    ''' <summary>
    ''' Changing the year or quarter reloads the view with the current facility ID and has no effect
    ''' on the combos.
    ''' </summary>
    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged
        With Me
            ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
        End With
    End Sub

    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        With Me
            ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel3, POS_CCS, txtFacilityID, ComboQuater, ComboYear)
        End With
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' SumCCS runs on every tick, so the totals are only as current as the timer interval.
        SumCCS()
    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        cmdPrintPage(Panel1, -10, -10, Panel1.Width, Panel1.Height)
    End Sub

    ''' <summary>
    ''' This method has no Handles clause; when the key event reaches it, a True result from TrapKey
    ''' marks the key as handled, which suppresses the typed character.
    ''' </summary>
    Private Sub CCS01_1A_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub


End Class
