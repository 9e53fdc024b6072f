Imports System.Data.SqlClient
Imports MySql
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop.Excel
Imports QuabeTec.ExportXls
Imports System.Math
Imports System.Net.Mail
Imports System.IO.Compression

Partial Public Class frmImportExport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exports DATIM indicator totals to a new, unsaved Excel workbook. It collects the checked
    ''' facility and program IDs and runs one query for each matching indicator mapping row. All
    ''' results go into one DataSet table, which is then copied row by row under a grey header row
    ''' while the progress controls update.
    ''' </summary>
    Public Sub RunDATIM()
        Dim ExcXLS As excel.Application, ExcBook As excel.Workbook, ExcSheet As excel.Worksheet
        ExcXLS = CreateObject("Excel.Application")
        ExcBook = ExcXLS.Workbooks.Add
        ExcSheet = ExcBook.Worksheets(1)
        ExcBook.Worksheets(1).name = "Completness"
        Dim ds As New DataSet
        Dim ClosingQuery As String
        Dim Results As String
        Dim Total As String

        'Gather All DATIM IDs
        Dim DatimPOSIDs As String = -1
        ' Starting the list at -1 means the IN clause is never empty; for example, checking
        ' facilities 12 and 40 gives "-1,12,40".
        For Each rowView In ListFacility.Items
            If rowView.Checked = True Then
                DatimPOSIDs = DatimPOSIDs & "," & rowView.Text
            End If
        Next
        ' This uses the same -1 seed, so the Select filter below stays valid when no program is
        ' checked and simply matches no rows.
        DATIM_POSID = -1
        For Each rowView In ListProgram.Items
            If rowView.Checked = True Then
                DATIM_POSID = DATIM_POSID & "," & rowView.Text
            End If
        Next


        Dim DatimDefinitonTable As DataTable = Dataset_Facilities.Tables("tblCDCIndicatorMapping")
        ' Each mapping row whose Status is among the checked programs produces one query in the
        ' loop below.
        Dim DatimPOS_Columns As DataRow() = Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select("Status IN (" & DATIM_POSID & ")")

        ds.Clear()

        ' Results and Total are placed in IN lists. Indicator names in Results add their Value and
        ' names in Total subtract it. Any other name yields Null, which SUM ignores. For example,
        ' 10 for a Results name and 3 for a Total name give a TotalValue of 7.
        For Each row As DataRow In DatimPOS_Columns
            Results = row.Item("Positive_variables")
            Total = row.Item("Negative_variables")
            ClosingQuery = vbNullString
            ClosingQuery = "Select tblFacilities.Region, tblFacilities.District_CDC, tblFacilities.District_CDC AS Facility, " & row.Item("IndicatorID") & " AS Which_90,'" & row.Item("ExelSheetColumnName") & "'  AS ExcellColumnName, '" & row.Item("IndicatorDescription") & "'  AS Indicator ,'" & row.Item("AgeGroup") & "'  AS AgeGroup, '" & row.Item("Sex") & "'  AS Sex ,'" & row.Item("IndicatorName") & "'  AS IndicatorName, '" & row.Item("HIVStatus") & "'  AS HIVStatus, '" & row.Item("POSName") & "'  AS POSName, '" & row.Item("Target_Result") & "'  AS Target_Result, ReportQ.ReportPeriod, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & Results & "), [Value], iif([IndicatorName] IN (" & Total & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & row.Item("POS") & ") AND AllDataValue.URSID IN (" & DatimPOSIDs & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) inner join (Select CONCAT(tblPeriodYear.YearID,tblPeriods.PeriodID) AS PeriodID, CONCAT(CONCAT(tblPeriods.Quarter, '  '), tblPeriodYear.YearName) AS ReportPeriod from tblPeriods, tblPeriodYear) AS ReportQ ON (ReportQ.PeriodID=DATA.ReportPeriod)  GROUP BY tblFacilities.Region, tblFacilities.District_CDC, ReportQ.ReportPeriod"
            Dim SiteData As String
            SiteData = vbNullString
            ' The mapping row's fields are inserted as constant text columns, so every result row
            ' carries its indicator metadata. The rows are grouped per region, district, SNU,
            ' facility and period. ReportQ matches the concatenated year and period IDs against
            ' DATA.ReportPeriod and replaces them with a quarter-plus-year label.
            SiteData = "Select tblFacilities.Region, tblFacilities.District_CDC, tblFacilities.MC_Static_Campaign AS SNU, tblFacilities.Facility_CDC AS Facility, '" & row.Item("Program") & "' AS Program,'" & row.Item("ExelSheetColumnName") & "'  AS ExcellColumnName, '" & row.Item("IndicatorDescription") & "'  AS Indicator ,'" & row.Item("AgeGroup") & "'  AS AgeGroup, '" & row.Item("Sex") & "'  AS Sex ,'" & row.Item("IndicatorName") & "'  AS IndicatorName, '" & row.Item("HIVStatus") & "'  AS HIVStatus, '" & row.Item("POSName") & "'  AS POSName, '" & row.Item("Target_Result") & "'  AS Target_Result, ReportQ.ReportPeriod, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & Results & "), [Value], iif([IndicatorName] IN (" & Total & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & row.Item("POS") & ") AND AllDataValue.URSID IN (" & DatimPOSIDs & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) inner join (Select CONCAT(tblPeriodYear.YearID,tblPeriods.PeriodID) AS PeriodID, CONCAT(CONCAT(tblPeriods.Quarter, '  '), tblPeriodYear.YearName) AS ReportPeriod from tblPeriods, tblPeriodYear) AS ReportQ ON (ReportQ.PeriodID=DATA.ReportPeriod)  GROUP BY tblFacilities.Region, tblFacilities.District_CDC, tblFacilities.MC_Static_Campaign, tblFacilities.Facility_CDC, ReportQ.ReportPeriod"

            Dim ApplicationAdapter As New SqlClient.SqlDataAdapter(SiteData, HSESDB)

            ' Every pass fills the same "tblCompleteness" table, so the rows from all mapping rows
            ' accumulate in it before export.
            ApplicationAdapter.Fill(ds, "tblCompleteness")

        Next
        '---
        '---
        Dim ImportTable As DataTable = ds.Tables("tblCompleteness")
        ' The table exists only if at least one Fill ran. Excel is quit first so that the hidden
        ' instance started above does not stay open.
        If ImportTable Is Nothing Then
            ' No DATIM mapping row for the checked programs, so no query ran.
            ExcXLS.Quit()
            MsgBox("There is no DATIM indicator for the selected program")
            Exit Sub
        End If
        ' The progress bar counts data rows, so its maximum is the row count.
        ProgressBar1.Maximum = ImportTable.Rows.Count
        ProgressBar1.Value = 0
        '---
        '---
        Dim i As Integer = 0
        Dim j As Integer
        ' Header names go in row 1 because Excel cells are 1-based. The fixed column widths are
        ' reapplied on each pass with the same values.
        For j = 0 To ImportTable.Columns.Count - 1
            ExcSheet.Cells(1, j + 1) = ImportTable.Columns(j).ColumnName
            ExcSheet.Cells(1, j + 1).Interior.ColorIndex = 15
            ExcSheet.Columns("A").ColumnWidth = 10
            ExcSheet.Columns("B").ColumnWidth = 15
            ExcSheet.Columns("C").ColumnWidth = 15
            ExcSheet.Columns("D").ColumnWidth = 20
            ExcSheet.Columns("E").ColumnWidth = 10
            ExcSheet.Columns("F").ColumnWidth = 10
            ExcSheet.Columns("G").ColumnWidth = 20
            ExcSheet.Columns("H").ColumnWidth = 11.5
            ExcSheet.Columns("I").ColumnWidth = 17

        Next


        '---
        '---
        For Each rows As DataRow In ImportTable.Rows
            ' Row i is written to sheet row i+1 so that it falls below the header row.
            i += 1
            For j = 0 To ImportTable.Columns.Count - 1
                ExcSheet.Cells(i + 1, j + 1) = rows(j)
            Next
            TotalRecord.Text = i
            TotalRecord.Refresh()
            ProgressBar1.Value = i
            ' The label shows progress as a whole percentage; for example, 50 of 200 rows gives
            ' 25%.
            Label4.Text = FormatPercent(i / ImportTable.Rows.Count, 0)
            ' Explicit Refresh calls repaint the controls because this loop runs without yielding
            ' to the message loop.
            ProgressBar1.Refresh()
            Label4.Refresh()
        Next

        ' A filter is set on the header row before the workbook is shown to the user.
        ExcSheet.Cells.AutoFilter(1)
        ExcXLS.Visible = True
    End Sub

    ''' <summary>
    ''' Rebuilds frmCTC's CD4 baseline and follow-up fields as "count350/count", for example "4/10"
    ''' when the _350 box holds 4 and the other holds 10.
    ''' </summary>
    Private Sub clearCD4()

        frmCTC.CD4Base.Text = vbNullString
        frmCTC.CD4Followup.Text = vbNullString

        frmCTC.CD4Base.Text = frmCTC.NumberCD4Base_350.Text & "/" & frmCTC.NumberCD4Base.Text
        frmCTC.CD4Followup.Text = frmCTC.NumberCD4Followup_350.Text & "/" & frmCTC.NumberCD4Followup.Text
    End Sub

End Class
