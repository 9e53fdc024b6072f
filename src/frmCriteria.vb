''' <summary>
''' A multi-step selection wizard where the user checks report type, period, regions, districts and
''' then facilities in ListView panels, and Next and Previous switch which panel is visible. Each
''' Next first calls criteria, which counts the checked items into the counter fields and joins
''' their codes into quoted lists. The step only advances when the current panel has at least one
''' checked item. The district list is rebuilt from the dataset when the user leaves the region
''' step, and Finish, Completeness, Export and Import unlock only on the facility step. All four
''' lists share one column-click sort routine and one sort-marker field.
''' </summary>
Public Class frmCriteria
    Dim Reg, Dis, Fac, PO, Mon, Yea, ReportType, Per As Integer
    Dim TypeofReport As String

    Private Sub frmMultiple_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub

    Private Sub frmMultiple_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        ' Closes the form whenever its Leave event fires, so checked items and the current step
        ' are not kept between visits.
        Me.Close()
    End Sub

    Private Sub CTCType()
    End Sub

    Private Sub FillRegion()

        Dim RItem As ListViewItem
        ' ListView.Clear removes the columns as well as the items, so adding the two columns below
        ' again does not duplicate them on a refill.
        ListRegion.Clear()

        ListRegion.View = View.Details
        ListRegion.Columns.Add("Code", 50, HorizontalAlignment.Center)
        ListRegion.Columns.Add("Region Name", 100, HorizontalAlignment.Left)

        ListRegion.CheckBoxes = True

        'Fill List

        Dim tblRegion As DataTable
        tblRegion = Dataset_Facilities.Tables("tblRegion")

        Dim RegionCodes() As DataRow
        ' The Select filter keeps only rows whose RegionCode compares greater than 03 under
        ' DataTable expression rules. Rows come back in table order, and each becomes one
        ' checkable item with the code as item text and the name as its subitem.
        RegionCodes = Dataset_Facilities.Tables("tblRegion").Select("RegionCode>03")

        For Each Region As DataRow In RegionCodes


            ' The item text is the code, which criteria later quotes into the Regions list and
            ' which the comparer sorts on for column 0.
            RItem = ListRegion.Items.Add(Region("RegionCode").ToString)

            RItem.SubItems.Add(Region("RegName").ToString)

        Next

    End Sub

    Private Sub FillDistrict()
        Dim RItem As ListViewItem

        ' Clearing drops every earlier district item, so checks made before going back to the
        ' region step are lost on each refill.
        ListDistricts.Clear()
        ListDistricts.View = View.Details
        ListDistricts.Columns.Add("Code", 50, HorizontalAlignment.Center)
        ListDistricts.Columns.Add("District Name", 120, HorizontalAlignment.Left)
        ListDistricts.CheckBoxes = True

        Dim tblDistrict As DataTable
        tblDistrict = Dataset_Facilities.Tables("tblDistrict")

        Dim RegionCodes() As DataRow
        ' FilterRegions and FilterDistricts are pasted verbatim inside IN ( ... ), so each must
        ' already be valid IN-list text, for example '04' , '07'. Only districts matching both
        ' lists are listed.
        RegionCodes = Dataset_Facilities.Tables("tblDistrict").Select("RegionCode In (" & FilterRegions & ")" & " AND DistrictCode In (" & FilterDistricts & ")")

        For Each District As DataRow In RegionCodes


            RItem = ListDistricts.Items.Add(District("DistrictCode").ToString)

            RItem.SubItems.Add(District("DisName").ToString)

        Next

    End Sub

    Private Sub FillFacility()

        ' Sets up the two facility columns and check boxes. No rows are added here.
        ListFacility.Clear()
        ListFacility.View = View.Details
        ListFacility.Columns.Add("URS ID", 60, HorizontalAlignment.Center)
        ListFacility.Columns.Add("Facility Name", 170, HorizontalAlignment.Left)
        ListFacility.CheckBoxes = True


    End Sub

    Private Sub FillPOS()

    End Sub

    Private Sub FillPeriod()

    End Sub

#Region "Sorting the List View Columns"
    ''' <summary>
    ''' One header reference is shared by all four lists' click handlers, so the marker that gets
    ''' stripped is on whichever column was sorted last in any list.
    ''' </summary>
    Private m_SortingColumn As ColumnHeader

    ''' <summary>
    ''' First click on a column sorts ascending. Clicking the same column again flips the order
    ''' based on its "&gt; " or "&lt; " prefix, and clicking a different column starts ascending
    ''' again.
    ''' </summary>
    Private Sub ListRegion_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListRegion.ColumnClick
        Dim new_sorting_column As ColumnHeader = ListRegion.Columns(e.Column)
        Dim sort_order As System.Windows.Forms.SortOrder
        If m_SortingColumn Is Nothing Then
            sort_order = System.Windows.Forms.SortOrder.Ascending
        Else
            If new_sorting_column.Equals(m_SortingColumn) Then
                If m_SortingColumn.Text.StartsWith("> ") Then
                    sort_order = System.Windows.Forms.SortOrder.Descending
                Else
                    sort_order = System.Windows.Forms.SortOrder.Ascending
                End If
            Else
                sort_order = System.Windows.Forms.SortOrder.Ascending
            End If

            ' Substring(2) strips the two-character "> " or "< " marker that was added on the
            ' previous click, so the header text never collects more than one marker.
            m_SortingColumn.Text = m_SortingColumn.Text.Substring(2)
        End If
        m_SortingColumn = new_sorting_column

        ' Display the new sort order.
        If (sort_order = System.Windows.Forms.SortOrder.Ascending) Then
            ' "> " marks ascending and "< " marks descending, and the prefix test above reads this
            ' text back as the only record of the current order.
            m_SortingColumn.Text = "> " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " & m_SortingColumn.Text

        End If

        ' Sort.
        ListRegion.ListViewItemSorter = New ListViewComparer(e.Column, sort_order)
        ' A new comparer is installed on each click, and Sort reorders the items with it at once.
        ListRegion.Sort()
    End Sub

    ''' <summary>
    ''' Same toggle logic as the region list, applied to the district list's columns.
    ''' </summary>
    Private Sub ListDistricts_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListDistricts.ColumnClick
        Dim new_sorting_column As ColumnHeader = ListDistricts.Columns(e.Column)
        Dim sort_order As System.Windows.Forms.SortOrder
        If m_SortingColumn Is Nothing Then
            sort_order = System.Windows.Forms.SortOrder.Ascending
        Else
            If new_sorting_column.Equals(m_SortingColumn) Then
                If m_SortingColumn.Text.StartsWith("> ") Then
                    sort_order = System.Windows.Forms.SortOrder.Descending
                Else
                    sort_order = System.Windows.Forms.SortOrder.Ascending
                End If
            Else
                sort_order = System.Windows.Forms.SortOrder.Ascending
            End If

            m_SortingColumn.Text = m_SortingColumn.Text.Substring(2)
        End If
        m_SortingColumn = new_sorting_column

        ' Display the new sort order.
        If (sort_order = System.Windows.Forms.SortOrder.Ascending) Then
            m_SortingColumn.Text = "> " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " & m_SortingColumn.Text

        End If

        ' Sort.
        ListDistricts.ListViewItemSorter = New ListViewComparer(e.Column, sort_order)
        ListDistricts.Sort()
    End Sub

    ''' <summary>
    ''' Same toggle logic, applied to the facility list's columns.
    ''' </summary>
    Private Sub ListFacility_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListFacility.ColumnClick
        Dim new_sorting_column As ColumnHeader = ListFacility.Columns(e.Column)
        Dim sort_order As System.Windows.Forms.SortOrder
        If m_SortingColumn Is Nothing Then
            sort_order = System.Windows.Forms.SortOrder.Ascending
        Else
            If new_sorting_column.Equals(m_SortingColumn) Then
                If m_SortingColumn.Text.StartsWith("> ") Then
                    sort_order = System.Windows.Forms.SortOrder.Descending
                Else
                    sort_order = System.Windows.Forms.SortOrder.Ascending
                End If
            Else
                sort_order = System.Windows.Forms.SortOrder.Ascending
            End If

            m_SortingColumn.Text = m_SortingColumn.Text.Substring(2)
        End If
        m_SortingColumn = new_sorting_column

        ' Display the new sort order.
        If (sort_order = System.Windows.Forms.SortOrder.Ascending) Then
            m_SortingColumn.Text = "> " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " & m_SortingColumn.Text

        End If

        ' Sort.
        ListFacility.ListViewItemSorter = New ListViewComparer(e.Column, sort_order)
        ListFacility.Sort()
    End Sub

    ''' <summary>
    ''' Same toggle logic, applied to the POS list's columns.
    ''' </summary>
    Private Sub ListPOS_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListPOS.ColumnClick
        Dim new_sorting_column As ColumnHeader = ListPOS.Columns(e.Column)
        Dim sort_order As System.Windows.Forms.SortOrder
        If m_SortingColumn Is Nothing Then
            sort_order = System.Windows.Forms.SortOrder.Ascending
        Else
            If new_sorting_column.Equals(m_SortingColumn) Then
                If m_SortingColumn.Text.StartsWith("> ") Then
                    sort_order = System.Windows.Forms.SortOrder.Descending
                Else
                    sort_order = System.Windows.Forms.SortOrder.Ascending
                End If
            Else
                sort_order = System.Windows.Forms.SortOrder.Ascending
            End If

            m_SortingColumn.Text = m_SortingColumn.Text.Substring(2)
        End If
        m_SortingColumn = new_sorting_column

        ' Display the new sort order.
        If (sort_order = System.Windows.Forms.SortOrder.Ascending) Then
            m_SortingColumn.Text = "> " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " & m_SortingColumn.Text

        End If

        ' Sort.
        ListPOS.ListViewItemSorter = New ListViewComparer(e.Column, sort_order)
        ListPOS.Sort()
    End Sub

    ''' <summary>
    ''' Orders ListView items by the text of one column, so codes compare as strings: "10" sorts
    ''' before "9" because '1' comes before '9'.
    ''' </summary>
    Private Class ListViewComparer
        Implements System.Collections.IComparer

        Private ReadOnly m_Column As Integer
        Private ReadOnly m_Order As System.Windows.Forms.SortOrder

        Public Sub New(ByVal column As Integer, ByVal order As System.Windows.Forms.SortOrder)
            m_Column = column
            m_Order = order
        End Sub

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim itemX As ListViewItem = CType(x, ListViewItem)
            Dim itemY As ListViewItem = CType(y, ListViewItem)
            ' An item with fewer subitems than the chosen column index is treated as empty text,
            ' so it sorts first in ascending order instead of throwing.
            Dim textX As String = If(m_Column < itemX.SubItems.Count, itemX.SubItems(m_Column).Text, "")
            Dim textY As String = If(m_Column < itemY.SubItems.Count, itemY.SubItems(m_Column).Text, "")
            ' String.Compare with no options is culture-sensitive and case-sensitive. Descending
            ' order just negates the result, so equal items stay equal (0).
            Dim result As Integer = String.Compare(textX, textY)
            If m_Order = System.Windows.Forms.SortOrder.Descending Then
                result = -result
            End If
            Return result
        End Function
    End Class


#End Region

    Private Sub cmdNext_Click(sender As Object, e As EventArgs) Handles cmdNext.Click
        ' Counts are recomputed before any test below, so they reflect the checks the user has
        ' just made on the visible list.
        criteria()
        ' The first visible panel in this ElseIf chain decides the current step, so the order of
        ' the tests matters if more than one panel is visible.
        If ListTypeofReport.Visible = True Then
            If ReportType > 0 Then

                ListTypeofReport.Visible = False
                ListPeriod.Visible = True
                ListRegion.Visible = False
                ListDistricts.Visible = False
                ListFacility.Visible = False
                ListPOS.Visible = False
                cmdPrevious.Enabled = True
                cmdNext.Enabled = True
                Label1.Text = "Select Reporting Period"

            Else
                MsgBox("Check at least one Type of report")
            End If
        ElseIf ListPeriod.Visible = True Then
            ' Leaving the period step needs both Mon and Yea above zero.
            If Mon > 0 And Yea > 0 Then

                ListTypeofReport.Visible = False
                ListPeriod.Visible = False
                ListRegion.Visible = True
                ListDistricts.Visible = False
                ListFacility.Visible = False
                ListPOS.Visible = False
                cmdPrevious.Enabled = True
                cmdNext.Enabled = True
                CheckRegion.Visible = True
                CheckDistrict.Visible = False
                CheckFacility.Visible = False
                CheckPOS.Visible = False
                Label1.Text = "Select Region"

            Else
                MsgBox("Check at least one Year and Reporting Quarter")
            End If

        ElseIf ListRegion.Visible = True Then
            ' Reg is the number of checked regions from criteria, so an empty selection keeps the
            ' user on this step with a message.
            If Reg > 0 Then
                ListTypeofReport.Visible = False
                ListRegion.Visible = False
                ListDistricts.Visible = True
                ListFacility.Visible = False
                ListPOS.Visible = False
                cmdPrevious.Enabled = True
                cmdNext.Enabled = True
                CheckRegion.Visible = False
                CheckDistrict.Visible = True
                ' Unchecking the select-all box happens before FillDistrict replaces the items, so
                ' any uncheck it triggers only touches the old items.
                CheckDistrict.Checked = False
                CheckFacility.Visible = False
                CheckPOS.Visible = False
                Label1.Text = "Select District"

                FillDistrict()
            Else
                MsgBox("Check at least one region")
            End If

        ElseIf ListDistricts.Visible = True Then
            If Dis > 0 Then
                ListTypeofReport.Visible = False
                ListRegion.Visible = False
                ListDistricts.Visible = False
                ListFacility.Visible = True
                ListPOS.Visible = False
                cmdPrevious.Enabled = True
                ' The facility step is the last step, so Next is turned off and the four action
                ' buttons are turned on instead.
                cmdNext.Enabled = False
                CheckRegion.Visible = False
                CheckDistrict.Visible = False
                CheckFacility.Visible = True
                CheckFacility.Checked = False
                CheckPOS.Visible = False
                Label1.Text = "Select Facility"
                FillFacility()
                cmdFinish.Enabled = True
                cmdCompleteness.Enabled = True
                cmdExport.Enabled = True
                cmdImport.Enabled = True
            Else
                MsgBox("Check at least one District")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reverses one step of cmdNext, testing the visible panel from the last step back to the
    ''' first. Leaving the facility step turns the action buttons off again.
    ''' </summary>
    Private Sub cmdPrevious_Click(sender As Object, e As EventArgs) Handles cmdPrevious.Click
        If ListPOS.Visible = True Then
            ListRegion.Visible = False
            ListDistricts.Visible = False
            ListFacility.Visible = True
            ListPOS.Visible = False
            cmdNext.Enabled = True
            cmdPrevious.Enabled = True
            CheckRegion.Visible = False
            CheckDistrict.Visible = False
            CheckFacility.Visible = True
            CheckPOS.Visible = False
            Label1.Text = "Select Facility"
            cmdFinish.Enabled = False
            cmdCompleteness.Enabled = False
            cmdExport.Enabled = False
            cmdImport.Enabled = False

        ElseIf ListFacility.Visible = True Then
            ListRegion.Visible = False
            ListDistricts.Visible = True
            ListFacility.Visible = False
            ListPOS.Visible = False
            cmdPrevious.Enabled = True
            cmdNext.Enabled = True
            cmdFinish.Enabled = False
            cmdCompleteness.Enabled = False
            cmdExport.Enabled = False
            cmdImport.Enabled = False
            CheckRegion.Visible = False
            CheckDistrict.Visible = True
            CheckFacility.Visible = False
            CheckPOS.Visible = False
            Label1.Text = "Select District"

        ElseIf ListDistricts.Visible = True Then
            'show  region selected
            ListRegion.Visible = True
            ListDistricts.Visible = False
            ListFacility.Visible = False
            ListPOS.Visible = False
            cmdPrevious.Enabled = True
            cmdNext.Enabled = True
            CheckRegion.Visible = True
            CheckDistrict.Visible = False
            CheckFacility.Visible = False
            CheckPOS.Visible = False
            Label1.Text = "Select Region"

        ElseIf ListRegion.Visible = True Then
            ListPeriod.Visible = True
            ListRegion.Visible = False
            ListDistricts.Visible = False
            ListFacility.Visible = False
            ListPOS.Visible = False
            CheckRegion.Visible = False
            CheckDistrict.Visible = False
            CheckFacility.Visible = False
            CheckPOS.Visible = False
            ' The way back from the region step to the period step stays open only when the parent
            ' MDI form's active child has the same Name as frmCTC or frmPMTCT. Or (not OrElse)
            ' evaluates both comparisons.
            If Me.ParentForm.ActiveMdiChild.Name = frmCTC.Name Or Me.ParentForm.ActiveMdiChild.Name = frmPMTCT.Name Then
                cmdPrevious.Enabled = True
            Else
                cmdPrevious.Enabled = False
            End If

            cmdNext.Enabled = True
            Label1.Text = "Select Reporting Period"
        ElseIf ListPeriod.Visible = True Then
            ListPeriod.Visible = False
            ListTypeofReport.Visible = True
            ListRegion.Visible = False
            ListDistricts.Visible = False
            ListFacility.Visible = False
            ListPOS.Visible = False
            cmdPrevious.Enabled = False
            cmdNext.Enabled = True
            Label1.Text = "Select Type of Report"

        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the selection counters and the quoted code lists from the current check marks in
    ''' the region, district and facility lists. Regions, Districts and Facilities are not declared
    ''' in this class.
    ''' </summary>
    Private Sub criteria()
        CTCType()
        Reg = 0
        Dim ctr As Integer
        For Each Region As ListViewItem In ListRegion.Items
            If Region.Checked = True Then
                ' Reg counts only checked items, for example 2 when regions 04 and 07 are ticked
                ' out of five.
                Reg = Reg + 1

            End If
        Next
        ctr = 0
        Regions = ""

        For Each Region As ListViewItem In ListRegion.Items
            If Region.Checked = True Then

                ' ctr tells whether a separator is needed. Checked codes 04 then 07 produce '04' ,
                ' '07', and no checked item leaves the string empty.
                If ctr = 0 Then
                    Regions = "'" & Region.Text & "'"
                Else
                    Regions = Regions & " , " & "'" & Region.Text & "'"
                End If
                ctr = ctr + 1
            End If
        Next
        Dis = 0
        ' District and Facility are not typed in these loops, so Checked and Text are resolved at
        ' run time on each ListViewItem.
        For Each District In ListDistricts.Items
            If District.Checked = True Then
                Dis = Dis + 1
            End If
        Next

        ctr = 0
        Districts = ""

        For Each District In ListDistricts.Items
            If District.Checked = True Then
                If ctr = 0 Then
                    Districts = "'" & District.Text & "'"
                Else
                    Districts = Districts & " , " & "'" & District.Text & "'"
                End If
                ctr = ctr + 1
            End If
        Next
        Fac = 0
        For Each Facility In ListFacility.Items
            If Facility.Checked = True Then
                Fac = Fac + 1
            End If
        Next
        ctr = 0
        Facilities = ""

        For Each Facility In ListFacility.Items
            If Facility.Checked = True Then
                If ctr = 0 Then
                    Facilities = "'" & Facility.Text & "'"
                Else
                    Facilities = Facilities & " , " & "'" & Facility.Text & "'"
                End If
                ctr = ctr + 1
            End If
        Next
    End Sub

    Private Sub cmdFinish_Click(sender As Object, e As EventArgs) Handles cmdFinish.Click
        ' Finish only refreshes the counters and the quoted lists from the current checks, and so
        ' do Completeness, Export and Import below.
        criteria()
    End Sub

    Private Sub cmdCompleteness_Click(sender As Object, e As EventArgs) Handles cmdCompleteness.Click
        criteria()
    End Sub

    Private Sub CheckRegion_CheckedChanged(sender As Object, e As EventArgs) Handles CheckRegion.CheckedChanged
        ' Any state other than Checked, including Indeterminate, unchecks every region, so the box
        ' works as a select-all or clear-all toggle.
        If CheckRegion.CheckState = CheckState.Checked Then
            For Each Region As ListViewItem In ListRegion.Items
                Region.Checked = True
            Next

        Else
            For Each Region As ListViewItem In ListRegion.Items
                Region.Checked = False
            Next
        End If
    End Sub

    Private Sub CheckDistrict_CheckedChanged(sender As Object, e As EventArgs) Handles CheckDistrict.CheckedChanged
        ' Select-all or clear-all for the districts currently loaded, which are the ones
        ' FillDistrict added for the chosen regions.
        If CheckDistrict.CheckState = CheckState.Checked Then
            For Each District In ListDistricts.Items
                District.Checked = True
            Next

        Else
            For Each District In ListDistricts.Items
                District.Checked = False
            Next
        End If
    End Sub

    Private Sub CheckFacility_CheckedChanged(sender As Object, e As EventArgs) Handles CheckFacility.CheckedChanged
        ' Select-all or clear-all for whatever items the facility list holds at that moment.
        If CheckFacility.CheckState = CheckState.Checked Then
            For Each Facility In ListFacility.Items
                Facility.Checked = True
            Next

        Else
            For Each Facility In ListFacility.Items
                Facility.Checked = False
            Next
        End If
    End Sub

    Private Sub CheckPOS_CheckedChanged(sender As Object, e As EventArgs) Handles CheckPOS.CheckedChanged
        ' Select-all or clear-all for the POS list items.
        If CheckPOS.CheckState = CheckState.Checked Then
            For Each POS In ListPOS.Items
                POS.Checked = True
            Next

        Else
            For Each POS In ListPOS.Items
                POS.Checked = False
            Next
        End If
    End Sub

    Private Sub cmdExport_Click(sender As Object, e As EventArgs) Handles cmdExport.Click
        criteria()
    End Sub

    Private Sub cmdImport_Click(sender As Object, e As EventArgs) Handles cmdImport.Click
        criteria()
    End Sub

    Private Sub frmCriteria_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the region list is filled at load. The district list is filled later by cmdNext
        ' from the chosen regions.
        FillRegion()
        FillPOS()
        FillPeriod()
        ListDistricts.Visible = False
        ListFacility.Visible = False
        ListPOS.Visible = False
        ' The form opens on the region step with Previous disabled, even though cmdNext also
        ' handles type-of-report and period steps before it.
        ListRegion.Visible = True
        CheckRegion.Visible = False
        CheckDistrict.Visible = False
        CheckFacility.Visible = False
        CheckPOS.Visible = False
        cmdCompleteness.Enabled = False
        ListTypeofReport.Visible = False

        cmdPrevious.Enabled = False
        cmdNext.Enabled = True
        cmdFinish.Enabled = False
        ' Setting Checked to False fires CheckedChanged only if the value actually changes, in
        ' which case it clears every item of that list.
        CheckRegion.Checked = False
        CheckDistrict.Checked = False
        CheckFacility.Checked = False
        CheckPOS.Checked = False

    End Sub

End Class
