' Builds a facility reporting-completeness sheet in Excel and handles the form's "select all"
' checkboxes. RunCompleteness splices the shared Facilities, ReportingPeriod, ReportingPeriod1 and
' POSID strings straight into SQL IN (...) lists, so they must already hold valid value lists
' before it runs. It then fills a DataTable, writes the headers and rows cell by cell into a new
' workbook, and updates the progress bar and labels as it goes. The two criteria helpers copy
' values into the shared Filter*1 fields, either from the current selection or from the stored
' Filter* values.
Imports System.Net.Http
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.Office
Imports Microsoft.SharePoint.Client
Partial Public Class frmImportExport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the current selection strings into the Filter*1 fields, overwriting whatever
    ''' ReSetCriteriaVariableValues last put there.
    ''' </summary>
    Private Sub SetCriteriaVariableValues()

        FilterFacilities1 = Facilities
        FilterReportPeriod1 = ReportingPeriod
        FilterPOS1 = POSID

    End Sub
    ''' <summary>
    ''' Restores the Filter*1 fields from the Filter* values, reversing what
    ''' SetCriteriaVariableValues wrote.
    ''' </summary>
    Private Sub ReSetCriteriaVariableValues()

        FilterFacilities1 = FilterFacilities
        FilterReportPeriod1 = FilterReportPeriod
        FilterPOS1 = FilterPOS

    End Sub
    ''' <summary>
    ''' Check is typed As Object, so Checked is resolved at run time and every item in the list must
    ''' expose a settable Checked property. Only the Checked state ticks the items; Unchecked or
    ''' Indeterminate clears them all.
    ''' </summary>
    Private Sub CheckPOS_CheckedChanged(sender As Object, e As EventArgs) Handles CheckPOS.CheckedChanged
        If CheckPOS.CheckState = CheckState.Checked Then
            For Each Check As Object In ListPOS.Items
                Check.Checked = True
            Next
        Else
            For Each Check As Object In ListPOS.Items
                Check.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same all-or-nothing toggle as CheckPOS, applied to ListProgram items.
    ''' </summary>
    Private Sub CheckProgram_CheckedChanged(sender As Object, e As EventArgs) Handles CheckProgram.CheckedChanged
        If CheckProgram.CheckState = CheckState.Checked Then
            For Each Check As Object In ListProgram.Items
                Check.Checked = True
            Next
        Else
            For Each Check As Object In ListProgram.Items
                Check.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Ticks or clears every ListDistricts item to match the header checkbox.
    ''' </summary>
    Private Sub CheckDistrict_CheckedChanged(sender As Object, e As EventArgs) Handles CheckDistrict.CheckedChanged
        If CheckDistrict.CheckState = CheckState.Checked Then
            For Each Check As Object In ListDistricts.Items
                Check.Checked = True
            Next
        Else
            For Each Check As Object In ListDistricts.Items
                Check.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Ticks or clears every ListFacility item to match the header checkbox.
    ''' </summary>
    Private Sub CheckFacility_CheckedChanged(sender As Object, e As EventArgs) Handles CheckFacility.CheckedChanged
        If CheckFacility.CheckState = CheckState.Checked Then
            For Each Check As Object In ListFacility.Items
                Check.Checked = True
            Next
        Else
            For Each Check As Object In ListFacility.Items
                Check.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Ticks or clears every ListRegion item to match the header checkbox.
    ''' </summary>
    Private Sub CheckRegion_CheckedChanged(sender As Object, e As EventArgs) Handles CheckRegion.CheckedChanged
        If CheckRegion.CheckState = CheckState.Checked Then
            For Each Check As Object In ListRegion.Items
                Check.Checked = True
            Next
        Else
            For Each Check As Object In ListRegion.Items
                Check.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Does no work itself; it only delegates to criteria.
    ''' </summary>
    Private Sub cmdPivot_Click(sender As Object, e As EventArgs)

        criteria()

    End Sub
    Public Sub RunCompleteness()
        Dim i As Integer
        Dim x As Integer
        Dim strsql As String
        Dim ObjAP As Microsoft.Office.Interop.Excel.Application
        Dim ObjWk As Microsoft.Office.Interop.Excel.Workbook
        Dim ObjWs As Microsoft.Office.Interop.Excel.Worksheet

        'Workbook
        ObjAP = CreateObject("Excel.Application")
        ObjWk = ObjAP.Workbooks.Add()
        'Worksheet
        ObjWs = ObjWk.Worksheets(1)
        ' The sheet name is set through the collection's first sheet, which is the same object
        ' ObjWs holds.
        ObjWk.Worksheets(1).name = "Completness"

        Dim TempTableCompleteness As New DataSet

        ' The query is four UNIONed branches. The first three cover monthly, quarterly and weekly
        ' POS (ReportFrequency 1, 2, 3). Each cross-joins facilities, POS definitions and the
        ' chosen periods, then left-joins distinct (URSID, ReportPeriod, POS) rows from
        ' AllDataValue. Report_Available is 1 when any matching data exists and 0 otherwise.
        ' Example: one facility, two monthly POS and three months gives six candidate rows before
        ' the inner join to tblHTC_POS drops POS not linked to that facility.
        strsql = "SELECT Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode,URSID, Program, Report As POS, ReportPeriodName AS Period, ALreadyReported As Report_Available from (
                SELECT Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program, POSID, Report, ReportPeriodName, IIF([ReportPeriod] is null, 0,1) AS ALreadyReported,Fac1.URSID from (SELECT Region, District, Facility, URSID, period.ReportPeriodID, period.ReportPeriodName, Period.Frequency, POSID, Report, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program from tblFacilities, tblPOS_Definition,  (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, CONCAT(PeriodName, ' ' , YearName)AS ReportPeriodName, Frequency from tblPeriods, tblPeriodYear WHERE Frequency='Monthly' AND CONCAT(YearID,PeriodID) IN (" & ReportingPeriod & ")) AS Period where tblPOS_Definition.ReportFrequency=1 and URSID IN (" & Facilities & ")) AS Fac1 LEFT JOIN (SELECT URSID, ReportPeriod, POS FROM AllDataValue GROUP by URSID, ReportPeriod, POS) AS AllDataValue1 ON (Fac1.URSID=AllDataValue1.URSID and Fac1.ReportPeriodID=AllDataValue1.ReportPeriod and Fac1.POSID=AllDataValue1.POS)) AS A inner join tblHTC_POS on (tblHTC_POS.URS_ID=A.URSID and tblHTC_POS.POS1=A.POSID ) where POSID not in (25,26,28,29) and  POSID IN (" & POSID & ") group by Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program, POSID, Report, ReportPeriodName,ALreadyReported,URSID
                union
                SELECT Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode,URSID, Program, Report As Report_Type, ReportPeriodName AS Period, ALreadyReported As Report_Available from (
                SELECT Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program, POSID, Report, ReportPeriodName, IIF([ReportPeriod] is null, 0,1) AS ALreadyReported,Fac1.URSID from (SELECT Region, District, Facility, URSID, period.ReportPeriodID, period.ReportPeriodName, Period.Frequency, POSID, Report, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program from tblFacilities, tblPOS_Definition,  (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, CONCAT(PeriodName, ' ' , YearName)AS ReportPeriodName, Frequency from tblPeriods, tblPeriodYear WHERE Frequency='Quarterly' AND CONCAT(YearID,PeriodID) IN (" & ReportingPeriod & ")) AS Period where tblPOS_Definition.ReportFrequency=2 and URSID IN (" & Facilities & ")) AS Fac1 LEFT JOIN (SELECT URSID, ReportPeriod, POS FROM AllDataValue GROUP by URSID, ReportPeriod, POS) AS AllDataValue1 ON (Fac1.URSID=AllDataValue1.URSID and Fac1.ReportPeriodID=AllDataValue1.ReportPeriod and Fac1.POSID=AllDataValue1.POS)) AS A inner join tblHTC_POS on (tblHTC_POS.URS_ID=A.URSID and tblHTC_POS.POS1=A.POSID) where POSID not in (25,26,28,29) and  POSID IN (" & POSID & ") group by Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program, POSID, Report, ReportPeriodName,ALreadyReported,URSID
