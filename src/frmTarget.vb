''' <summary>
''' Drives a chain of dependent combo boxes: a region fills the district list, a district fills the
''' facility list, and program and indicator choices fill the next list down. Each handler first
''' blanks the IDs and texts below its own level, so a child selection never outlives a change to
''' its parent. Facility, program, indicator and disaggregate changes reset the quarter to "Jan-Mar"
''' and then call ViewData with the facility ID, quarter and year. A separate button lists SQL
''' Server instances into CmbServer.
''' </summary>
Public Class frmTarget


    Private Sub frmTarget_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub



    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        ' Lower levels are cleared before the region ID is read, so no district or facility from
        ' the previous region survives.
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing
        ' SelectedValue is read only when frmLoaded is True, and only then is the district list
        ' filled.
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)

        End If
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' VB compares a string with Nothing as if with an empty string, so this is a non-empty
        ' test.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ' Facilities are filtered by both the region ID and the district ID.
            FillComboboxFacilityALL(ComboFacility, txtRegionID.Text, txtDistrictID.Text)

        End If


    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        ComboProgram.Text = Nothing
        txtFacilityID.Text = Nothing
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ComboQuater.Text = "Jan-Mar"
            ViewData(TableLayoutPanel1, POS_Target, txtFacilityID, ComboQuater, ComboYear)
        End If

    End Sub

    Private Sub ComboProgram_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProgram.SelectedIndexChanged
        ' A blank program skips the indicator fill, but the indicator and disaggregate texts below
        ' are cleared either way.
        If Not String.IsNullOrWhiteSpace(ComboProgram.Text) Then
            FillComboboxIndicator(ComboIndicator, ComboProgram)


            ComboQuater.Text = "Jan-Mar"
            ViewData(TableLayoutPanel1, POS_Target, txtFacilityID, ComboQuater, ComboYear)


        End If

        ComboIndicator.Text = Nothing
        ComboDisagregate.Text = Nothing
    End Sub

    Private Sub ComboIndicator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboIndicator.SelectedIndexChanged
        LabelIndicator.Text = Nothing
        If Not String.IsNullOrWhiteSpace(ComboIndicator.Text) Then
            FillComboboxDisagregate(ComboDisagregate, ComboIndicator)
            LabelIndicator.Text = ComboIndicator.Text


            ComboQuater.Text = "Jan-Mar"
            ViewData(TableLayoutPanel1, POS_Target, txtFacilityID, ComboQuater, ComboYear)


        End If
        ComboDisagregate.Text = Nothing
    End Sub
    ''' <summary>
    ''' Empties only the three lower lists, leaving region, district and facility as they are.
    ''' </summary>
    Private Sub Clearcombos()
        ComboProgram.Items.Clear()
        ComboIndicator.Items.Clear()
        ComboDisagregate.Items.Clear()

    End Sub
    Private Sub ComboDisagregate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDisagregate.SelectedIndexChanged
        If ComboDisagregate.Text <> Nothing Then
            ' Val reads the leading number of the selected value, so a non-numeric value becomes 0
            ' before it is used as txtValue's tab index.
            txtValue.TabIndex = Val(ComboDisagregate.SelectedValue.ToString)

        End If
        LabelIndicatorDisag.Text = Nothing

        LabelIndicatorDisag.Text = ComboDisagregate.Text


        ' Unlike the other handlers, this refresh runs even when no disaggregate is chosen.
        ComboQuater.Text = "Jan-Mar"
        ViewData(TableLayoutPanel1, POS_Target, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim sqlSources As DataTable = System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources()
        For Each row As DataRow In sqlSources.Rows
            ' Each entry joins the server and instance names with a backslash.
            CmbServer.Items.Add(row("ServerName") & "\" & row("InstanceName"))
        Next
    End Sub
End Class
