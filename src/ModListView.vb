' Fills checkbox ListViews in details view with code and name pairs taken from tables in the
' shared Dataset_Facilities. Each Fill method selects rows, clears the control, adds two columns
' and then adds one item per row. The filter strings FilterRegions, Regions, FilterDistricts and
' Districts are spliced as-is into DataTable Select "In (...)" expressions, so callers must set
' them to comma-separated values that are valid there before calling. The module-level lSingleItem
' is shared by every method and holds the item just added, so its name subitem can be attached.
Imports MySql.Data.MySqlClient

Module ModListView
    Dim lSingleItem As ListViewItem
    Public Sub FillListRegion(ByVal ListView1 As ListView)
        Dim dRow() As DataRow
        ' String codes in FilterRegions need their own quotes, because the value is inserted into
        ' the expression verbatim.
        dRow = Dataset_Facilities.Tables("tblRegion").Select("RegionCode In (" & FilterRegions & ")")
        ' Clear removes columns as well as items, which is why the columns are re-added on every
        ' call instead of accumulating.
        ListView1.Clear()
        ListView1.View = View.Details
        ListView1.CheckBoxes = True
        ListView1.Columns.Add("Code", 50, HorizontalAlignment.Center)
        ListView1.Columns.Add("Name", 100, HorizontalAlignment.Left)
        For Each oRow As DataRow In dRow
            ' Only the code is trimmed; the name subitem is added unchanged.
            lSingleItem = ListView1.Items.Add(Trim(oRow("RegionCode")))
            lSingleItem.SubItems.Add(oRow("RegName"))
        Next
    End Sub

    Public Sub FillListDistrict(ByVal ListView1 As ListView)
        Dim dRow() As DataRow
        ' A district is listed only when its RegionCode is among the chosen regions and its own
        ' code passes the district filter.
        dRow = Dataset_Facilities.Tables("tblDistrict").Select("RegionCode In (" & Regions & ") AND DistrictCode In (" & FilterDistricts & ")")
        ListView1.Clear()
        ListView1.View = View.Details
        ListView1.CheckBoxes = True
        ListView1.Columns.Add("Code", 60, HorizontalAlignment.Center)
        ListView1.Columns.Add("Name", 120, HorizontalAlignment.Left)
        For Each oRow As DataRow In dRow
            lSingleItem = ListView1.Items.Add(Trim(oRow("DistrictCode")))
            lSingleItem.SubItems.Add(oRow("DisName"))
        Next
    End Sub

    Public Sub FillListFacility(ByVal ListView1 As ListView)
        Dim dRow() As DataRow
        dRow = Dataset_Facilities.Tables("tblFacilities").Select("DistrictCode In (" & Districts & ")")
        ListView1.Clear()
        ListView1.View = View.Details
        ListView1.CheckBoxes = True
        ListView1.Columns.Add("Code", 60, HorizontalAlignment.Center)
        ListView1.Columns.Add("Name", 180, HorizontalAlignment.Left)
        For Each oRow As DataRow In dRow
            lSingleItem = ListView1.Items.Add(Trim(oRow("URSID")))
            lSingleItem.SubItems.Add(oRow("Facility"))
        Next
    End Sub

    Public Sub FillListWard(ByVal ListView1 As ListView)
        Dim dRow() As DataRow
        ' Wards are read from tblFacilities with the same district filter as facilities, so their
        ' codes are facility URSIDs and only the name column differs.
        dRow = Dataset_Facilities.Tables("tblFacilities").Select("DistrictCode In (" & Districts & ")")
        ListView1.Clear()
        ListView1.View = View.Details
        ListView1.CheckBoxes = True
        ListView1.Columns.Add("Code", 60, HorizontalAlignment.Center)
        ListView1.Columns.Add("Name", 180, HorizontalAlignment.Left)
        For Each oRow As DataRow In dRow
            lSingleItem = ListView1.Items.Add(Trim(oRow("URSID")))
            lSingleItem.SubItems.Add(oRow("WardName"))
        Next
    End Sub

    Public Sub FillListStaff(ByVal ListView1 As ListView)
        Dim dRow() As DataRow
        ' When the all-staff box on frmViewStaff is checked, every row is taken. Otherwise the
        ' Regions string is matched against the RegName column.
        If frmViewStaff.CheckAllStaff.CheckState = CheckState.Checked Then
            dRow = Dataset_Facilities.Tables("tblAccompaniedBy").Select()
        Else
            dRow = Dataset_Facilities.Tables("tblAccompaniedBy").Select("RegName In (" & Regions & ")")
        End If

        ListView1.Clear()
        ListView1.View = View.Details
        ListView1.CheckBoxes = True
        ListView1.Columns.Add("StaffID", 60, HorizontalAlignment.Center)
        ListView1.Columns.Add("Staff Name", 180, HorizontalAlignment.Left)
        For Each oRow As DataRow In dRow
            ' Rows without a StaffID are skipped, so the list can hold fewer items than rows
            ' selected.
            If IsDBNull(oRow("StaffID")) = False Then
                lSingleItem = ListView1.Items.Add(Trim(oRow("StaffID")))
                lSingleItem.SubItems.Add(oRow("FullName"))
            End If
        Next
    End Sub

    Public Sub FillListActivities(ByVal ListView1 As ListView)
        Dim dRow() As DataRow
        ' Activities are never filtered.
        dRow = Dataset_Facilities.Tables("tblActivity").Select()

        ListView1.Clear()
        ListView1.View = View.Details
        ListView1.CheckBoxes = True
        ListView1.Columns.Add("ID", 60, HorizontalAlignment.Center)
        ListView1.Columns.Add("Activity", 180, HorizontalAlignment.Left)
        For Each oRow As DataRow In dRow
            lSingleItem = ListView1.Items.Add(Trim(oRow("ID")))
            lSingleItem.SubItems.Add(oRow("Activity"))
        Next
    End Sub
End Module
