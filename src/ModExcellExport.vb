' Fills Excel workbooks, driven late-bound through CreateObject, with indicator totals read from
' SQL Server, choosing what to export from the checked items on frmImportExport. CDCReport writes
' one row per checked facility into new workbooks based on a bundled template and saves them in
' batches to a chosen folder. CreatTemplates turns one template sheet into a sheet per region,
' district, ward and facility, then routes each query row to a cell on the sheet named by its
' Facility column. CreateSQLQuery and CreateSQLQueryLoop only assemble UNION query text.
' PositiveValue, NegativeValue and SQL_Union are module fields shared by these procedures.
Imports Microsoft.Office
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Windows.Forms

Module ModExcellExport
    ''' <summary>
    ''' Reused for every mapping row in CDCReport; it is cleared before each fill, so its tables
    ''' only ever hold the latest query result.
    ''' </summary>
    Private DatasetCDCReport As DataSet = New DataSet
    Private DatasetCDCMapping As DataSet = New DataSet
    ''' <summary>
    ''' Set from the folder dialog in CDCReport; every workbook saved by CDCReport goes into this
    ''' folder.
    ''' </summary>
    Public folderPath As String
    ''' <summary>
    ''' PositiveValue and NegativeValue are pasted unchanged into SQL IN (...) lists, so each must
    ''' already be a valid comma list of SQL literals. Inside CDCReport a local SQL_90 hides the
    ''' field of the same name, so only the other procedures write this SQL_90.
    ''' </summary>
    Dim PositiveValue, NegativeValue, SQL_90, SQL_Union, POSSelect As String
    ''' <summary>
    ''' Writes one sheet row per checked facility that has a Facility_CDC name: region, district and
    ''' facility names go into columns C, D and E, and each tblCDCIndicatorMapping row whose
    ''' IndicatorID is in ModConnection.POSID adds one query result on the same row, in the column
    ''' named by the mapping's ExelSheetColumnName. Workbooks are opened on demand and saved in
    ''' batches; cancelling the folder dialog exports nothing.
    ''' </summary>
    Public Sub CDCReport(ByVal FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog)
        Dim ie As Integer
        Dim SQL_90 As String
        Dim ExpFace As Integer
        Dim ExpCount As Integer
        Dim WorkBookExcel As Object
        Dim WorkBookSheet As Object
        Dim xlWorkBook As Workbook
        Dim CoordinataPOS As String
        Dim CoordinataCDCValue As String
        Dim CoordinataCDCReg As String
        Dim CoordinataCDCDist As String
        Dim rowitem As DataRow
        Dim RowFacility As DataRow
        Dim RowCdcMapping As DataRow
        Dim FilePath As String

        ' Any result other than OK ends in the cancel message and returns before Excel is started.
        If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            folderPath = FolderBrowserDialog1.SelectedPath

            ' ExpFace is the sheet row of the last facility written. It is raised before each
            ' write, so the first facility of each workbook goes to row 22. ExpCount is the
            ' number of facilities written so far.
            ExpFace = 21
            ' The maximum counts checked facilities, while ExpCount only counts facilities that
            ' have a Facility_CDC value, so the bar can stop short of full when some are skipped.
            frmImportExport.ProgressBar1.Maximum = frmImportExport.ListFacility.CheckedItems.Count
            ' Each item's Text is used as the facility URSID and is spliced unquoted into
            ' DataTable filters and SQL, so it must be a numeric ID.
            For Each ItmFacility In frmImportExport.ListFacility.Items
                If ItmFacility.Checked = True Then
                    ' A new workbook is opened when none is open: before the first checked facility
                    ' and after each save. A save at row 522 is followed by an open for the next
                    ' facility, and ExpFace restarts at 21, so that facility is written to row 22.
                    If xlWorkBook Is Nothing Then
                        ExpFace = 21
                        ' Workbooks.Add with a path creates a new, unsaved workbook based on the
                        ' template, so the template file in the application folder is never
                        ' written.
                        FilePath = My.Application.Info.DirectoryPath & "\" & "TZ_21919_FP_Tanzania.xlsx"
                        ' A new Excel application is created for each batch, so each saved
                        ' workbook stays open in its own Excel instance.
                        WorkBookExcel = CreateObject("Excel.Application")
                        xlWorkBook = WorkBookExcel.Workbooks.Add(FilePath)
                        WorkBookSheet = "Indicator Data Entry" 'FOR ADDIND NEW SHEET IN NEW MAPPING THE WorkBookSheet = "NCD2+HF Others" is content for avoiding error while writing name of a sheet
                        ' Worksheets on the application resolves against the active workbook,
                        ' which is the one just added, so the sheet named "Indicator Data Entry"
                        ' must exist in the template.
                        WorkBookSheet = WorkBookExcel.Worksheets(WorkBookSheet)
                        WorkBookSheet.visible = True
                    End If

                    ' Normally one tblFacilities row matches a URSID; if several match, each gets
                    ' its own sheet row and counts as a separate facility.
                    For Each rowitem In ModConnection.Dataset_Facilities.Tables("tblFacilities").Select("URSID = " & ItmFacility.Text)
                        ' Facilities with no Facility_CDC value are skipped completely: no sheet
                        ' row is used, ExpCount is not raised and no progress update happens.
                        If Not IsDBNull(rowitem("Facility_CDC")) Then
                            ExpFace = ExpFace + 1
                            ExpCount = ExpCount + 1
                            ' The row number is appended to a fixed column letter, e.g. ExpFace 22
                            ' gives C22, D22 and E22 for the first facility of a workbook.
                            CoordinataCDCReg = "C" & ExpFace
                            CoordinataCDCDist = "D" & ExpFace
                            CoordinataCDCValue = "E" & ExpFace

                            WorkBookSheet.range(CoordinataCDCReg).value = rowitem("Region_CDC")
                            WorkBookSheet.range(CoordinataCDCDist).value = rowitem("District_CDC")
                            WorkBookSheet.range(CoordinataCDCValue).value = rowitem("Facility_CDC")


                            ' POSID is pasted into the IN list, so it must be a comma list of
                            ' IndicatorID values; every matching mapping row adds one value to the
                            ' current sheet row.
                            For Each RowCdcMapping In ModConnection.Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select("IndicatorID IN (" & ModConnection.POSID & ")")


                                '''''''''FILERING ALL POS IN CDCIDENTIFIER COLLESPONDENCING WITH NEW COLUMN ADDED IN SITE TO PUT COORRECT REPORT TO CDC FORMAT ACCORDING TO THEIR ANALYTICS SERVER

                                PositiveValue = RowCdcMapping("Positive_variables")
                                NegativeValue = RowCdcMapping("Negative_variables")

                                ' Status 1 sums signed values: indicators named in
                                ' Positive_variables add, those in Negative_variables subtract,
                                ' and any other gives Null, which SUM ignores. E.g. with A and B
                                ' positive, C negative and values 10, 5 and 3, TotalValue is 10 +
                                ' 5 - 3 = 12.
                                If RowCdcMapping("Status") = 1 Then
                                    SQL_90 = "SELECT tblFacilities.Region_CDC, tblFacilities.District_CDC, tblFacilities.Facility_CDC, '" & RowCdcMapping("ExelSheetColumnName") & "' AS ExcellColumnName, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                                    "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCdcMapping("POS") & ") AND AllDataValue.URSID IN (" & ItmFacility.Text & ") AND AllDataValue.ReportPeriod IN (" & ModConnection.ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Region_CDC, tblFacilities.District_CDC, tblFacilities.Facility_CDC" 'Report in Day
                                ElseIf RowCdcMapping("Status") = 2 Then
                                    ' Status 2 builds a table of site attributes, each labelled in
                                    ' the HFType column (facility type, CTC2DB, HF level, RCH,
                                    ' ClinicalLAB or POCLAB, LABACCREDITED) with TotalValue
                                    ' 'TRUE', then keeps the ones for this facility whose label is
                                    ' in PositiveValue. Every kept row targets the same column, so
                                    ' the cell ends up holding the text TRUE when any label
                                    ' matches.
                                    SQL_90 = "SELECT URSID, HFType, TotalValue, '" & RowCdcMapping("ExelSheetColumnName") & "' AS ExcellColumnName FROM" & _
                                    " (SELECT URSID, HFType, iif(not [HFType] is null,'TRUE',NULL)AS TotalValue from tblfacilities where CareAndTreatment=1 AND not [HFType] is null" & _
                                    " UNION" & _
                                    " SELECT URSID, 'CTC2DB' AS CTC2, iif([ReportUsingCTC2DB]='TRUE','TRUE',NULL) AS TotalValue  from tblfacilities where CareAndTreatment=1 AND ReportUsingCTC2DB='TRUE'" & _
                                    " UNION" & _
                                    " SELECT URSID, HFLevel, iif(not [HFLevel] is null,'TRUE',NULL)AS TotalValue from tblfacilities where PMTCT=1 AND not [HFLevel] is null" & _
                                    " UNION" & _
                                    " SELECT URSID, 'RCH' AS RCH, 'TRUE' AS TotalValue from tblfacilities where PMTCT=1" & _
                                    " UNION" & _
                                    " SELECT URSID, iif([LAB]=1,'ClinicalLAB','POCLAB')AS LabType, 'TRUE' AS TotalValue from tblfacilities" & _
                                    " UNION" & _
                                    " SELECT URSID, iif([AccreditedLab]='TRUE','LABACCREDITED',NULL)AS LabType, 'TRUE' AS TotalValue from tblfacilities where LAB=1 AND [AccreditedLab]='TRUE') AS Site" & _
                                    " WHERE URSID IN (" & ItmFacility.Text & ") AND HFType IN (" & PositiveValue & ")"
                                End If


                                ' DataSet.Clear empties the rows of all its tables but keeps the
                                ' tables, and Fill into an existing table appends, so without this
                                ' the previous mapping's rows would be written again.
                                DatasetCDCReport.Clear()
                                ' This constructor takes the query text and a connection string;
                                ' Fill opens and closes the connection itself. For a Status other
                                ' than 1 or 2 no Fill runs, so that mapping row writes nothing.
                                Dim AdapterCDCReport As New SqlClient.SqlDataAdapter(SQL_90, ModConnection.HSESDB)
                                Dim RowCDCrept As DataRow
                                If RowCdcMapping("Status") = 1 Then
                                    AdapterCDCReport.Fill(DatasetCDCReport, "tblCDCData")
                                    Dim tblCDCData As System.Data.DataTable = DatasetCDCReport.Tables("tblCDCData")
                                    For Each RowCDCrept In tblCDCData.Rows
                                        ' ExcellColumnName holds a column letter here and the
                                        ' current row is appended, e.g. "F" with ExpFace 22 gives
                                        ' F22.
                                        CoordinataCDCValue = RowCDCrept("ExcellColumnName") & (ExpFace)
                                        WorkBookSheet.range(CoordinataCDCValue).value = RowCDCrept("TotalValue")
                                    Next


                                ElseIf RowCdcMapping("Status") = 2 Then
                                    AdapterCDCReport.Fill(DatasetCDCReport, "tblCDCData2")
                                    Dim tblCDCData As System.Data.DataTable = DatasetCDCReport.Tables("tblCDCData2")
                                    For Each RowCDCrept In tblCDCData.Rows
                                        CoordinataCDCValue = RowCDCrept("ExcellColumnName") & (ExpFace)
                                        WorkBookSheet.range(CoordinataCDCValue).value = RowCDCrept("TotalValue")
                                    Next
                                End If
                            Next
                            ' Progress is updated once per written facility, after all its mapping
                            ' rows are done.
                            frmImportExport.ProgressBar1.Value = ExpCount
                            frmImportExport.ProgressBar1.Refresh()
                            frmImportExport.TotalRecord.Text = ExpCount
                            frmImportExport.TotalRecord.Refresh()
                            ' FormatPercent with 0 decimals rounds the share, e.g. 3 of 8 checked
                            ' facilities shows 38%. The divisor is never zero here, since this
                            ' code only runs for a checked facility.
                            frmImportExport.Label4.Text = FormatPercent((ExpCount) / frmImportExport.ListFacility.CheckedItems.Count, 0)
                            frmImportExport.Label4.Refresh()
                            ' A workbook is saved here when row 522 is filled or every checked
                            ' facility is written; a workbook still open after the loop is saved there.
                            If (ExpFace Mod 522 = 0) Or ExpCount = frmImportExport.ListFacility.CheckedItems.Count Then
                                WorkBookExcel.Visible = True
                                ie = ie + 1
                                ' The batch number is followed by a literal 1 in the file name, so
                                ' the first save is ..._11.xlsx and the second ..._21.xlsx. The
                                ' workbook is left open in a visible Excel window after saving.
                                xlWorkBook.SaveAs(folderPath & "\TZ_21919_FP_VELTETEC_2015_SAPR_" & ie & "1.xlsx")

                                ' Clearing the reference makes the next written facility open a
                                ' fresh workbook.
                                xlWorkBook = Nothing
                            End If
                        End If
                    Next
                End If
            Next
            ' Covers a last batch whose save condition never held, e.g. when some checked
            ' facilities had no Facility_CDC so ExpCount never reached the checked count.
            If xlWorkBook IsNot Nothing Then
                ' ExpFace above 21 means at least one row was written to this workbook; otherwise
                ' it is closed without saving and its Excel instance quits, so no empty file is
                ' produced.
                If ExpFace > 21 Then
                    WorkBookExcel.Visible = True
                    ie = ie + 1
                    xlWorkBook.SaveAs(folderPath & "\TZ_21919_FP_VELTETEC_2015_SAPR_" & ie & "1.xlsx")
                Else
                    xlWorkBook.Close(False)
                    WorkBookExcel.Quit()
                End If
                xlWorkBook = Nothing
            End If
            MsgBox("Export process completed successfully", MsgBoxStyle.Information, "Export Done")
        Else
            MsgBox("Export process cancelled", MsgBoxStyle.Information)
            Return
        End If
    End Sub
    ''' <summary>
    ''' Builds an unsaved workbook from Report.xls whose sheets mirror the checked regions,
    ''' districts, wards and facilities, all copied from the sheet named by AinayaReport, then fills
    ''' each sheet from query rows and leaves Excel visible for the user. Report names starting with
    ''' DATIM and five named exports run one query per mapping row; all other names use the single
    ''' SQLFull query. Any error quits Excel without prompts and is passed on to the caller.
    ''' </summary>
    Public Sub CreatTemplates(ByVal AinayaReport As String)

        Dim FilePath, SQL90, RowsFullReport, SQLField90, FullRowFacility As String
        Dim f As Integer
        Dim sheetName As String
        Dim WorkBookExcel As Object
        Dim WorkBookSheet As Object
        Dim xlWorkBook As Workbook
        Dim ListSheetName As ArrayList
        Dim rowcount, rowssss As Integer
        Dim RowFacility As DataRow
        Dim sheetRegionName As String
        Dim SheetDistName As String
        Dim sheetWardName As String
        Dim sheetDistrict, CodeFac, CodeDistrict, facilityName As String
        Dim DataSourceExcell As DataSet

        FilePath = My.Application.Info.DirectoryPath & "\" & "Report.xls"
        WorkBookExcel = CreateObject("Excel.Application")
        ' Every error inside the Try quits this Excel instance with alerts off, so no half-built
        ' workbook's Excel process is left behind, and then rethrows.
        Try
        xlWorkBook = WorkBookExcel.Workbooks.Add(FilePath)
        ListSheetName = New ArrayList()
        ' These settings keep Excel from asking about format conversion or updating and storing
        ' external link values while the workbook is handled from code.
        xlWorkBook.DoNotPromptForConvert = True
        xlWorkBook.SaveLinkValues = False
        xlWorkBook.UpdateRemoteReferences = False

        ' Sheet names are gathered first because deleting sheets while walking Sheets by index
        ' would shift the remaining indices.
        For f = 1 To xlWorkBook.Sheets.Count
            ListSheetName.Add(xlWorkBook.Sheets(f).name)
        Next
        For f = 0 To ListSheetName.Count - 1
            If ListSheetName(f) <> AinayaReport Then
                ' DisplayAlerts is turned off only around each Delete, which would otherwise ask
                ' the user to confirm.
                xlWorkBook.Application.DisplayAlerts = False
                xlWorkBook.Sheets(ListSheetName(f)).Delete()
                xlWorkBook.Application.DisplayAlerts = True
                ListSheetName.Remove(f)
            End If
        Next

        ' Sum of the three checked lists, used only for progress; more sheets than this can be
        ' created (wards and districts per region), which is why the bar value is capped with
        ' Math.Min.
        rowcount = Val(frmImportExport.ListRegion.CheckedItems.Count) + Val(frmImportExport.ListDistricts.CheckedItems.Count) + Val(frmImportExport.ListFacility.CheckedItems.Count)
        frmImportExport.ProgressBar1.Maximum = rowcount
        ' Sheet 1 is the kept template sheet; copies are always inserted after it, so it stays at
        ' index 1 and every lower-level sheet is copied from it.
        rowssss = 1
        ' Number of sheets inserted so far. A copy placed after Worksheets(werowssss) after the
        ' raise becomes sheet werowssss + 1: the first region is copied after sheet 1 and becomes
        ' sheet 2.
        Dim werowssss As Integer = 0
        ' Grows into a comma list of quoted region, district and facility codes that later limits
        ' SQLFull's result rows to the checked units; duplicate entries do no harm in an IN list.
        Dim filteredORGANid As String = FilterOrganID
        For Each ItmRegion In frmImportExport.ListRegion.Items
            Dim sheetRegion As String = ""
            If ItmRegion.Checked = True Then
                werowssss += 1
                ' A region sheet takes its name from the item's second column, while its Text is
                ' what goes into the filter list.
                xlWorkBook.Sheets(AinayaReport).Copy(After:=xlWorkBook.Worksheets(werowssss))
                xlWorkBook.Sheets(werowssss + 1).name = ItmRegion.SubItems(1).Text
                xlWorkBook.Sheets(werowssss + 1).Tab.Colorindex = 6
                sheetRegion = ItmRegion.Text
                Dim CodeRegion As String = ItmRegion.SubItems(1).Text
                frmImportExport.ProgressBar1.Value = Math.Min(werowssss, frmImportExport.ProgressBar1.Maximum)
                frmImportExport.ProgressBar1.Refresh()
                frmImportExport.Label4.Text = FormatPercent((werowssss) / rowcount, 0)
                frmImportExport.Label4.Refresh()
                filteredORGANid = filteredORGANid & ",'" & sheetRegion & "'"

                frmImportExport.Label4.Text = FormatPercent((werowssss) / rowcount, 0)


                ' Every checked district is tried under every checked region; the tblFacilities
                ' lookup below decides whether it belongs to this region.
                For Each ItmDistrict In frmImportExport.ListDistricts.Items
                    sheetDistrict = ""
                    If ItmDistrict.Checked = True Then
                        sheetDistrict = ItmDistrict.Text
                        CodeDistrict = ItmDistrict.SubItems(1).Text

                        filteredORGANid = filteredORGANid & ",'" & sheetDistrict & "'"

                        ' The Select only tests whether any facility has this district and region;
                        ' Exit For makes sure one district sheet at most is added per pair.
                        For Each rowitem In ModConnection.Dataset_Facilities.Tables("tblFacilities").Select("DistrictCode='" & sheetDistrict & "' AND RegionCode='" & sheetRegion & "'")
                            werowssss += 1
                            xlWorkBook.Sheets(rowssss).Copy(After:=xlWorkBook.Worksheets(werowssss))
                            ' Excel rejects a sheet name that is already in use, so a repeated
                            ' district code raises an error that ends in the Catch block.
                            xlWorkBook.Sheets(werowssss + 1).name = CodeDistrict
                            xlWorkBook.Sheets(werowssss + 1).Tab.Colorindex = 3
                            frmImportExport.ProgressBar1.Value = Math.Min(werowssss, frmImportExport.ProgressBar1.Maximum)
                            frmImportExport.ProgressBar1.Refresh()
                            frmImportExport.Label4.Text = FormatPercent((werowssss) / rowcount, 0)
                            frmImportExport.Label4.Refresh()
                            Exit For
                        Next


                        For Each ItmFacility In frmImportExport.ListFacility.Items
                            CodeFac = ""

                            If ItmFacility.Checked = True Then
                                CodeFac = ItmFacility.Text
                                facilityName = ItmFacility.SubItems(1).Text
                                filteredORGANid = filteredORGANid & ",'" & CodeFac & "'"


                                ' Only facilities in this district and region get sheets, so a
                                ' checked facility outside the pair is skipped here.
                                For Each rowitem In ModConnection.Dataset_Facilities.Tables("tblFacilities").Select("DistrictCode='" & sheetDistrict & "' AND RegionCode='" & sheetRegion & "' AND URSID=" & CodeFac & "")
                                    werowssss += 1
                                    Dim SheetWardNameExist As Boolean = False

                                    ' A ward sheet is created only once: facilities that share a
                                    ' ward reuse the existing sheet, which sits before the first
                                    ' of them.
                                    For Each FSheet As Worksheet In xlWorkBook.Sheets
                                        If FSheet.Name = rowitem("WardName").ToString Then
                                            SheetWardNameExist = True
                                            Exit For
                                        End If
                                    Next
                                    If SheetWardNameExist = False Then
                                        xlWorkBook.Sheets(rowssss).Copy(After:=xlWorkBook.Worksheets(werowssss))
                                        xlWorkBook.Sheets(werowssss + 1).name = rowitem("WardName").ToString
                                        xlWorkBook.Sheets(werowssss + 1).Tab.Colorindex = 8
                                        ' The index moves twice when a ward sheet is added. Trace:
                                        ' region at sheet 2, district at sheet 3; a new ward is
                                        ' inserted as sheet 4 and its facility as sheet 5; the
                                        ' next facility in that ward becomes sheet 6.
                                        werowssss = werowssss + 1
                                    End If
                                    xlWorkBook.Sheets(rowssss).Copy(After:=xlWorkBook.Worksheets(werowssss))
                                    ' Excel sheet names allow at most 31 characters; the fill
                                    ' loops cut Facility values the same way, so the names still
                                    ' match.
                                    xlWorkBook.Sheets(werowssss + 1).name = Mid(facilityName, 1, 31)
                                    xlWorkBook.Sheets(werowssss + 1).Tab.Colorindex = 7

                                Next


                            End If
                        Next
                    End If
                Next
            End If
        Next


        ' The kept template sheet is renamed so the organisation-level query rows, whose Facility
        ' column holds the Organ value, can find it by name.
        xlWorkBook.Sheets(AinayaReport).name = ModVariables.FilterOrganName
        xlWorkBook.Sheets(1).Tab.Colorindex = 4


        DataSourceExcell = New DataSet()
        DataSourceExcell.Clear()
        Dim adapterCDCMapping As SqlClient.SqlDataAdapter
        Dim SQLFull, SQLNoAddingNumeRows As String

        ' Four grouped levels (facility, district, region, organisation) sum Value per POS and
        ' ExportCell for indicators with an ExportCell. The LEFT JOIN swaps ExportCell for a
        ' mapped cell name when tblCohortExcellMapping has one. A UNION takes its column names
        ' from the first select, so the district code, region code and organisation ID all land in
        ' the URSID column that the outer WHERE filters, and the Facility column carries the sheet
        ' name for each level.
        SQLFull = "SELECT ALLDATA1.* FROM ( SELECT ALLDATA.*, iif([ExcellColumnName] is not null, [ExcellColumnName], [ExcellColumn]) As ExcellColumnName from (SELECT tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, cast(tblFacilities.URSID as varchar(20)) as URSID, POS, ExportCell AS ExcellColumn, SUM(DATA.Value) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, Value, ExportCell from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & POSID & ") AND (ExportCell is not null) AND AllDataValue.ReportPeriod IN (" & ReportingPeriod & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, tblFacilities.URSID, POS, ExportCell) AS ALLDATA LEFT JOIN tblCohortExcellMapping ON (tblCohortExcellMapping.POS=ALLDATA.POS and tblCohortExcellMapping.MapID=ALLDATA.ExcellColumn) UNION SELECT ALLDATA.*, iif([ExcellColumnName] is not null, [ExcellColumnName], [ExcellColumn]) As ExcellColumnName from (SELECT tblFacilities.Region, tblFacilities.District, tblFacilities.District AS Facility, tblFacilities.DistrictCode, POS, ExportCell AS ExcellColumn, SUM(DATA.Value) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, Value, ExportCell from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & POSID & ")  AND (ExportCell is not null) AND AllDataValue.ReportPeriod IN (" & ReportingPeriod & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.District, tblFacilities.DistrictCode, POS, ExportCell) AS ALLDATA LEFT JOIN tblCohortExcellMapping ON (tblCohortExcellMapping.POS=ALLDATA.POS and tblCohortExcellMapping.MapID=ALLDATA.ExcellColumn) UNION SELECT ALLDATA.*, iif([ExcellColumnName] is not null, [ExcellColumnName], [ExcellColumn]) As ExcellColumnName from (SELECT tblFacilities.Region, tblFacilities.Region AS District, tblFacilities.Region AS Facility, tblFacilities.RegionCode, POS, ExportCell AS ExcellColumn, SUM(DATA.Value) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, Value, ExportCell from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & POSID & ") AND (ExportCell is not null) AND AllDataValue.ReportPeriod IN (" & ReportingPeriod & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Region, tblFacilities.Region, tblFacilities.Region, tblFacilities.RegionCode, POS, ExportCell) AS ALLDATA LEFT JOIN tblCohortExcellMapping ON (tblCohortExcellMapping.POS=ALLDATA.POS and tblCohortExcellMapping.MapID=ALLDATA.ExcellColumn) UNION SELECT ALLDATA.*, iif([ExcellColumnName] is not null, [ExcellColumnName], [ExcellColumn]) As ExcellColumnName from (SELECT tblFacilities.Organ as Region, tblFacilities.Organ AS District, tblFacilities.Organ AS Facility, Cast(tblFacilities.OrganID as varchar(3)) as ID, POS, ExportCell AS ExcellColumn, SUM(DATA.Value) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, Value, ExportCell from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & POSID & ") AND (ExportCell is not null) AND AllDataValue.ReportPeriod IN (" & ReportingPeriod & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Organ, tblFacilities.Organ, tblFacilities.Organ, tblFacilities.OrganID, POS, ExportCell) AS ALLDATA LEFT JOIN tblCohortExcellMapping ON (tblCohortExcellMapping.POS=ALLDATA.POS and tblCohortExcellMapping.MapID=ALLDATA.ExcellColumn) ) AS ALLDATA1 WHERE ALLDATA1.URSID IN (" & filteredORGANid & ")"

        ' These report names skip SQLFull and run a five-level union per mapping row instead.
        If Left(AinayaReport, 5) = "DATIM" Or AinayaReport = "Narrative" Or AinayaReport = "HTS_Export" Or AinayaReport = "VCT_Export" Or AinayaReport = "PITC_Export" Or AinayaReport = "Index_Export" Then
            Dim FoundPeriod As Integer = 0
            ' The String is given -1, so the list starts as "-1" and grows to e.g. "-1,101,102";
            ' the leading entry keeps IN (...) valid when nothing is checked.
            Dim filteredFacID As String = -1

            For Each ItmFacility In frmImportExport.ListFacility.Items
                If ItmFacility.Checked = True Then
                    filteredFacID = filteredFacID & "," & ItmFacility.Text
                End If
            Next

            For Each ItmPeriod In frmImportExport.ListPeriod.Items
                If ItmPeriod.Checked = True And FoundPeriod = 0 Then
                    Dim ReportPeriod As String = ItmPeriod.SubItems(1).Text
                    FoundPeriod = 1
                End If
            Next
            For Each ItmProgram In frmImportExport.ListProgram.Items
                If ItmProgram.Checked = True Then
                End If
            Next
            Dim RowCDCMapping As DataRow
            ' Each mapping row whose Status is in DATIM_POSID writes one cell per organisation
            ' level.
            For Each RowCDCMapping In ModConnection.Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select("Status IN (" & DATIM_POSID & ")")
                SQL_Union = Nothing

                PositiveValue = RowCDCMapping("Positive_variables")
                NegativeValue = RowCDCMapping("Negative_variables")


                ' The five selects cover organisation, region, district, ward and facility; higher
                ' levels repeat their own name in the lower columns, so every row's Facility
                ' column names the sheet it belongs to. The ward level reads POS_Com instead of
                ' POS and has no Priority filter; the other levels keep only facilities whose
                ' Priority is in the mapping's Tier list.
                SQL_90 = "Select tblFacilities.Organ AS Region_CDC, tblFacilities.Organ AS District, tblFacilities.Organ AS WardName, tblFacilities.Organ AS Facility, tblFacilities.Organ AS OrgUnit, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, '" & RowCDCMapping("CategoryOptionCombo") & "' AS CellName, '" & RowCDCMapping("DataElement") & "' AS DataElement, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                    "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) where tblFacilities.Priority IN (" & RowCDCMapping("Tier") & ") GROUP BY tblFacilities.Organ"

                SQL_Union = SQL_90

                SQL_90 = "Select tblFacilities.Region, tblFacilities.Region AS District, tblFacilities.Region AS WardName, tblFacilities.Region AS Facility, tblFacilities.Region AS OrgUnit, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, '" & RowCDCMapping("CategoryOptionCombo") & "' AS CellName, '" & RowCDCMapping("DataElement") & "' AS DataElement, " & _
                         " SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                        "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) where tblFacilities.Priority IN (" & RowCDCMapping("Tier") & ") GROUP BY tblFacilities.Region"

                SQL_Union = SQL_Union & " UNION " & SQL_90
                SQL_90 = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.District AS WardName, tblFacilities.District AS Facility, tblFacilities.District AS OrgUnit, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, '" & RowCDCMapping("CategoryOptionCombo") & "' AS CellName, '" & RowCDCMapping("DataElement") & "' AS DataElement,  SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                    "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) where tblFacilities.Priority IN (" & RowCDCMapping("Tier") & ") GROUP BY tblFacilities.Region, tblFacilities.District"
                SQL_Union = SQL_Union & " UNION " & SQL_90
                SQL_90 = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.WardName AS WardName, tblFacilities.WardName AS Facility, tblFacilities.WardName AS OrgUnit, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, '" & RowCDCMapping("CategoryOptionCombo") & "' AS CellName, '" & RowCDCMapping("DataElement") & "' AS DataElement,  SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                    "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS_Com") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & "))" & _
                    " AS DATA ON (tblFacilities.URSID=DATA.URSID) " & _
                    " GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.WardName"
                SQL_Union = SQL_Union & " UNION " & SQL_90
                SQL_90 = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.WardName, tblFacilities.Facility, tblFacilities.OrgUnit, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, '" & RowCDCMapping("CategoryOptionCombo") & "' AS CellName, '" & RowCDCMapping("DataElement") & "' AS DataElement,  SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                   "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) where tblFacilities.Priority IN (" & RowCDCMapping("Tier") & ") GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.WardName, tblFacilities.Facility, tblFacilities.OrgUnit"
                SQL_Union = SQL_Union & " UNION " & SQL_90
                ''IMplementation of NRS Report
                SQLFull = SQL_Union
                ' Cleared for each mapping row because Fill appends to an existing table.
                DataSourceExcell.Clear()
                Dim adapter As New SqlClient.SqlDataAdapter(SQLFull, ModConnection.HSESDB)
                adapter.Fill(DataSourceExcell, "tblExcellExport")
                Dim DataTable2017 As System.Data.DataTable = DataSourceExcell.Tables("tblExcellExport")
                frmImportExport.ProgressBar1.Value = 0
                ' Progress restarts for each mapping row and counts that row's query results.
                frmImportExport.ProgressBar1.Maximum = DataTable2017.Rows.Count
                rowcount = DataTable2017.Rows.Count
                Dim Rowssss2 As Integer = 0
                For Each RowFacility2 As DataRow In DataTable2017.Rows
                    Dim SubRowCoord As String
                    Rowssss2 = Rowssss2 + 1
                    frmImportExport.ProgressBar1.Value = Rowssss2
                    frmImportExport.ProgressBar1.Refresh()
                    frmImportExport.Label4.Text = FormatPercent((Rowssss2) / rowcount, 0)
                    frmImportExport.Label4.Refresh()
                    frmImportExport.TotalRecord.Text = Rowssss2
                    frmImportExport.TotalRecord.Refresh()
                    ' The Facility column selects the sheet, e.g. a region-level row carries the
                    ' region name and lands on the sheet of that name.
                    sheetName = RowFacility2("Facility")
                    ' A Facility value whose first 31 characters name no sheet in the active
                    ' workbook raises an error.
                    WorkBookSheet = WorkBookExcel.Worksheets(Mid(sheetName, 1, 31))
                    ' ExcellColumnName is used as a complete cell address here, with no row number
                    ' appended, unlike CDCReport.
                    SubRowCoord = (RowFacility2("ExcellColumnName"))
                    WorkBookSheet.range(SubRowCoord).value = RowFacility2("TotalValue")
                    frmImportExport.ProgressBar1.Value = Rowssss2
                    frmImportExport.ProgressBar1.Refresh()
                    frmImportExport.Label4.Text = FormatPercent((Rowssss2) / rowcount, 0)
                    frmImportExport.Label4.Refresh()

                Next
            Next
            ' The workbook is shown but not saved; the user saves it from Excel.
            WorkBookExcel.Visible = True
            xlWorkBook = Nothing
        Else
            ' Single query for all levels; the routing to sheets and cells matches the branch
            ' above.
            DataSourceExcell.Clear()
            Dim adapter As New SqlClient.SqlDataAdapter(SQLFull, ModConnection.HSESDB)
            adapter.Fill(DataSourceExcell, "tblExcellExport")
            Dim DataTable2017 As System.Data.DataTable = DataSourceExcell.Tables("tblExcellExport")
            frmImportExport.ProgressBar1.Value = 0
            frmImportExport.ProgressBar1.Maximum = DataTable2017.Rows.Count
            rowcount = DataTable2017.Rows.Count

            Dim RowssssOther As Integer = 0
            For Each RowFacilityother As DataRow In DataTable2017.Rows
                Dim SubRowCoord As String
                RowssssOther = RowssssOther + 1
                frmImportExport.ProgressBar1.Value = RowssssOther
                frmImportExport.ProgressBar1.Refresh()
                frmImportExport.Label4.Text = FormatPercent((RowssssOther) / rowcount, 0)
                frmImportExport.Label4.Refresh()
                frmImportExport.TotalRecord.Text = RowssssOther
                frmImportExport.TotalRecord.Refresh()
                sheetName = RowFacilityother("Facility")
                ' The same 31-character cut as for sheet names; a Facility value with no matching
                ' sheet raises an error that ends in the Catch block.
                WorkBookSheet = WorkBookExcel.Worksheets(Mid(sheetName, 1, 31))
                SubRowCoord = (RowFacilityother("ExcellColumnName"))
                WorkBookSheet.range(SubRowCoord).value = RowFacilityother("TotalValue")
                frmImportExport.ProgressBar1.Value = RowssssOther
                frmImportExport.ProgressBar1.Refresh()
                frmImportExport.Label4.Text = FormatPercent((RowssssOther) / rowcount, 0)
                frmImportExport.Label4.Refresh()
            Next
            ' As in the other branch, the workbook is left open and unsaved in the visible Excel
            ' window.
            WorkBookExcel.Visible = True
            xlWorkBook = Nothing

        End If

        ' Only reached when every step succeeded; errors skip it and go to the Catch.
        MsgBox("Export process completed successfully", MsgBoxStyle.Information, "Export Done")

        Catch
            ' Alerts are turned off so quitting does not stop on a save prompt for the unsaved
            ' workbook.
            WorkBookExcel.DisplayAlerts = False
            WorkBookExcel.Quit()
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Builds one organisation-level query per DATIM mapping row over all checked facilities and
    ''' joins them with UNION into SQL_Union; nothing is executed here. Facility counts mapping rows
    ''' so that the first query starts the union and each later one is appended, e.g. three mapping
    ''' rows give q1 UNION q2 UNION q3.
    ''' </summary>
    Public Sub CreateSQLQuery()
        ' Starts as "-1" so the URSID IN list is never empty; checked IDs are appended after it.
        Dim filteredFacID As String = -1
        Dim Facility As New Integer
        For Each ItmFacility In frmImportExport.ListFacility.Items
            If ItmFacility.Checked = True Then
                filteredFacID = filteredFacID & "," & ItmFacility.Text

            End If
        Next

        For Each ItmProgram In frmImportExport.ListProgram.Items
            If ItmProgram.Checked = True Then
            End If
        Next

        Dim RowCDCMapping As DataRow
        For Each RowCDCMapping In ModConnection.Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select("Status IN (" & DATIM_POSID & ")")
            PositiveValue = RowCDCMapping("Positive_variables")
            NegativeValue = RowCDCMapping("Negative_variables")

            Facility = Facility + 1
            SQL_90 = "Select tblFacilities.Organ AS Region_CDC, tblFacilities.Organ AS District, tblFacilities.Organ AS Facility, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
        "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Organ" 'Report in Day

            If Facility = 1 Then
                SQL_Union = SQL_90
            Else
                SQL_Union = SQL_Union & " UNION " & SQL_90
            End If
        Next
    End Sub
    ''' <summary>
    ''' For each DATIM mapping row, builds a four-level union (organisation, region, district,
    ''' facility) of the signed sum of indicator values into SQL_Union; nothing is executed here.
    ''' </summary>
    Public Sub CreateSQLQueryLoop()
        ' Never reset, so each pass adds one more facility ID: with 101 and 102 checked, the
        ' queries for 102 use "-1,101,102".
        Dim filteredFacID As String = -1
        For Each ItmProgram In frmImportExport.ListProgram.Items
            If ItmProgram.Checked = True Then
            End If
        Next
        Dim RowCDCMapping As DataRow
        For Each RowCDCMapping In ModConnection.Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select("Status IN (" & DATIM_POSID & ")")
            'be careful with POS and BASELINE FOR THE STATUS
            SQL_Union = Nothing
            PositiveValue = RowCDCMapping("Positive_variables")
            NegativeValue = RowCDCMapping("Negative_variables")
            For Each ItmFacility In frmImportExport.ListFacility.Items
                If ItmFacility.Checked = True Then
                    filteredFacID = filteredFacID & "," & ItmFacility.Text
                    SQL_90 = "Select tblFacilities.Organ AS Region_CDC, tblFacilities.Organ AS District, tblFacilities.Organ AS Facility, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                    "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Organ"

                    ' Each checked facility starts SQL_Union again at the organisation level, so
                    ' after the loops it holds the union built on the last pass.
                    SQL_Union = SQL_90

                    SQL_90 = "Select tblFacilities.Region, tblFacilities.Region AS District, tblFacilities.Region AS Facility, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                         "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Region" 'Report in Day

                    SQL_Union = SQL_Union & " UNION " & SQL_90

                    SQL_90 = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.District AS Facility, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                    "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Region, tblFacilities.District" 'Report in Day
                    SQL_Union = SQL_Union & " UNION " & SQL_90

                    SQL_90 = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, '" & RowCDCMapping("ExelSheetColumnName") & "' AS ExcellColumnName, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & PositiveValue & _
                     "), [Value], iif([IndicatorName] IN (" & NegativeValue & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & RowCDCMapping("POS") & ") AND AllDataValue.URSID IN (" & filteredFacID & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.Facility" 'Report in Day
                    SQL_Union = SQL_Union & " UNION " & SQL_90

                End If
            Next
        Next
    End Sub
    Public Sub ExcelExport()
    End Sub



End Module
