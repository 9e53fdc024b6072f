Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel

Module ModPivot
    Public LevelSelection As String = "Facility"
    Private Sub ImportDataTable()

    End Sub
    ''' <summary>
    ''' Builds an Excel pivot workbook for the given level. It fills the level's stored query with
    ''' the shared ReportingPeriod, POSID and Facilities values, loads the result, pastes it into a
    ''' new workbook, then pivots IndGroup against Period and sums Value. If the query returns no
    ''' rows or too many, Excel is closed without being shown.
    ''' </summary>
    Public Sub CreatPivot(LevelSelection1 As String)

        Dim Reportds As New DataSet()
        Dim Query As String
        Dim oXL As New Excel.Application
        Dim oWB As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        ' Starts Excel through COM. From here on every step drives this one Excel instance, and
        ' the instance stays open for the user when the method succeeds.
        oXL = CreateObject("Excel.Application") 'open excel

        oWB = oXL.Workbooks.Add
        oSheet = oWB.Worksheets(1)

        Dim pk_query As String = "Facility_MainPivotQuery"
        ' Resets the shared Loopcounter before each export, so every run starts from zero.
        Loopcounter = 0

        ' The stored query text holds VB-style concatenation markers such as "" & ReportingPeriod
        ' & "", including the quote characters. Replacing the whole marker splices the raw value
        ' into the SQL, so each value must already be valid SQL list text, such as quoted or
        ' numeric items for an IN clause.
        Query = QueryIndicator_Parameter(pk_query).Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), ReportingPeriod).Replace(Chr(34) + " & POSID & " + Chr(34), POSID).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities)

        ' Picks the query template by level. "Facility" reuses the query already built from
        ' Facility_MainPivotQuery, and any unlisted level falls back to the VELTETEC template.
        ' Every branch applies the same three marker replacements.
        Select Case LevelSelection1

            Case "VELTETEC"
                Query = QueryIndicator_Parameter("VELTETEC_MainPivotQuery").Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), ReportingPeriod).Replace(Chr(34) + " & POSID & " + Chr(34), POSID).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities)

            Case "Region"
                Query = QueryIndicator_Parameter("Region_MainPivotQuery").Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), ReportingPeriod).Replace(Chr(34) + " & POSID & " + Chr(34), POSID).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities)
            Case "District"

                Query = QueryIndicator_Parameter("District_MainPivotQuery").Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), ReportingPeriod).Replace(Chr(34) + " & POSID & " + Chr(34), POSID).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities)
            Case "Facility"
                ' The markers were already replaced on the line above the Select, so this second
                ' pass only changes text if a spliced value itself contains marker text.
                Query = Query.Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), ReportingPeriod).Replace(Chr(34) + " & POSID & " + Chr(34), POSID).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities)


            Case Else
                Query = QueryIndicator_Parameter("VELTETEC_MainPivotQuery").Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), ReportingPeriod).Replace(Chr(34) + " & POSID & " + Chr(34), POSID).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities)

        End Select


        Reportds.Clear()
        ' The adapter opens and closes the HSESDB connection itself, and it creates the tblPivot
        ' table with one column per query column.
        Dim daReport As New SqlDataAdapter(Query, HSESDB)
        daReport.Fill(Reportds, "tblPivot")
        Dim dt As DataTable = Reportds.Tables("tblPivot")
        Dim cmn As Integer = dt.Rows.Count
        ' The progress bar's range is sized to the row count here, but this method never advances
        ' the bar.
        frmImportExport.ProgressBar1.Maximum = cmn
        ' 1048576 is the row limit of an Excel worksheet. Past it the data cannot be pasted, so
        ' Excel is closed with alerts off and the method returns before any workbook is shown.
        If cmn > 1048576 Then
            MsgBox("Maximum row reached and excel cannot handle", MsgBoxStyle.Information, "Information")
            oXL.DisplayAlerts = False
            oXL.Quit()
            Return
        End If
        If dt.Rows.Count > 0 Then
            Dim RowCount As Integer = dt.Rows.Count
            Dim ColumnCount As Integer = dt.Columns.Count
            Dim ColumnCount_Loop As Integer = dt.Columns.Count - 1
            ' VB array bounds are upper bounds, so this gives RowCount+1 rows and ColumnCount
            ' columns. Row 0 is the header and rows 1..RowCount hold data. For example, 3 data
            ' rows and 4 columns give dataArray(3,3), a 4x4 block.
            Dim dataArray(RowCount, ColumnCount_Loop)
            Dim r As Integer
            Dim c As Integer

            'For Header Text
            r = 0
            ' The row loop only makes the header run once; Exit For stops after the first row.
            ' Because of the Rows.Count check above, this loop always runs.
            For Each dRow As DataRow In dt.Rows
                For c = 0 To ColumnCount_Loop
                    dataArray(r, c) = dt.Columns(c).ColumnName
                Next
                Exit For
            Next
            r = r + 1

            'Auto Increment for Row
            For Each dRow As DataRow In dt.Rows
                For c = 0 To ColumnCount_Loop
                    dataArray(r, c) = dRow(dt.Columns(c))
                Next
                r = r + 1
            Next

            ' Pastes the whole array in one COM call, which is far faster than writing cell by
            ' cell. The target is A1 resized to upper bound + 1 in each direction, for example 4
            ' rows by 4 columns for dataArray(3,3).
            oSheet.Range("A1").Resize(dataArray.GetUpperBound(0) + 1, dataArray.GetUpperBound(1) + 1).Value = dataArray
            ' AutoFilter puts filter buttons on the header row of the pasted data.
            oSheet.Cells.AutoFilter()
            oSheet.Cells.EntireColumn.AutoFit()
            ' The address of the last used cell, such as $D$4, becomes the far corner of the pivot
            ' source range "A1:$D$4".
            Dim strLastCellLetter As String = oSheet.Cells.SpecialCells(Excel.XlCellType.xlCellTypeLastCell).Address()
            ' Sheets.Add inserts the new sheet before the active data sheet and makes it active.
            ' All the ActiveSheet calls that follow therefore act on the "Pivot Table" sheet, and
            ' the wizard places the pivot there.
            oXL.Sheets.Add().Name = "Pivot Table"
            oWB.ActiveSheet.PivotTableWizard(Excel.XlPivotTableSourceType.xlDatabase, oSheet.Range("A1:" + strLastCellLetter))


            ' Each name must exist as a column in the query result; Excel raises an error for a
            ' field it cannot find. These fields become report filters above the pivot.
            oWB.ActiveSheet.PivotTables(1).PivotFields("Frequency").Orientation = Excel.XlPivotFieldOrientation.xlPageField

            oWB.ActiveSheet.PivotTables(1).PivotFields("SemiAnnual").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("PeriodName").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("Period").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("Quarter").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("YearName").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("Report").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("Program").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("Facility").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("District").Orientation = Excel.XlPivotFieldOrientation.xlPageField
            oWB.ActiveSheet.PivotTables(1).PivotFields("Region").Orientation = Excel.XlPivotFieldOrientation.xlPageField

            ' IndGroup supplies the row labels. Period was set as a filter just above, and the
            ' next line moves it to the column area; the last orientation assigned wins.
            oWB.ActiveSheet.PivotTables(1).PivotFields("IndGroup").Orientation = Excel.XlPivotFieldOrientation.xlRowField
            oWB.ActiveSheet.PivotTables(1).PivotFields("Period").Orientation = Excel.XlPivotFieldOrientation.xlColumnField


            Dim xlPivotTable As Excel.PivotTable
            xlPivotTable = oWB.ActiveSheet.PivotTables(1)
            ' The data area totals the Value column for each IndGroup and Period cell.
            xlPivotTable.AddDataField(xlPivotTable.PivotFields("Value"), , Excel.XlConsolidationFunction.xlSum)
            strLastCellLetter = oWB.ActiveSheet.Cells.SpecialCells(Excel.XlCellType.xlCellTypeLastCell).Address
            oXL.CommandBars("PivotTable").Visible = True

            ' After the insertion, sheet 2 is the sheet that holds the pasted raw data. Deleting
            ' it leaves the pivot working from its own cache. Alerts are still on here, so Excel
            ' may ask the user to confirm.
            oWB.Sheets(2).Delete()
            MsgBox("Pivot table created successfully", MsgBoxStyle.Information, "Pivot table")
            ' Excel is made visible only after the pivot is complete, so the user sees the
            ' finished workbook.
            oXL.Visible = True
        Else
            ' An empty result closes Excel without a prompt and without showing any workbook.
            oXL.DisplayAlerts = False
            oXL.Quit()
        End If
    End Sub

    ''' <summary>
    ''' Same export-and-pivot flow as CreatPivot, but it uses the "New" pivot query templates. Those
    ''' templates take NewPivotPeriod, IndicatorGroup and Variables. For the Region and District
    ''' levels, the Facilities marker is filled with RegionSelected or DistrictSelected. The pivot
    ''' puts ProjectName as a filter, IndGroup on rows and FYQuarter on columns, and sums Value.
    ''' </summary>
    Public Sub CreatPivotLevel(LevelSelection1 As String)

        Dim Reportds As New DataSet()
        Dim Query As String
        Dim oXL As New Excel.Application
        Dim oWB As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        oXL = CreateObject("Excel.Application") 'open excel

        oWB = oXL.Workbooks.Add
        oSheet = oWB.Worksheets(1)

        Dim pk_query As String = "Facility_MainNewPivotQuery"
        Loopcounter = 0

        ' The Variables marker is matched together with its surrounding parentheses, so the
        ' Variables value must supply any parentheses the SQL needs there. The other markers are
        ' replaced without touching the text around them.
        Query = QueryIndicator_Parameter(pk_query).Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), NewPivotPeriod).Replace(Chr(34) + " & IndicatorGroup & " + Chr(34), IndicatorGroup).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities).Replace("(" + Chr(34) + " & Variables & " + Chr(34) + ")", Variables)

        Select Case LevelSelection1

            Case "VELTETEC"
                Query = QueryIndicator_Parameter("VELTETEC_MainNewPivotQuery").Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), NewPivotPeriod).Replace(Chr(34) + " & IndicatorGroup & " + Chr(34), IndicatorGroup).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities).Replace("(" + Chr(34) + " & Variables & " + Chr(34) + ")", Variables)

            Case "Region"
                ' At Region level the facility slot of the query is filled with the selected
                ' regions instead of Facilities.
                Query = QueryIndicator_Parameter("Region_MainNewPivotQuery").Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), NewPivotPeriod).Replace(Chr(34) + " & IndicatorGroup & " + Chr(34), IndicatorGroup).Replace(Chr(34) + " & Facilities & " + Chr(34), RegionSelected).Replace("(" + Chr(34) + " & Variables & " + Chr(34) + ")", Variables)
            Case "District"

                ' At District level the facility slot is filled with DistrictSelected.
                Query = QueryIndicator_Parameter("District_MainNewPivotQuery").Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), NewPivotPeriod).Replace(Chr(34) + " & IndicatorGroup & " + Chr(34), IndicatorGroup).Replace(Chr(34) + " & Facilities & " + Chr(34), DistrictSelected).Replace("(" + Chr(34) + " & Variables & " + Chr(34) + ")", Variables)
            Case "Facility"
                ' Facility level keeps the query already built from Facility_MainNewPivotQuery.
                Query = Query


            Case Else
                QueryIndicator_Parameter("VELTETEC_MainNewPivotQuery").Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), NewPivotPeriod).Replace(Chr(34) + " & IndicatorGroup & " + Chr(34), IndicatorGroup).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities).Replace("(" + Chr(34) + " & Variables & " + Chr(34) + ")", Variables)

        End Select


        Reportds.Clear()
        Dim daReport As New SqlDataAdapter(Query, HSESDB)
        ' This result goes into the table tblPivotNew, a different name from CreatPivot's
        ' tblPivot.
        daReport.Fill(Reportds, "tblPivotNew")
        Dim dt As DataTable = Reportds.Tables("tblPivotNew")
        Dim cmn As Integer = dt.Rows.Count
        frmImportExport.ProgressBar1.Maximum = cmn
        If cmn > 1048576 Then
            MsgBox("Maximum row reached and excel cannot handle", MsgBoxStyle.Information, "Information")
            oXL.DisplayAlerts = False
            oXL.Quit()
            Return
        End If
        If dt.Rows.Count > 0 Then
            Dim RowCount As Integer = dt.Rows.Count
            Dim ColumnCount As Integer = dt.Columns.Count
            Dim ColumnCount_Loop As Integer = dt.Columns.Count - 1
            Dim dataArray(RowCount, ColumnCount_Loop)
            Dim r As Integer
            Dim c As Integer

            'For Header Text
            r = 0
            For Each dRow As DataRow In dt.Rows
                For c = 0 To ColumnCount_Loop
                    dataArray(r, c) = dt.Columns(c).ColumnName
                Next
                Exit For
            Next
            r = r + 1

            'Auto Increment for Row
            For Each dRow As DataRow In dt.Rows
                For c = 0 To ColumnCount_Loop
                    dataArray(r, c) = dRow(dt.Columns(c))
                Next
                r = r + 1
            Next

            ' Same single-call paste as in CreatPivot: a header row plus one array row per data
            ' row, starting at A1.
            oSheet.Range("A1").Resize(dataArray.GetUpperBound(0) + 1, dataArray.GetUpperBound(1) + 1).Value = dataArray
            oSheet.Cells.AutoFilter()
            oSheet.Cells.EntireColumn.AutoFit()
            Dim strLastCellLetter As String = oSheet.Cells.SpecialCells(Excel.XlCellType.xlCellTypeLastCell).Address()
            oXL.Sheets.Add().name = "Pivot Table"
            oWB.ActiveSheet.PivotTableWizard(Excel.XlPivotTableSourceType.xlDatabase, oSheet.Range("A1:" + strLastCellLetter))


            ' A result without ProjectName, IndGroup, FYQuarter or Value columns makes these pivot
            ' calls fail in Excel.
            oWB.ActiveSheet.PivotTables(1).PivotFields("ProjectName").Orientation = Excel.XlPivotFieldOrientation.xlPageField


            oWB.ActiveSheet.PivotTables(1).PivotFields("IndGroup").Orientation = Excel.XlPivotFieldOrientation.xlRowField
            oWB.ActiveSheet.PivotTables(1).PivotFields("FYQuarter").Orientation = Excel.XlPivotFieldOrientation.xlColumnField


            Dim xlPivotTable As Excel.PivotTable
            xlPivotTable = oWB.ActiveSheet.PivotTables(1)
            xlPivotTable.AddDataField(xlPivotTable.PivotFields("Value"), , Excel.XlConsolidationFunction.xlSum)
            strLastCellLetter = oWB.ActiveSheet.Cells.SpecialCells(Excel.XlCellType.xlCellTypeLastCell).Address
            oXL.CommandBars("PivotTable").Visible = True

            ' Removes the raw data sheet, which the inserted pivot sheet has pushed to index 2.
            oWB.Sheets(2).Delete()
            MsgBox("Pivot table created successfully", MsgBoxStyle.Information, "Pivot table")
            oXL.Visible = True
        Else
            oXL.DisplayAlerts = False
            oXL.Quit()
        End If
    End Sub
    ''' <summary>
    ''' Single-template variant of the pivot export. It always uses the IndicatorPivot query with
    ''' NewPivotPeriod2, IndicatorGroup, Facilities and Variables, so there is no level choice. The
    ''' pivot layout matches CreatPivotLevel, and the PivotTable toolbar is not shown afterwards.
    ''' </summary>
    Public Sub CreatNewPivot()

        Dim Reportds As New DataSet()
        Dim Query As String
        Dim oXL As New Excel.Application
        Dim oWB As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        oXL = CreateObject("Excel.Application") 'open excel

        oWB = oXL.Workbooks.Add
        oSheet = oWB.Worksheets(1)

        Dim pk_query As String = "IndicatorPivot"
        Loopcounter = 0

        ' The same marker substitution as the other pivot builders; the Variables marker is again
        ' replaced together with its parentheses.
        Query = QueryIndicator_Parameter(pk_query).Replace(Chr(34) + " & ReportingPeriod & " + Chr(34), NewPivotPeriod2).Replace(Chr(34) + " & IndicatorGroup & " + Chr(34), IndicatorGroup).Replace(Chr(34) + " & Facilities & " + Chr(34), Facilities).Replace("(" + Chr(34) + " & Variables & " + Chr(34) + ")", Variables)
        Reportds.Clear()
        Dim daReport As New SqlDataAdapter(Query, HSESDB)
        daReport.Fill(Reportds, "tblNewPivot")
        Dim dt As DataTable = Reportds.Tables("tblNewPivot")
        Dim cmn As Integer = dt.Rows.Count
        ' The row-limit check below works the same way as in the other pivot builders.
        frmImportExport.ProgressBar1.Maximum = cmn
        If cmn > 1048576 Then
            MsgBox("Maximum row reached and excel cannot handle", MsgBoxStyle.Information, "Information")
            oXL.DisplayAlerts = False
            oXL.Quit()
            Return
        End If
        If dt.Rows.Count > 0 Then
            Dim RowCount As Integer = dt.Rows.Count
            Dim ColumnCount As Integer = dt.Columns.Count
            Dim ColumnCount_Loop As Integer = dt.Columns.Count - 1
            Dim dataArray(RowCount, ColumnCount_Loop)
            Dim r As Integer
            Dim c As Integer

            'For Header Text
            r = 0
            For Each dRow As DataRow In dt.Rows
                For c = 0 To ColumnCount_Loop
                    dataArray(r, c) = dt.Columns(c).ColumnName
                Next
                Exit For
            Next
            r = r + 1

            'Auto Increment for Row
            For Each dRow As DataRow In dt.Rows
                For c = 0 To ColumnCount_Loop
                    dataArray(r, c) = dRow(dt.Columns(c))
                Next
                r = r + 1
            Next

            ' Pastes the header and data block at A1 as the source range for the pivot.
            oSheet.Range("A1").Resize(dataArray.GetUpperBound(0) + 1, dataArray.GetUpperBound(1) + 1).Value = dataArray
            oSheet.Cells.AutoFilter()
            oSheet.Cells.EntireColumn.AutoFit()
            Dim strLastCellLetter As String = oSheet.Cells.SpecialCells(Excel.XlCellType.xlCellTypeLastCell).Address()
            oXL.Sheets.Add().name = "Pivot Table"
            oWB.ActiveSheet.PivotTableWizard(Excel.XlPivotTableSourceType.xlDatabase, oSheet.Range("A1:" + strLastCellLetter))


            oWB.ActiveSheet.PivotTables(1).PivotFields("ProjectName").Orientation = Excel.XlPivotFieldOrientation.xlPageField


            oWB.ActiveSheet.PivotTables(1).PivotFields("IndGroup").Orientation = Excel.XlPivotFieldOrientation.xlRowField
            oWB.ActiveSheet.PivotTables(1).PivotFields("FYQuarter").Orientation = Excel.XlPivotFieldOrientation.xlColumnField


            Dim xlPivotTable As Excel.PivotTable
            xlPivotTable = oWB.ActiveSheet.PivotTables(1)
            xlPivotTable.AddDataField(xlPivotTable.PivotFields("Value"), , Excel.XlConsolidationFunction.xlSum)
            strLastCellLetter = oWB.ActiveSheet.Cells.SpecialCells(Excel.XlCellType.xlCellTypeLastCell).Address

            ' Drops the data sheet; the pivot keeps its cached copy of the data.
            oWB.Sheets(2).Delete()
            MsgBox("Pivot table created successfully", MsgBoxStyle.Information, "Indicator Pivot table")
            oXL.Visible = True
        Else
            oXL.DisplayAlerts = False
            oXL.Quit()
        End If
    End Sub

    ''' <summary>
    ''' Fills the "Monthly" sheet of a copy of Report.xls, which is read from the application
    ''' folder. It runs one query for each checked period and checked facility pair, and writes each
    ''' pair with data onto its own sheet row. The fixed columns describe the facility. Each
    ''' indicator value goes to the column named by its ExportCell, and the form's counters are
    ''' updated as it goes.
    ''' </summary>
    Public Sub MonthlyReport()
        Dim ContractData As New DataSet()
        Dim cr As Integer
        Dim Query As String
        ' The template sits beside the executable. Workbooks.Add with a path creates a new unsaved
        ' workbook based on that file, so the template itself is never written.
        Dim FileN As String = My.Application.Info.DirectoryPath + "\Report.xls"
        Dim oXL As New Excel.Application
        Dim oWB As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        oXL = CreateObject("Excel.Application") 'open excel

        Try
        oWB = oXL.Workbooks.Add(FileN)
        oSheet = oWB.Worksheets("Monthly")
        Dim sheetArray As New ArrayList
        ' These settings stop Excel from asking about file format conversion and about updating
        ' links while the template copy is worked on.
        oWB.DoNotPromptForConvert = True
        oWB.SaveLinkValues = False
        oWB.UpdateRemoteReferences = False

        Dim TotalSheets As Integer = oWB.Sheets.Count
        ' Add sheets to worksheets array.
        For cr = 1 To TotalSheets
            sheetArray.Add(oWB.Sheets.Item(cr).name)
        Next

        ' Deletes every sheet except Monthly. Alerts are turned off only around each Delete so
        ' Excel does not ask for confirmation.
        For cr = 0 To sheetArray.Count - 1
            If sheetArray(cr) <> "Monthly" Then
                oWB.Application.DisplayAlerts = False
                oWB.Sheets(sheetArray(cr)).Delete
                oWB.Application.DisplayAlerts = True
                sheetArray.Remove(cr)
            End If
        Next

        oSheet.Range("AT4").Value = "Reporting Period"
        ' exrow is incremented before each block is written, so the first data row is 5, just
        ' below the header rows of the template.
        Dim exrow As Integer = 4
        Dim ctr As Integer = 0
        ' ctr is the number of checked facilities. It is the progress bar maximum and the
        ' denominator of the percentage label.
        For Each item In frmImportExport.ListFacility.Items
            If item.Checked = True Then
                ctr = ctr + 1
            End If
        Next

        Dim ctr2 As Integer = 0
        For Each period1 In frmImportExport.ListPeriod.Items
            ' ReportingPeriod and Facilities are shared variables, cleared for each list item and
            ' set only from checked items. Their text is spliced directly into the IN lists of the
            ' query below.
            ReportingPeriod = ""
            If period1.Checked = True Then
                ReportingPeriod = period1.Text
                For Each fac As ListViewItem In frmImportExport.ListFacility.Items
                    Facilities = ""
                    If fac.Checked = True Then
                        Facilities = fac.Text
                        ctr2 = ctr2 + 1
                        ' The inner query takes the first two characters of ReportPeriod as the
                        ' year ID and the last two as the month or quarter ID; for example, '2103'
                        ' splits into '21' and '03'. Those IDs are joined to tblPeriodYear and
                        ' tblPeriods. Period is built as Quarter plus YearName, and only rows
                        ' whose Program is 'Monthly' are kept.
                        Query = "Select Alldata.*,tblPeriodYear.YearName,tblPeriods.PeriodName,tblPeriods.Quarter,tblPeriods.SemiAnnual,tblPeriods.Quarter + ' ' + CAST((tblPeriodYear.YearName)AS varchar )as Period,tblPeriods.Frequency from (SELECT        dbo.tblFacilities.Region, dbo.tblFacilities.District, dbo.tblFacilities.Facility,  dbo.tblFacilities.HFLevel, dbo.tblFacilities.orgUnit, dbo.tblFacilities.HFType, dbo.tblPOS_Definition.Program, dbo.tblPOS_Definition.Report, dbo.tblIndicatorDefinition.IndicatorID, dbo.tblIndicatorDefinition.IndicatorName, dbo.tblIndicatorDefinition.IndicatorDesc, dbo.tblIndicatorDefinition.ExportCell,dbo.tblIndicatorDefinition.IndGroup,dbo.tblIndicatorDefinition.Sex,dbo.tblIndicatorDefinition.Age, LEFT(dbo.AllDataValue.ReportPeriod, 2) AS ReportYear, RIGHT(dbo.AllDataValue.ReportPeriod, 2) AS ReportMonthQuarter, dbo.AllDataValue.POS,  dbo.AllDataValue.Value FROM dbo.AllDataValue INNER JOIN dbo.tblFacilities ON dbo.AllDataValue.URSID = dbo.tblFacilities.URSID INNER JOIN dbo.tblIndicatorDefinition ON dbo.AllDataValue.IndicatorID = dbo.tblIndicatorDefinition.IndicatorID INNER JOIN dbo.tblPOS_Definition ON dbo.AllDataValue.POS = dbo.tblPOS_Definition.POSID WHERE (dbo.AllDataValue.ReportPeriod IN (" + ReportingPeriod + ") and " & _
                      "dbo.AllDataValue.POS IN (" + POSID + ") and " & _
                      "dbo.AllDataValue.URSID IN (" + Facilities + "))) AS AllData INNER JOIN tblPeriodYear on (tblPeriodYear.YearID=AllData.ReportYear) INNER JOIN tblPeriods on (tblPeriods.PeriodID=AllData.ReportMonthQuarter) where Program='Monthly'"
                        ContractData.Clear()
                        Dim daFunds As New SqlDataAdapter(Query, HSESDB)
                        daFunds.Fill(ContractData, "tblPivot")
                        Dim ctrl As Boolean = False
                        Dim dt As DataTable = ContractData.Tables("tblPivot")
                        Dim cmn As Integer = dt.Rows.Count
                        ' cr restarts for each pair, so TotalRecord shows the number of rows
                        ' written for the current period and facility.
                        cr = 0
                        frmImportExport.ProgressBar1.Maximum = ctr
                        If dt.Rows.Count > 0 Then
                            ' All result rows of one pair share the same sheet row. Each row only
                            ' adds its own indicator column, so the facility columns are rewritten
                            ' with the same values each time.
                            exrow = exrow + 1
                            For Each NewRow As DataRow In dt.Rows
                                cr = cr + 1

                                Dim exCell As String = "B" & exrow
                                oSheet.Range(exCell).Value = "Partner Name"

                                exCell = "C" & exrow
                                oSheet.Range(exCell).Value = "HHS/CDC"

                                exCell = "D" & exrow
                                oSheet.Range(exCell).Value = NewRow("Region")

                                exCell = "E" & exrow
                                oSheet.Range(exCell).Value = NewRow("District")

                                exCell = "F" & exrow
                                oSheet.Range(exCell).Value = NewRow("District")

                                exCell = "G" & exrow
                                oSheet.Range(exCell).Value = "Ward"

                                exCell = "H" & exrow
                                oSheet.Range(exCell).Value = NewRow("Facility")

                                exCell = "I" & exrow
                                oSheet.Range(exCell).Value = NewRow("orgUnit")

                                ' BA holds the period label, built as PeriodName followed by a
                                ' hyphen and YearName.
                                exCell = "BA" & exrow
                                oSheet.Range(exCell).Value = NewRow("PeriodName") & "-" & NewRow("YearName")

                                ' ExportCell gives the column letters for each indicator. With
                                ' ExportCell "J" and exrow 5, the value goes to J5. Two indicators
                                ' with the same ExportCell overwrite each other.
                                exCell = NewRow("ExportCell") & exrow
                                oSheet.Range(exCell).Value = NewRow("Value")

                                ' Each Refresh forces the control to repaint at once, because this
                                ' loop keeps the UI thread busy and the form would otherwise not
                                ' redraw until the export ends.
                                frmImportExport.TotalRecord.Text = cr
                                frmImportExport.TotalRecord.Refresh()
                                frmImportExport.Facs.Text = ctr2
                                frmImportExport.Facs.Refresh()
                                ' Shows the number of processed facilities over the checked
                                ' facilities, with no decimals; for example, 3 of 4 shows as 75%.
                                frmImportExport.Label4.Text = FormatPercent(ctr2 / ctr, 0)
                                frmImportExport.ProgressBar1.Refresh()
                                frmImportExport.Label4.Refresh()
                            Next

                        End If
                    End If
                Next
            End If
        Next

        oSheet.Cells.EntireColumn.AutoFit()

        MsgBox("Monthly report successfully exported", MsgBoxStyle.Information, "Monthly report")
        oXL.Visible = True
        Catch
            oXL.DisplayAlerts = False
            oXL.Quit()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Fills the "Covid_ARPA" sheet of a copy of Report.xls, looping over each checked period and
    ''' facility pair as MonthlyReport does. The query combines Y/N flags, plain values and running
    ''' totals for fixed indicator IDs, then attaches each indicator's ExportCell. Each pair with
    ''' data gets one sheet row starting at row 4.
    ''' </summary>
    Public Sub CovidReport()
        Dim ContractData As New DataSet()
        Dim cr As Integer
        Dim Query As String
        Dim FileN As String = My.Application.Info.DirectoryPath + "\Report.xls"
        Dim oXL As New Excel.Application
        Dim oWB As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        oXL = CreateObject("Excel.Application") 'open excel

        Try
        oWB = oXL.Workbooks.Add(FileN)
        ' Opens the Covid_ARPA sheet by name; if the template has no sheet of that name, the Catch
        ' closes Excel and rethrows.
        oSheet = oWB.Worksheets("Covid_ARPA")
        Dim sheetArray As New ArrayList
        oWB.DoNotPromptForConvert = True
        oWB.SaveLinkValues = False
        oWB.UpdateRemoteReferences = False

        Dim TotalSheets As Integer = oWB.Sheets.Count
        ' Add sheets to worksheets array.
        For cr = 1 To TotalSheets
            sheetArray.Add(oWB.Sheets.Item(cr).name)
        Next

        ' Keeps only the Covid_ARPA sheet, deleting the others with alerts suppressed.
        For cr = 0 To sheetArray.Count - 1
            If sheetArray(cr) <> "Covid_ARPA" Then
                oWB.Application.DisplayAlerts = False
                oWB.Sheets(sheetArray(cr)).Delete
                oWB.Application.DisplayAlerts = True
                sheetArray.Remove(cr)
            End If
        Next

        Dim exrow As Integer = 3
        Dim ctr As Integer = 0
        For Each item In frmImportExport.ListFacility.Items
            If item.Checked = True Then
                ctr = ctr + 1
            End If
        Next

        Dim ctr2 As Integer = 0
        For Each period1 In frmImportExport.ListPeriod.Items
            ReportingPeriod = ""
            If period1.Checked = True Then
                ' Only the last six characters of the list text are used as the period value in
                ' the query.
                ReportingPeriod = Right(period1.Text, 6)
                For Each fac As ListViewItem In frmImportExport.ListFacility.Items
                    Facilities = ""
                    If fac.Checked = True Then
                        Facilities = fac.Text
                        ctr2 = ctr2 + 1
                        ' ReportDate rearranges a six-character ReportPeriod: "210315" becomes
                        ' "15/03/2021". In the first branch, indicators 21901 and 21902 become 'Y'
                        ' when Value is 1 and 'N' otherwise. In the last branch, the running SUM
                        ' over ReportPeriod is computed before the outer period filter, so a total
                        ' includes earlier periods as well. Those running totals are relabelled
                        ' from 21903 to 21907 and from 21905 to 21908. UNION removes duplicate
                        ' rows, and the join on both IndicatorID and POS selects the matching
                        ' definition.
                        Query = "Select region,district,facility,URSID, right(ReportPeriod,2) + '/' +  substring(cast(ReportPeriod as varchar),3,2) + '/20' + left(ReportPeriod,2) as ReportDate , f.POS,f.IndicatorID, I.ExportCell,i.IndicatorDesc, Value1 from (
