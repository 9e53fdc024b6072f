Partial Public Class frmImportExport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts the checked items of every wizard list and builds the lists the jobs place inside
    ''' IN (...): region and district codes quoted, facility, service and period IDs bare.
    ''' </summary>
    Private Sub criteria()
        Regions = CheckedItems(ListRegion, Reg, True)
        Districts = CheckedItems(ListDistricts, Dis, True)
        Facilities = CheckedItems(ListFacility, Fac, False)
        RegionSelected = Regions
        DistrictSelected = Districts

        ' ListProgram holds report types, levels or indicators, ListPOS service points, indicators,
        ' charts or variables, depending on ClickOption.
        IndicatorGroup = CheckedItems(ListProgram, Prog, False)
        Dim Services As String = CheckedItems(ListPOS, PO1, False)
        Variables = "(" & Services & ")"
        If ClickOption = "DataTable" Or ClickOption = "Graph" Or ClickOption = "CDCReport" Or ClickOption = "NewPivotTable" Then
            POSID = Services
            PO = PO1
        Else
            ' The checked reports are service points too; RunCompleteness leaves out the parents 25, 26, 28, 29.
            POSID = IndicatorGroup & If(Prog > 0 And PO1 > 0, " , ", "") & Services
            PO = Prog + PO1
        End If
        For Each item As ListViewItem In ListProgram.Items
            If item.Checked = True Then
                If ClickOption = "CDCReport" Then CDC_Report = item.SubItems(1).Text
                MelnemexReport = item.SubItems(1).Text
            End If
        Next

        ' AllDataValue keeps the last 6 digits of a weekly period ID, RunCompleteness matches 8.
        Per = 0
        ReportingPeriod = ""
        ReportingPeriod1 = ""
        For Each item As ListViewItem In ListPeriod.Items
            If item.Checked = True Then
                Dim Separator As String = If(Per = 0, "", " , ")
                ReportingPeriod = ReportingPeriod & Separator & Strings.Right(Trim(item.Text), 6)
                ReportingPeriod1 = ReportingPeriod1 & Separator & Strings.Right(Trim(item.Text), 8)
                ' The list runs latest first: the first checked period is the last quarter the data review comments on.
                If Per = 0 Then ReportingPeriodQuarterLast = Strings.Right(Trim(item.Text), 6)
                Per = Per + 1
            End If
        Next
        ReportingPeriodQuarter = ReportingPeriod
        NewPivotPeriod = ReportingPeriod
        NewPivotPeriod2 = ReportingPeriod
    End Sub

    Private Function CheckedItems(ByVal List As ListView, ByRef Count As Integer, ByVal Quoted As Boolean) As String
        Dim Items As String = ""
        Count = 0
        For Each item As ListViewItem In List.Items
            If item.Checked = True Then
                If Count > 0 Then Items = Items & " , "
                Items = Items & If(Quoted, "'" & Trim(item.Text).Replace("'", "''") & "'", Trim(item.Text))
                Count = Count + 1
            End If
        Next
        Return Items
    End Function

End Class