union
                SELECT Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode,URSID, Program, Report As Report_Type, ReportPeriodName AS Period, ALreadyReported As Report_Available from (
                SELECT Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program, POSID, Report, ReportPeriodName, IIF([ReportPeriod] is null, 0,1) AS ALreadyReported,Fac1.URSID from (SELECT Region, District, Facility, URSID, period.ReportPeriodID, period.ReportPeriodName, Period.Frequency, POSID, Report, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program from tblFacilities, tblPOS_Definition,  (SELECT Right(CONCAT(YearID,PeriodID),6)AS ReportPeriodID, CONCAT(PeriodName, ' ' , YearName)AS ReportPeriodName, Frequency from tblPeriods, tblPeriodYear WHERE Frequency='Weekly' AND Right(CONCAT(YearID,PeriodID),8) IN (" & ReportingPeriod1 & ")) AS Period where tblPOS_Definition.ReportFrequency=3 and URSID IN (" & Facilities & ")) AS Fac1 LEFT JOIN (SELECT URSID, ReportPeriod, POS FROM AllDataValue GROUP by URSID, ReportPeriod, POS) AS AllDataValue1 ON (Fac1.URSID=AllDataValue1.URSID and Fac1.ReportPeriodID=AllDataValue1.ReportPeriod and Fac1.POSID=AllDataValue1.POS)) AS A inner join tblHTC_POS on (tblHTC_POS.URS_ID=A.URSID and tblHTC_POS.POS1=A.POSID) where POSID not in (25,26,28,29) and  POSID IN (" & POSID & ") group by Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program, POSID, Report, ReportPeriodName,ALreadyReported,URSID
