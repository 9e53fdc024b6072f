Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports NPOI.SS.UserModel
Imports QuabeTec

' Rows of the report jobs' own region 12 (facilities 9012, 9013), stored for the tests and removed after them.
Public Class ReportData
    Implements IDisposable
    Public Const Db As String = "Data Source=127.0.0.1,51922;Initial Catalog=DatastoreV1;User ID=sa;Password=x;Encrypt=yes;TrustServerCertificate=true"
    Private Shared ReadOnly Rows As String() = {
        "INSERT INTO tblRegion VALUES ('12', 'Region Twelve')", "INSERT INTO tblDistrict VALUES ('1201', '12', 'District Twelve')",
        "INSERT INTO tblFacilities (URSID, Region, District, Facility, RegionCode, DistrictCode, WardName, orgUnit, Region_CDC, District_CDC, Facility_CDC, Organ, OrganID, Priority, CareANDTreatment, PMTCT, Lab) VALUES " &
        "(9012, 'Region Twelve', 'District Twelve', 'Facility Twelve', '12', '1201', 'Ward Twelve', 'OU9012', 'R12 CDC', 'D12 CDC', 'F12 CDC', 'USAID PnP', 99, 1, 1, 1, 1), " &
        "(9013, 'Region Twelve', 'District Twelve', 'Facility Thirteen', '12', '1201', 'Ward Twelve', 'OU9013', 'R12 CDC', 'D12 CDC', 'F13 CDC', 'USAID PnP', 99, 1, 1, 1, 1)",
        "INSERT INTO tblFacilities_Wards VALUES ('OU9012', 'Ward Twelve')",
        "INSERT INTO tblIndicatorDefinition (IndicatorName, IndicatorID, IndicatorDesc, POS, Program, ExportCell, IndGroup) VALUES ('J12_CTC_A', 91201, 'J12 tested', 31, 'CTC', 'C5', 'J12_TX'), " &
        "('J12_CTC_B', 91202, 'J12 eligible', 31, 'CTC', 'C6', 'J12_TX'), ('J12_MON', 91211, 'J12 monthly', 108, 'Monthly', 'J', 'J12_MON'), ('J12_COV', 91221, 'J12 covid', 78, 'Covid19', 'H', 'J12_COV')",
        "INSERT INTO AllDataValue VALUES (9012, 2431, 31, 91201, 30), (9012, 2431, 31, 91202, 40), (9012, 2432, 31, 91201, 5), (9012, 2432, 31, 91202, 7), " &
        "(9013, 2431, 31, 91201, 100), (9013, 2432, 31, 91201, 1), (9012, 2411, 108, 91211, 12), (9012, 2411, 78, 91221, 3)",
        "INSERT INTO tblComments (URSID, ReportPeriod, IndicatorID, Comments) VALUES (9012, 2432, 91290, 'J12 stock-out')",
        "INSERT INTO tblDataReviewIndicators VALUES (91290, 'J12 Review', 'J12 suppression', '31', '''J12_CTC_A''', '''''', '''J12_CTC_B''', '''''', 90, 70, 0, 99, 1)",
        "INSERT INTO tblCDCIndicators VALUES (9130, 'J12_TX', 1)",
        "INSERT INTO tblCDCIndicatorMapping (SNo, IndicatorID, Status, POS, POS_Com, Tier, Positive_variables, Negative_variables, ExelSheetColumnName, DataElement, CategoryOptionCombo, IndicatorDescription, IndicatorName, AgeGroup, Sex, HIVStatus, POSName, Target_Result, Program) VALUES " &
        "(9130, 9130, 1, '31', '31', '1', '''J12_CTC_A'',''J12_CTC_B''', '''''', 'F', 'DE9130', 'COC9130', 'J12 all', 'J12_TX', '15+', 'F', 'Positive', 'CTC', 'Result', 'J12'), " &
        "(9131, 9131, 31, '31', '31', '1', '''J12_CTC_A''', '''J12_CTC_B''', 'G', 'DE9131', 'COC9131', 'J12 net', 'J12_NET', '15+', 'F', 'Positive', 'CTC', 'Result', 'J12')"}

    Public Sub New()
        Session.LogIn()
        Clean()
        For Each s In Rows : Exec(s) : Next
        Refresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clean()
        Refresh()
    End Sub

    ' The user's lists and the in-memory reference tables, as after a login.
    Private Shared Sub Refresh()
        Ui.Run(Sub()
                   ModUser.UserSettings()
                   ModVariables.LoadCriteriadataset()
               End Sub)
    End Sub

    Private Shared Sub Clean()
        For Each s In {"DELETE FROM AllDataValue WHERE URSID IN (9012, 9013)", "DELETE FROM tblFacilities WHERE URSID IN (9012, 9013)",
                       "DELETE FROM tblDistrict WHERE DistrictCode = '1201'", "DELETE FROM tblRegion WHERE RegionCode = '12'",
                       "DELETE FROM tblFacilities_Wards WHERE OrgUnit = 'OU9012'", "DELETE FROM tblIndicatorDefinition WHERE IndicatorName LIKE 'J12%'",
                       "DELETE FROM tblComments WHERE URSID = 9012", "DELETE FROM tblDataReviewIndicators WHERE IndicatorID = 91290",
                       "DELETE FROM tblCDCIndicators WHERE IndicatorID = 9130",
                       "DELETE FROM tblCDCIndicatorMapping WHERE SNo IN (9130, 9131)", "DELETE FROM DATIM_Export WHERE orgunituid IN ('OU9012', 'OU9013')"}
            Exec(s)
        Next
    End Sub

    Public Shared Function Query(sql As String) As DataTable
        Query = New DataTable
        Using c As New SqlConnection(Db)
            Call New SqlDataAdapter(sql, c).Fill(Query)
        End Using
    End Function

    Public Shared Sub Exec(sql As String)
        Using c As New SqlConnection(Db)
            c.Open()
            Call New SqlCommand(sql, c).ExecuteNonQuery()
        End Using
    End Sub
