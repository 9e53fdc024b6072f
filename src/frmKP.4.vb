' Holds part of frmKP's control fields and the cascading location pickers: picking a region
' reloads districts, picking a district reloads facilities for the active tab, and picking a
' facility loads that tab's data. Each handler clears the ID boxes and combo texts below its level
' before filling, so a lower selection does not outlive a change above it. The selected tab's Name
' decides the numeric code passed to the fill and view helpers and which TableLayoutPanel ViewData
' fills. The ID text boxes carry state between handlers: txtRegionID feeds the district fill,
' txtDistrictID the facility fill, and txtFacilityID the data view.
Imports System.Data.OleDb
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Microsoft.SharePoint.Client
Partial Public Class frmKP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control fields declared WithEvents, which lets handlers in this class bind to their events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents PrEP_CT_Positive_F25to29 As TextBox
    Friend WithEvents Label404 As Label
    Friend WithEvents PrEP_CT_Positive_M15to19 As TextBox
    Friend WithEvents PrEP_CT_Positive_F15to19 As TextBox
    Friend WithEvents Label405 As Label
    Friend WithEvents PrEP_CT_Negative_MTotal As TextBox
    Friend WithEvents Label371 As Label
    Friend WithEvents Label394 As Label
    Friend WithEvents Label382 As Label
    Friend WithEvents Label378 As Label
    Friend WithEvents Label380 As Label
    Friend WithEvents Label354 As Label
    Friend WithEvents Label355 As Label
    Friend WithEvents Label366 As Label
    Friend WithEvents Label363 As Label
    Friend WithEvents Label367 As Label
    Friend WithEvents Label402 As Label
    Friend WithEvents Label342 As Label
    Friend WithEvents Label339 As Label
    Friend WithEvents Label338 As Label
    Friend WithEvents Label341 As Label
    Friend WithEvents Label365 As Label
    Friend WithEvents Label401 As Label
    Friend WithEvents PrEP_CT_Community_F50Plus As TextBox
    Friend WithEvents PrEP_CT_Community_M15to19 As TextBox
    Friend WithEvents PrEP_CT_Community_MTotal As TextBox
    Friend WithEvents PrEP_CT_Community_FTotal As TextBox
    Friend WithEvents Label379 As Label
    Friend WithEvents Label396 As Label
    Friend WithEvents Label395 As Label
    Friend WithEvents Label364 As Label
    Friend WithEvents Label377 As Label
    Friend WithEvents Label398 As Label
    Friend WithEvents Label400 As Label
    Friend WithEvents Label399 As Label
    Friend WithEvents Label406 As Label
    Friend WithEvents Label409 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label421 As Label
    Private WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Private WithEvents Label7 As Label
    Friend WithEvents KVP_TestPositive_PP_M30to34 As TextBox
    Friend WithEvents KVP_TestPositive_PP_M25to29 As TextBox
    Friend WithEvents KVP_TestPositive_PP_M20to24 As TextBox
    Friend WithEvents KVP_TestPositive_PP_M15to19 As TextBox
    Friend WithEvents KVP_TestPositive_PP_M35to39 As TextBox
    Friend WithEvents KVP_TestPositive_PP_M40to44 As TextBox
    Friend WithEvents KVP_TestPositive_PP_M45to49 As TextBox
    Friend WithEvents KVP_TestPositive_PP_M50Plus As TextBox
    Friend WithEvents KVP_InitiatedART_PP_M35to39 As TextBox
    Friend WithEvents KVP_InitiatedART_PP_M30to34 As TextBox
    Friend WithEvents KVP_InitiatedART_PP_M25to29 As TextBox
    Friend WithEvents KVP_InitiatedART_PP_M20to24 As TextBox
    Friend WithEvents KVP_InitiatedART_PP_M15to19 As TextBox
    Friend WithEvents KVP_InitiatedART_PP_M40to44 As TextBox
    Friend WithEvents KVP_InitiatedART_PP_M45to49 As TextBox
    Friend WithEvents KVP_InitiatedART_PP_M50Plus As TextBox
    Friend WithEvents KVP_InitiatedART_PP_MTotal As TextBox
    Friend WithEvents KVP_TestPositive_PP_MTotal As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents POSID1 As Label

    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""

        ' The region ID is blanked first so it stays empty while the form is still loading;
        ' SelectedValue is read only once frmLoaded is True, since calling ToString on a Nothing
        ' SelectedValue would throw.
        txtRegionID.Text = Nothing
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
        End If
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""

        txtDistrictID.Text = Nothing

        ' VB compares a String with Nothing as if Nothing were an empty string, so this branch
        ' runs only when the district combo shows some text.
        If ComboDistrict.Text <> Nothing Then

            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ' The active tab picks the numeric code handed to FillComboboxFacility; a tab name
            ' outside these three cases fills no facilities.
            Select Case TabControl1.SelectedTab.Name

                Case "KVP"
                    FillComboboxFacility(ComboFacility, txtDistrictID.Text, 211)
                    ' Only the KVP tab refreshes its table at this level, using whatever the
                    ' facility, quarter and year controls currently hold.
                    ViewData(TableLayoutPanel_KVP, 211, txtFacilityID, ComboQuater, ComboYear)
                Case "PrEP"
                    FillComboboxFacility(ComboFacility, txtDistrictID.Text, 29)
                Case "HTS_SELF"
                    FillComboboxFacility(ComboFacility, txtDistrictID.Text, 28)
            End Select

        End If
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged

        txtFacilityID.Text = Nothing
        If ComboFacility.Text <> Nothing Then
            ' The facility's SelectedValue becomes the ID that every later fill and view call in
            ' this handler reads from txtFacilityID.
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            FillComboboxFacilityALL_CTCID(txtFacilityID)
            Select Case TabControl1.SelectedTab.Name


                Case "KVP"

                    ViewData(TableLayoutPanel_KVP, 211, txtFacilityID, ComboQuater, ComboYear)
                Case "PrEP"
                    ' Val turns empty or non-numeric text into 0 instead of throwing, so a blank
                    ' ID reaches CInt as 0, while the text 42 gives 42.
                    FillComboboxPOS_SiteCensus(ComboPrEP_PopCategory, CInt(Val(txtFacilityID.Text)), 29)
                    ' ViewData reads the category combo's SelectedValue, so the combo must be
                    ' filled on the line above before this call.
                    ViewData(TableLayoutPanel_PrEP, CInt(Val(ComboPrEP_PopCategory.SelectedValue)), txtFacilityID, ComboQuater, ComboYear)
                Case "HTS_SELF"
                    FillComboboxPOS_SiteCensus(ComboHTS_SELF_PopCategory, CInt(Val(txtFacilityID.Text)), 28)
                    ' HTS_SELF follows the same fill-then-view order as PrEP, with its own
                    ' category combo, code and table.
                    ViewData(TableLayoutPanel_HTS_SELF, CInt(Val(ComboHTS_SELF_PopCategory.SelectedValue)), txtFacilityID, ComboQuater, ComboYear)
            End Select

        End If
    End Sub

End Class