union
SELECT Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode,URSID, Program, 'Index Cascade (' + Report + ')' As POS, ReportPeriodName AS Period, ALreadyReported As Report_Available from (
                SELECT Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program, POSID, Report, ReportPeriodName, IIF([ReportPeriod] is null, 0,1) AS ALreadyReported,Fac1.URSID from (SELECT Region, District, Facility, URSID, period.ReportPeriodID, period.ReportPeriodName, Period.Frequency, POSID, Report, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program from tblFacilities, tblPOS_Definition,  (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, CONCAT(PeriodName, ' ' , YearName)AS ReportPeriodName, Frequency from tblPeriods, tblPeriodYear WHERE Frequency='Monthly' AND CONCAT(YearID,PeriodID) IN (" & ReportingPeriod & ")) AS Period where tblPOS_Definition.ReportFrequency=1 and URSID IN (" & Facilities & ")) AS Fac1 LEFT JOIN (SELECT URSID, ReportPeriod, POS FROM AllDataValue where IndicatorID IN (2501) GROUP by URSID, ReportPeriod, POS) AS AllDataValue1 ON (Fac1.URSID=AllDataValue1.URSID and Fac1.ReportPeriodID=AllDataValue1.ReportPeriod and Fac1.POSID=AllDataValue1.POS)) AS A inner join tblHTC_POS on (tblHTC_POS.URS_ID=A.URSID and tblHTC_POS.POS1=A.POSID ) where POSID not in (25,26,28,29) and POSID IN (20,175,176,177,178) and  POSID IN (" & POSID & ") group by Region, District, Facility, OrgUnit, WardOrgUnit, WardName,  CTCcode, Program, POSID, Report, ReportPeriodName,ALreadyReported,URSID

"
        ' UNION takes its column names from the first SELECT, so every row appears under POS, not
        ' Report_Type. UNION also drops duplicate rows. The weekly branch filters on the last 8
        ' characters against ReportingPeriod1 but joins on the last 6.
        Dim UrsCommand As New SqlDataAdapter(strsql, HSESDB)
        ' A timeout of zero lets the large query run with no time limit.
        UrsCommand.SelectCommand.CommandTimeout = 0
        UrsCommand.Fill(TempTableCompleteness, "tblCompleteness")
        Dim UrsDt2 As DataTable = TempTableCompleteness.Tables("tblCompleteness")

        ' With zero rows the data loop never runs, so the percentage never divides by zero and
        ' Excel opens with headers only.
        ProgressBar1.Maximum = UrsDt2.Rows.Count
        ProgressBar1.Value = 0
        Dim counter As Integer = 0

        ' Writes each column name into row 1 with a shaded fill. The widths for columns A to L
        ' cover the twelve result columns and are reapplied on every pass.
        For x = 0 To UrsDt2.Columns.Count - 1

            ObjWs.Cells(1, x + 1) = UrsDt2.Columns(x).ColumnName
            ObjWs.Cells(1, x + 1).Interior.ColorIndex = 15
            ObjWs.Columns("A").ColumnWidth = 10
            ObjWs.Columns("B").ColumnWidth = 15
            ObjWs.Columns("C").ColumnWidth = 20
            ObjWs.Columns("D").ColumnWidth = 17
            ObjWs.Columns("E").ColumnWidth = 17
            ObjWs.Columns("F").ColumnWidth = 20
            ObjWs.Columns("G").ColumnWidth = 10
            ObjWs.Columns("H").ColumnWidth = 10
            ObjWs.Columns("I").ColumnWidth = 10
            ObjWs.Columns("J").ColumnWidth = 20
            ObjWs.Columns("K").ColumnWidth = 11.5
            ObjWs.Columns("L").ColumnWidth = 17

        Next

        ' Excel cells are 1-based and row 1 holds the headers, so data row n goes to sheet row n +
        ' 1.
        For Each dtrowUrs1 As DataRow In UrsDt2.Rows
            counter = counter + 1

            For i = 0 To UrsDt2.Columns.Count - 1

                ' Every value crosses the interop boundary one cell at a time, so write time grows
                ' with rows times columns.
                ObjWs.Cells(counter + 1, i + 1) = dtrowUrs1(i)

            Next

            TotalRecord.Text = counter
            TotalRecord.Refresh()
            ProgressBar1.Value = counter
            ' Shows progress as a whole-number percentage; for example, row 50 of 200 gives 0.25,
            ' shown as 25%.
            Label4.Text = FormatPercent(counter / UrsDt2.Rows.Count, 0)
            ProgressBar1.Refresh()
            Label4.Refresh()
        Next
        ' Turns on AutoFilter anchored at the header row, giving every column a filter dropdown.
        ObjWs.Cells.AutoFilter(Field:=1)
        ' The workbook is neither saved nor closed here; making Excel visible hands it to the user
        ' to keep or discard.
        ObjAP.Visible = True
    End Sub
End Class