End Class

' The Data Use jobs (ListView2), each started from its list entry and its wizard as a user does, checked against the rows of ReportData.
Public Class ReportTests
    Implements IClassFixture(Of ReportData)
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "j12-" & Guid.NewGuid().ToString("N"))

    Public Sub New(data As ReportData)
        Directory.CreateDirectory(Dir)
    End Sub

    ' Double-clicks the ListView2 entry and drives the wizard (or dialog) it opens; folder dialogs answer Dir.
    Private Sub Start(key As String, drive As Action(Of Form))
        Dim err As Exception = Nothing
        ' Ui answers a dialog once until its watcher (every 100 ms) has seen it hidden: the wizard is one form, reopened by each test.
        Threading.Thread.Sleep(300)
        Ui.Answer = Function(f)
                        If TypeOf f Is frmImportExport OrElse f.GetType().Assembly Is GetType(ParentForm).Assembly Then
                            If TypeOf f Is frmImportExport Then CType(f, frmImportExport).FolderBrowserDialog1.SelectedPath = Dir
                            Try
                                drive(f)
                            Catch ex As Exception
                                err = ex
                            End Try
                            If f.Visible Then f.Close()
                        Else
                            f.DialogResult = DialogResult.OK
                        End If
                        Return True
                    End Function
        Try
            Ui.Run(Sub()
                       Dim lv = CType(Session.Main, ParentForm).ListView2
                       lv.SelectedItems.Clear()
                       lv.Items(key).Selected = True
                       GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
                   End Sub)
        Finally
            Ui.Answer = Nothing
        End Try
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    ' Checks the items whose text (or, for the level lists, second column) is given, then presses Next.
    Private Shared Sub Pick(w As frmImportExport, list As ListView, ParamArray texts As String())
        For Each item As ListViewItem In list.Items
            item.Checked = texts.Contains(item.Text) OrElse (item.SubItems.Count > 1 AndAlso texts.Contains(item.SubItems(1).Text))
        Next
        If list IsNot w.ListPeriod Then w.cmdNext.PerformClick()
    End Sub

    ' Region 12, district 1201, the given facilities.
    Private Shared Sub Place(w As frmImportExport, ParamArray facilities As String())
        Pick(w, w.ListRegion, "12")
        Pick(w, w.ListDistricts, "1201")
        Pick(w, w.ListFacility, facilities)
    End Sub

    ' The newest file of the temp folder (where shown workbooks go) matching pattern, written since start.
    Private Shared Function Shown(pattern As String, start As Date) As IWorkbook
        Dim f = New DirectoryInfo(Path.GetTempPath()).GetFiles(pattern).Where(Function(x) x.LastWriteTime >= start.AddSeconds(-1)).OrderBy(Function(x) x.LastWriteTime).Last()
        Return Open(f.FullName)
    End Function

    Private Shared Function Open(file As String) As IWorkbook
        Using fs = IO.File.OpenRead(file)
            Return WorkbookFactory.Create(fs)
        End Using
    End Function

    Private Shared Function Cell(s As ISheet, address As String) As String
        Dim r = New NPOI.SS.Util.CellReference(address)
        Dim c = s.GetRow(r.Row)?.GetCell(r.Col)
        Return If(c Is Nothing, "", New DataFormatter().FormatCellValue(c))
    End Function

    ' The pivot's value rows: row label and the cells across, keyed by the column labels of the header row.
    Private Shared Function Pivot(s As ISheet) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String), head As IRow = Nothing
        For r = 0 To s.LastRowNum
            Dim row = s.GetRow(r)
            If row Is Nothing Then Continue For
            If head Is Nothing Then
                If Cell(s, "A" & (r + 1)).StartsWith("Sum of") Then head = s.GetRow(r + 1) : r += 1
                Continue For
            End If
            For c = 1 To row.LastCellNum - 1
                d(row.GetCell(0).ToString() & "|" & head.GetCell(c).ToString()) = If(row.GetCell(c)?.ToString(), "")
            Next
        Next
        Return d
    End Function

    <Fact>
    Public Sub DataReviewSlidesShowTheRatioPerQuarterAndTheComment()
        Start("DataTable", Sub(f)
                               Dim w = CType(f, frmImportExport)
                               Place(w, "9012")
                               Pick(w, w.ListProgram, "Facility")
                               Pick(w, w.ListPOS, "91290")
                               Pick(w, w.ListPeriod, "2431", "2432")
                               w.cmdOk.PerformClick()
                           End Sub)
        Dim text = File.ReadAllText(Path.Combine(Dir, "Data Review.txt"))
        Assert.Contains("J12 Review", text)
        Assert.Contains("| J12 suppression", text)
        Assert.Matches("\| Facility Twelve \| 30/40 +75 ?% \| 5/7 +71 ?% \| J12 stock-out", text)
    End Sub

    <Fact>
    Public Sub IndicatorPivotSumsTheFacilitiesPerPeriod()
        Dim t0 = Now
        Start("PivotTable", Sub(f)
                                Dim w = CType(f, frmImportExport)
                                w.comboGtrend.Text = "Facility"
                                Place(w, "9012", "9013")
                                Pick(w, w.ListProgram, "31")
                                Pick(w, w.ListPeriod, "2431", "2432")
                                w.cmdOk.PerformClick()
                            End Sub)
        Dim wb = Shown("Book*.xlsx", t0)
        Assert.Equal(1, wb.NumberOfSheets)
        Dim p = Pivot(wb.GetSheet("Pivot Table"))
        ' 9012: 30 + 40 and 5 + 7; 9013: 100 and 1
        Assert.Equal("170", p("J12_TX|Jan-Mar 2024"))
        Assert.Equal("13", p("J12_TX|Apr-Jun 2024"))
        Assert.Equal("183", p("J12_TX|Grand Total"))
    End Sub

    <Fact>
    Public Sub NewPivotByRegionSumsTheChosenVariablesPerFiscalQuarter()
        Dim t0 = Now
        Start("NewPivotTable", Sub(f)
                                   Dim w = CType(f, frmImportExport)
                                   w.comboGtrend.Text = "Region"
                                   Pick(w, w.ListRegion, "12")
                                   Pick(w, w.ListProgram, "9130")
                                   Pick(w, w.ListPOS, "91201")
                                   Pick(w, w.ListPeriod, "2431", "2432")
                                   w.cmdOk.PerformClick()
                               End Sub)
        Dim p = Pivot(Shown("Book*.xlsx", t0).GetSheet("Pivot Table"))
        Assert.Equal("130", p("J12_TX|FY2024 Jan-Mar"))
        Assert.Equal("6", p("J12_TX|FY2024 Apr-Jun"))
    End Sub

    <Fact>
    Public Sub ExcelReportFillsTheRegionDistrictAndFacilitySheets()
        Dim t0 = Now
        Start("ExcellReport", Sub(f)
                                  Dim w = CType(f, frmImportExport)
                                  Place(w, "9012")
                                  Pick(w, w.ListProgram, "31")
                                  Pick(w, w.ListPeriod, "2431")
                                  w.cmdOk.PerformClick()
                              End Sub)
        Dim wb = Shown("Report*.xls", t0)
        Assert.Equal("30", Cell(wb.GetSheet("Facility Twelve"), "C5"))
        Assert.Equal("40", Cell(wb.GetSheet("Facility Twelve"), "C6"))
        Assert.Equal("130", Cell(wb.GetSheet("District Twelve"), "C5"))
        Assert.Equal("130", Cell(wb.GetSheet("Region Twelve"), "C5"))
        Assert.NotNull(wb.GetSheet("Ward Twelve"))
    End Sub

    <Fact>
    Public Sub MonthlyReportWritesAFacilityRow()
        Dim t0 = Now
        Start("MonthlyReport", Sub(f)
                                   Dim w = CType(f, frmImportExport)
                                   Place(w, "9012")
                                   Pick(w, w.ListProgram, "108")
                                   Pick(w, w.ListPeriod, "2411")
                                   w.cmdOk.PerformClick()
                               End Sub)
        Dim s = Shown("Report*.xls", t0).GetSheet("Monthly")
        Assert.Equal("Facility Twelve", Cell(s, "H5"))
        Assert.Equal("12", Cell(s, "J5"))
        Assert.Equal("Jan-2024", Cell(s, "BA5"))
    End Sub

    <Fact>
    Public Sub CovidReportWritesAFacilityRow()
        Dim t0 = Now
        Start("Covid19Report", Sub(f)
                                   Dim w = CType(f, frmImportExport)
                                   Place(w, "9012")
                                   Pick(w, w.ListProgram, "75")
                                   Pick(w, w.ListPeriod, "2411")
                                   w.cmdOk.PerformClick()
                               End Sub)
        Dim s = Shown("Report*.xls", t0).GetSheet("Covid_ARPA")
        Assert.Equal("Facility Twelve", Cell(s, "D4"))
        Assert.Equal("9012", Cell(s, "E4"))
        Assert.Equal("3", Cell(s, "H4"))
    End Sub

    <Fact>
    Public Sub CdcSiteReportFillsTheTemplateRowOfTheSite()
        Start("CDCReport", Sub(f)
                               Dim w = CType(f, frmImportExport)
                               Place(w, "9012")
                               Pick(w, w.ListProgram, "Quarterly")
                               Pick(w, w.ListPOS, "9130")
                               Pick(w, w.ListPeriod, "2431")
                               w.cmdOk.PerformClick()
                           End Sub)
        Dim s = Open(Path.Combine(Dir, "TZ_21919_FP_VELTETEC_2015_SAPR_11.xlsx")).GetSheet("Indicator Data Entry")
        Assert.Equal("F12 CDC", Cell(s, "E22"))
        Assert.Equal("70", Cell(s, "F22"))
    End Sub

    <Fact>
    Public Sub DatimExtractListsTheMappedValuePerQuarter()
        Dim t0 = Now
        Start("ExcellReport", Sub(f)
                                  Dim w = CType(f, frmImportExport)
                                  Place(w, "9012")
                                  Pick(w, w.ListProgram, "31")
                                  Pick(w, w.ListPeriod, "2431", "2432")
                                  w.cmdRunDATIM.PerformClick()
                              End Sub)
        Dim s = Shown("Book*.xlsx", t0).GetSheet("Completness")
        Dim rows = Enumerable.Range(2, s.LastRowNum).Select(Function(r) Cell(s, "D" & r) & "|" & Cell(s, "N" & r) & "|" & Cell(s, "O" & r)).ToList()
        ' J12_CTC_A less J12_CTC_B of facility 9012
        Assert.Contains("F12 CDC|Jan-Mar  2024|-10", rows)
        Assert.Contains("F12 CDC|Apr-Jun  2024|-2", rows)
    End Sub

    <Fact>
    Public Sub DatimImportFileListsFinalImportAndRefreshesDatimExport()
        Dim t0 = Now
        Start("frmDATIMImportFile", Sub(f)
                                        Dim d = CType(f, frmDATIMImportFile)
                                        d.ComboProjectName.Text = "USAID PnP"
                                        d.ComboUse.Text = "DATIM Import"
                                        d.comboYear.Text = "2024"
                                        d.ComboQuarter.Text = "Jan-Mar"
                                        d.cmdOk.PerformClick()
                                    End Sub)
        Dim s = Shown("Book*.xlsx", t0).GetSheetAt(0)
        Dim rows = Enumerable.Range(2, s.LastRowNum).Select(Function(r) String.Join("|", {"A", "B", "C", "D", "F"}.Select(Function(c) Cell(s, c & r)))).ToList()
        Assert.Contains("DE9130|2024Q1|OU9012|COC9130|70", rows)
        Assert.Contains("DE9131|2024Q1|OU9012|COC9131|-10", rows)
        Assert.Contains("DE9130|2024Q1|OU9013|COC9130|100", rows)
        Dim export = ReportData.Query("SELECT dataelementuid, orgunituid, Value FROM DATIM_Export WHERE Period = '2024Q1' AND orgunituid IN ('OU9012', 'OU9013') ORDER BY orgunituid, dataelementuid")
        Assert.Equal({"DE9130|OU9012|70", "DE9131|OU9012|-10", "DE9130|OU9013|100", "DE9131|OU9013|100"},
                     export.Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1) & "|" & CDbl(r(2))))
    End Sub

    ' Job 70 from the Settings list, then the DATIM import file of the seeded mapping for the CTC Care tab (TX_NEW 25-49) of
    ' Facility One and Two (USAID PnP), 2024 Jul-Sep, values stored under the IDs the registration gave the boxes.
    <Fact>
    Public Sub RegisteredDefinitionsFeedTheDatimImportFile()
        Dim before = String.Join(",", ReportData.Query("SELECT IndicatorName FROM tblIndicatorDefinition").Rows.Cast(Of DataRow).Select(Function(r) "'" & CStr(r(0)) & "'").Concat({"''"}))
        Try
            Ui.Messages.Clear()
            Ui.Run(Sub()
                       Dim lv = CType(Session.Main, ParentForm).ListView1
                       lv.SelectedItems.Clear()
                       lv.Items("IndicatorDefinitions").Selected = True
                       GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
                   End Sub)
            Assert.Equal(14, Ui.Messages.Where(Function(m) m = "Variable Definition successfully generated").Count())
            For Each v In {"1001, 'M25to49_NewART', 4", "1001, 'F25to49_NewART', 6", "1001, 'M25to49_NewCare', 20", "1002, 'M25to49_NewART', 3"}
                Dim p = v.Split(","c)
                ReportData.Exec("INSERT INTO AllDataValue SELECT " & p(0) & ", 2433, 40, IndicatorID, " & p(2) & " FROM tblIndicatorDefinition WHERE IndicatorName = " & p(1))
            Next
            Dim t0 = Now
            Start("frmDATIMImportFile", Sub(f)
                                            Dim d = CType(f, frmDATIMImportFile)
                                            d.ComboProjectName.Text = "USAID PnP"
                                            d.ComboUse.Text = "DATIM Import"
                                            d.comboYear.Text = "2024"
                                            d.ComboQuarter.Text = "Jul-Sep"
                                            d.cmdOk.PerformClick()
                                        End Sub)
            Dim s = Shown("Book*.xlsx", t0).GetSheetAt(0)
            Dim rows = Enumerable.Range(2, s.LastRowNum).Select(Function(r) String.Join("|", {"A", "B", "C", "D", "F"}.Select(Function(c) Cell(s, c & r)))).ToList()
            Assert.Contains("TXNEW2549de|2024Q3|OU1001|TXNEW2549co|10", rows)
            Assert.Contains("TXNEW2549de|2024Q3|OU1002|TXNEW2549co|3", rows)
        Finally
            For Each q In {"DELETE FROM AllDataValue WHERE URSID IN (1001, 1002) AND ReportPeriod = 2433", "DELETE FROM DATIM_Export WHERE Period = '2024Q3'",
                           "DELETE FROM tblIndicatorDefinition WHERE IndicatorName NOT IN (" & before & ")", "DELETE FROM tblIndicatorDefinition1"}
                ReportData.Exec(q)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub ReportTemplateHasASheetForEveryReportTheWizardsOffer()
        Dim wb = Open(Path.Combine(Path.GetDirectoryName(GetType(ParentForm).Assembly.Location), "Report.xls"))
        Dim names = ReportData.Query("SELECT Report FROM tblPOS_Definition WHERE ListProgram = 'ExcelExport'").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).Concat({"Monthly", "Covid_ARPA"})
        Assert.All(names, Sub(n) Assert.NotNull(wb.GetSheet(n)))
        Assert.NotNull(Open(Path.Combine(Path.GetDirectoryName(GetType(ParentForm).Assembly.Location), "TZ_21919_FP_Tanzania.xlsx")).GetSheet("Indicator Data Entry"))
    End Sub
End Class
