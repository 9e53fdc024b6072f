' Fills the form's three list views for the mode held in ClickOption: ListPeriod with reporting
' periods, ListProgram with report types or aggregation levels, and ListPOS with indicators or
' charts where the mode needs them. Period rows and export definitions come from tables already
' loaded into Dataset_Facilities, except in Covid19Report mode, which queries the saved days
' first. Each list that is filled is cleared and its columns rebuilt, so the method can run again
' when the mode changes. The NewPivotTable and default modes also call FillIndicator or FillPOS.
Partial Public Class frmImportExport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Branches twice on ClickOption, first to pick the period rows and then to build the program
    ''' and indicator lists. A mode string matching none of the names falls to the Else branches and
    ''' gets tblReportingPeriods plus the SubPOS list. lSingleItem is not declared here, so each
    ''' added item is written into a shared field that ends up holding the last item added.
    ''' </summary>
    Private Sub ListviewFillOption()
        Dim I As Integer, mRowPeriod(), mRowProgram(), mRowPOS(), mRowExcel(), mRowMonthly() As DataRow
        If ClickOption = "DataTable" Then
            ' DataTable, Graph and CDCReport share tblReportingPeriods1, NewPivotTable uses
            ' tblReportingPeriods2, Covid19Report the saved Covid-19 days, and every other mode uses
            ' tblReportingPeriods.
            mRowPeriod = Dataset_Facilities.Tables("tblReportingPeriods1").Select()
        ElseIf ClickOption = "Graph" Then
            mRowPeriod = Dataset_Facilities.Tables("tblReportingPeriods1").Select()
        ElseIf ClickOption = "CDCReport" Then
            mRowPeriod = Dataset_Facilities.Tables("tblReportingPeriods1").Select()
        ElseIf ClickOption = "NewPivotTable" Then
            mRowPeriod = Dataset_Facilities.Tables("tblReportingPeriods2").Select()
        ElseIf ClickOption = "Covid19Report" Then
            ' the days the Covid-19 form saved (ReportPeriod YYMMDD, the period CovidReport reads)
            LoadTable(Dataset_Facilities, "tblCovidPeriods", "SELECT DISTINCT ReportPeriod AS ReportPeriodID, CONCAT(RIGHT(ReportPeriod, 2), '/', SUBSTRING(CAST(ReportPeriod AS varchar), 3, 2), '/20', LEFT(ReportPeriod, 2)) AS ReportPeriodName FROM AllDataValue WHERE POS IN (75, 76) ORDER BY ReportPeriod DESC")
            mRowPeriod = Dataset_Facilities.Tables("tblCovidPeriods").Select()
        Else
            mRowPeriod = Dataset_Facilities.Tables("tblReportingPeriods").Select()
        End If

        ' All three POS definition selections are made in every mode, though each branch below
        ' reads at most one of them: SubPOS rows for the default mode, ExcelExport rows for
        ' ExcellReport, and MonthlyExport rows for MonthlyReport and Covid19Report.
        mRowPOS = Dataset_Facilities.Tables("tblPOS_Def").Select("SubPOS is not Null")
        mRowExcel = Dataset_Facilities.Tables("tblPOS_Def").Select("ListProgram='ExcelExport'")
        mRowMonthly = Dataset_Facilities.Tables("tblPOS_Def").Select("ListProgram='MonthlyExport'")
        ''fill data in Listview
        ListPeriod.Clear()
        ' Clear above removes columns as well as items, which is why the two columns are added
        ' again here; without it, each call would add duplicate columns.
        ListPeriod.View = View.Details
        ListPeriod.Columns.Add("PeriodID", 70, HorizontalAlignment.Left)
        ListPeriod.Columns.Add("Reporting Period", 120, HorizontalAlignment.Left)
        For Each row In mRowPeriod
            ' Trim turns the ID into a string without surrounding spaces before it becomes the
            ' item text.
            lSingleItem = ListPeriod.Items.Add(Trim(row("ReportPeriodID")))
            lSingleItem.SubItems.Add(row("ReportPeriodName"))
        Next
        ''Fill data in Listview
        If ClickOption = "DataTable" Then
            mRowProgram = DataSet_DataReview.Tables("tblDataReviewIndicators").Select()
            ListProgram.Clear()
            ListProgram.CheckBoxes = True
            ListProgram.View = View.Details
            ' In DataTable mode ListProgram lists aggregation levels rather than programs. Each
            ' level row carries the same ID 25 and, in a zero-width third column, the key column
            ' name for that level, which is out of sight but still held in the item's SubItems.
            ListProgram.Columns.Add("ID", 50, HorizontalAlignment.Center)
            ListProgram.Columns.Add("Level", 100, HorizontalAlignment.Center)
            ListProgram.Columns.Add("3", 0, HorizontalAlignment.Left)
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("Organ")
            lSingleItem.SubItems.Add("OrganID")
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("Region")
            lSingleItem.SubItems.Add("RegionCode")
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("District")
            lSingleItem.SubItems.Add("DistrictCode")
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("Facility")
            lSingleItem.SubItems.Add("URSID")
            ListPOS.Clear()
            ListPOS.CheckBoxes = True
            ListPOS.View = View.Details
            ListPOS.Columns.Add("IndicatorID", 70, HorizontalAlignment.Center)
            ListPOS.Columns.Add("Program", 100, HorizontalAlignment.Left)
            ListPOS.Columns.Add("Indicator Name", 300, HorizontalAlignment.Left)
            ' Indicators come from DataSet_DataReview rather than Dataset_Facilities; an empty
            ' tblDataReviewIndicators leaves ListPOS with columns and no rows.
            For Each row In mRowProgram
                lSingleItem = ListPOS.Items.Add(Trim(row("IndicatorID")))
                lSingleItem.SubItems.Add(row("Program"))
                lSingleItem.SubItems.Add(row("Description"))
            Next
        ElseIf ClickOption = "CDCReport" Then
            mRowProgram = Dataset_Facilities.Tables("tblCDCIndicators").Select()
            ListProgram.Clear()
            ListProgram.CheckBoxes = True
            ListProgram.View = View.Details
            ListProgram.Columns.Add("ID", 50, HorizontalAlignment.Left)
            ListProgram.Columns.Add("Report Type", 100, HorizontalAlignment.Left)
            ' The zero-width Rank column stores 1 for Quarterly and 2 for SAPR/APR on the two
            ' fixed rows below.
            ListProgram.Columns.Add("Rank", 0, HorizontalAlignment.Left)
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("Quarterly")
            lSingleItem.SubItems.Add(1)
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("SAPR/APR")
            lSingleItem.SubItems.Add(2)
            ListPOS.Clear()
            ListPOS.CheckBoxes = True
            ListPOS.View = View.Details
            ListPOS.Columns.Add("IndicatorID", 70, HorizontalAlignment.Center)
            ListPOS.Columns.Add("IndicatorName", 100, HorizontalAlignment.Left)
            ' When CDC_Report is "Quarterly", the full indicator list selected above is replaced
            ' by the rows flagged Quarterly=1; any other value keeps every CDC indicator.
            If CDC_Report = "Quarterly" Then
                mRowProgram = Dataset_Facilities.Tables("tblCDCIndicators").Select("Quarterly=1")
            End If
            For Each row In mRowProgram
                lSingleItem = ListPOS.Items.Add(Trim(row("IndicatorID")))
                lSingleItem.SubItems.Add(row("IndicatorName"))
            Next
        ElseIf ClickOption = "Graph" Then
            ' Graph mode builds the same four level rows as DataTable mode but fills ListPOS from
            ' tblChart, with ChartID as the item text and ChartName under the Title column.
            mRowProgram = tblChart.Tables("tblChart").Select()
            ListProgram.Clear()
            ListProgram.CheckBoxes = True
            ListProgram.View = View.Details
            ListProgram.Columns.Add("ID", 50, HorizontalAlignment.Center)
            ListProgram.Columns.Add("Level", 100, HorizontalAlignment.Center)
            ListProgram.Columns.Add("3", 0, HorizontalAlignment.Left)
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("Organ")
            lSingleItem.SubItems.Add("OrganID")
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("Region")
            lSingleItem.SubItems.Add("RegionCode")
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("District")
            lSingleItem.SubItems.Add("DistrictCode")
            lSingleItem = ListProgram.Items.Add(25)
            lSingleItem.SubItems.Add("Facility")
            lSingleItem.SubItems.Add("URSID")
            ListPOS.Clear()
            ListPOS.CheckBoxes = True
            ListPOS.View = View.Details
            ListPOS.Columns.Add("ChartID", 70, HorizontalAlignment.Center)
            ListPOS.Columns.Add("Program", 100, HorizontalAlignment.Left)
            ListPOS.Columns.Add("Title", 300, HorizontalAlignment.Left)
            For Each row In mRowProgram
                lSingleItem = ListPOS.Items.Add(Trim(row("ChartID")))
                lSingleItem.SubItems.Add(row("Program"))
                lSingleItem.SubItems.Add(row("ChartName"))
            Next
        ElseIf ClickOption = "ExcellReport" Then
            ListProgram.Clear()
            ListProgram.CheckBoxes = True
            ListProgram.View = View.Details
            ListProgram.Columns.Add("ID", 60, HorizontalAlignment.Center)
            ListProgram.Columns.Add("Type Report", 160, HorizontalAlignment.Left)
            ListProgram.Columns.Add("Program", 80, HorizontalAlignment.Left)
            ' ExcellReport fills only ListProgram, from tblPOS_Def rows whose ListProgram is
            ' ExcelExport; this branch does not clear or refill ListPOS.
            For Each row In mRowExcel
                lSingleItem = ListProgram.Items.Add(Trim(row("POSID")))
                lSingleItem.SubItems.Add(row("Report"))
                lSingleItem.SubItems.Add(row("Program"))
            Next
        ElseIf ClickOption = "MonthlyReport" Or ClickOption = "Covid19Report" Then
            ListProgram.Clear()
            ListProgram.CheckBoxes = True
            ListProgram.View = View.Details
            ListProgram.Columns.Add("ID", 60, HorizontalAlignment.Center)
            ListProgram.Columns.Add("Type Report", 160, HorizontalAlignment.Left)
            ListProgram.Columns.Add("Program", 80, HorizontalAlignment.Left)
            For Each row In mRowMonthly
                lSingleItem = ListProgram.Items.Add(Trim(row("POSID")))
                lSingleItem.SubItems.Add(row("Report"))
                lSingleItem.SubItems.Add(row("Program"))
            Next
        ElseIf ClickOption = "NewPivotTable" Then
            ' This branch itself sets up no columns or items in ListProgram or ListPOS and calls
            ' FillIndicator instead.
            FillIndicator()
        Else
            ListProgram.Clear()
            ListProgram.CheckBoxes = True
            ListProgram.View = View.Details
            ListProgram.Columns.Add("ID", 60, HorizontalAlignment.Center)
            ListProgram.Columns.Add("Type Report", 160, HorizontalAlignment.Left)
            ListProgram.Columns.Add("Program", 80, HorizontalAlignment.Left)
            ' The default branch lists every tblPOS_Def row with a non-null SubPOS, and FillPOS is
            ' called only after ListProgram has been filled.
            For Each row In mRowPOS
                lSingleItem = ListProgram.Items.Add(Trim(row("POSID")))
                lSingleItem.SubItems.Add(row("Report"))
                lSingleItem.SubItems.Add(row("Program"))
            Next
            FillPOS()
        End If
    End Sub

End Class