SELECT f.region,f.district,f.facility,a.URSID, ReportPeriod, POS, IndicatorID, iif([Value]=1,'Y','N') as [Value1]
FROM AllDataValue A inner join tblFacilities F on a.ursid=f.ursid where IndicatorID IN (21901,21902)
UNION
SELECT f.region,f.district,f.facility,a.URSID, ReportPeriod, POS, IndicatorID, Cast([Value] as varchar) as Value1
FROM AllDataValue A inner join tblFacilities F on a.ursid=f.ursid where POS IN (78) and IndicatorID not IN (21901,21902)
union
select region,district,facility,URSID, ReportPeriod, POS,IndicatorID, cast([CummulativeValue] as varchar) as Value1 from (
SELECT f.region,f.district,f.facility,a.URSID, ReportPeriod, POS, iif(IndicatorID=21903,21907,iif(IndicatorID=21905,21908,NULL)) as IndicatorID, 
SUM ([Value]) OVER (PARTITION BY a.URSID, POS, IndicatorID ORDER BY  ReportPeriod) AS CummulativeValue
FROM AllDataValue A inner join tblFacilities F on a.ursid=f.ursid where IndicatorID IN (21903,21905)) as w) as F inner join tblIndicatorDefinition As I on I.IndicatorID=F.IndicatorID and I.POS=F.POS
where ReportPeriod IN (" + ReportingPeriod + ") and URSID IN (" + Facilities + ")
"

                        ContractData.Clear()
                        Dim daFunds As New SqlDataAdapter(Query, HSESDB)
                        daFunds.Fill(ContractData, "tblPivot")
                        Dim ctrl As Boolean = False
                        Dim dt As DataTable = ContractData.Tables("tblPivot")
                        Dim cmn As Integer = dt.Rows.Count
                        cr = 0
                        frmImportExport.ProgressBar1.Maximum = ctr
                        If dt.Rows.Count > 0 Then
                            ' One sheet row per period and facility pair with data; the first pair
                            ' lands on row 4.
                            exrow = exrow + 1
                            For Each NewRow As DataRow In dt.Rows
                                cr = cr + 1


                                ' Column A gets fixed text. Columns B to F take region, district,
                                ' facility, URSID and the formatted report date from the query
                                ' row.
                                Dim exCell As String = "A" & exrow
                                oSheet.Range(exCell).Value = "VELTETEC"

                                exCell = "B" & exrow
                                oSheet.Range(exCell).Value = NewRow("Region")

                                exCell = "C" & exrow
                                oSheet.Range(exCell).Value = NewRow("District")

                                exCell = "D" & exrow
                                oSheet.Range(exCell).Value = NewRow("Facility")

                                exCell = "E" & exrow
                                oSheet.Range(exCell).Value = NewRow("URSID")

                                exCell = "F" & exrow
                                oSheet.Range(exCell).Value = NewRow("ReportDate")

                                ' Value1 is already text from the query, such as a Y/N flag or a
                                ' value cast to varchar. It is written to the column named by the
                                ' indicator's ExportCell.
                                exCell = NewRow("ExportCell") & exrow
                                oSheet.Range(exCell).Value = NewRow("Value1")


                                frmImportExport.TotalRecord.Text = cr
                                frmImportExport.TotalRecord.Refresh()
                                frmImportExport.Facs.Text = ctr2
                                frmImportExport.Facs.Refresh()
                                ' Same percentage display as in MonthlyReport: processed
                                ' facilities over checked facilities.
                                frmImportExport.Label4.Text = FormatPercent(ctr2 / ctr, 0)
                                frmImportExport.ProgressBar1.Refresh()
                                frmImportExport.Label4.Refresh()
                            Next

                        End If
                    End If
                Next
            End If
        Next

        oSheet.Cells.EntireColumn.AutoFit()

        MsgBox("Covid 19 report successfully exported", MsgBoxStyle.Information, "Covid report")
        oXL.Visible = True
        Catch
            oXL.DisplayAlerts = False
            oXL.Quit()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Reports whether a table with the given name appears in the MSysObjects system table of the
    ''' database, by counting rows of Type 1 with that name. The connection must already be open,
    ''' since ExecuteScalar does not open it.
    ''' </summary>
    Function TableExists(ByVal connection As OleDbConnection, ByVal tableName As String) As Boolean
        Dim exists As Boolean = False

        Dim sql As String = "SELECT COUNT(*) FROM MSysObjects WHERE Type=1 AND Name=?"
        Using command As OleDbCommand = New OleDbCommand(sql, connection)
            ' OleDb parameters are matched by position to the ? marker, so the "@Name" label does
            ' not affect the binding. A Nothing tableName is sent as an empty string.
            command.Parameters.AddWithValue("@Name", If(tableName, String.Empty))
            ' COUNT(*) comes back as a number; any count above zero means the table exists.
            exists = Convert.ToInt32(command.ExecuteScalar()) > 0
        End Using

        Return exists
    End Function
End Module
