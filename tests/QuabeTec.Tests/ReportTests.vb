Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports NPOI.SS.UserModel
Imports QuabeTec

' Rows of the report jobs' own region 12 (facilities 9012, 9013), stored for the tests and removed after them.
Public Class ReportData
    Implements IDisposable
    ''' <summary>
    ''' Every seed and cleanup statement of this fixture goes through this connection string, not
    ''' the program's own connection setting.
    ''' </summary>
    Public Const Db As String = "Data Source=127.0.0.1,51922;Initial Catalog=DatastoreV1;User ID=sa;Password=x;Encrypt=yes;TrustServerCertificate=true"
    ''' <summary>
    ''' Values the tests rely on: facility 9012 has J12_CTC_A 30 and J12_CTC_B 40 in 2431 and 5 and
    ''' 7 in 2432; 9013 has J12_CTC_A 100 and 1; 9012 has J12_MON 12 in 2411. Mapping 9130 adds A
    ''' and B, while 9131 takes B from A.
    ''' </summary>
    Private Shared ReadOnly Rows As String() = {
        "INSERT INTO tblRegion VALUES ('12', 'Region Twelve')", "INSERT INTO tblDistrict VALUES ('1201', '12', 'District Twelve')",
        "INSERT INTO tblFacilities (URSID, Region, District, Facility, RegionCode, DistrictCode, WardName, orgUnit, Region_CDC, District_CDC, Facility_CDC, Organ, OrganID, Priority, CareANDTreatment, PMTCT, Lab) VALUES " &
        "(9012, 'Region Twelve', 'District Twelve', 'Facility Twelve', '12', '1201', 'Ward Twelve', 'OU9012', 'R12 CDC', 'D12 CDC', 'F12 CDC', 'USAID PnP', 2, 1, 1, 1, 1), " &
        "(9013, 'Region Twelve', 'District Twelve', 'Facility Thirteen', '12', '1201', 'Ward Twelve', 'OU9013', 'R12 CDC', 'D12 CDC', 'F13 CDC', 'USAID PnP', 2, 1, 1, 1, 1)",
        "INSERT INTO tblFacilities_Wards VALUES ('OU9012', 'Ward Twelve')",
        "INSERT INTO tblIndicatorDefinition (IndicatorName, IndicatorID, IndicatorDesc, POS, Program, ExportCell, IndGroup) VALUES ('J12_CTC_A', 91201, 'J12 tested', 31, 'CTC', 'C5', 'J12_TX'), " &
        "('J12_CTC_B', 91202, 'J12 eligible', 31, 'CTC', 'C6', 'J12_TX'), ('J12_MON', 91211, 'J12 monthly', 108, 'Monthly', 'J', 'J12_MON')",
        "INSERT INTO tblHTC_POS (URS_ID, POS1, POS2) VALUES (9012, 75, 75)",
        "INSERT INTO AllDataValue VALUES (9012, 2431, 31, 91201, 30), (9012, 2431, 31, 91202, 40), (9012, 2432, 31, 91201, 5), (9012, 2432, 31, 91202, 7), " &
        "(9013, 2431, 31, 91201, 100), (9013, 2432, 31, 91201, 1), (9012, 2411, 108, 91211, 12)",
        "INSERT INTO tblComments (URSID, ReportPeriod, IndicatorID, Comments1) VALUES (9012, 2432, 91290, 'J12 stock-out')",
        "INSERT INTO tblDataReviewIndicators VALUES (91290, 'J12 Review', 'J12 suppression', '31', '''J12_CTC_A''', '''''', '''J12_CTC_B''', '''''', 90, 70, 0, 99, 1)",
        "INSERT INTO tblCDCIndicators VALUES (9130, 'J12_TX', 1)",
        "INSERT INTO tblCDCIndicatorMapping (SNo, IndicatorID, Status, POS, POS_Com, Tier, Positive_variables, Negative_variables, ExelSheetColumnName, DataElement, CategoryOptionCombo, IndicatorDescription, IndicatorName, AgeGroup, Sex, HIVStatus, POSName, Target_Result, Program) VALUES " &
        "(9130, 9130, 1, '31', '31', '1', '''J12_CTC_A'',''J12_CTC_B''', '''''', 'F', 'DE9130', 'COC9130', 'J12 all', 'J12_TX', '15+', 'F', 'Positive', 'CTC', 'Result', 'J12'), " &
        "(9131, 9131, 31, '31', '31', '1', '''J12_CTC_A''', '''J12_CTC_B''', 'G', 'DE9131', 'COC9131', 'J12 net', 'J12_NET', '15+', 'F', 'Positive', 'CTC', 'Result', 'J12')"}

    ''' <summary>
    ''' Cleans first so rows left by an interrupted run cannot collide with the inserts; the
    ''' statements then run in array order, and the program's lists are refreshed last.
    ''' </summary>
    Public Sub New()
        Session.LogIn()
        Clean()
        For Each s In Rows : Exec(s) : Next
        Refresh()
    End Sub

    ''' <summary>
    ''' Removes the seed and reloads the lists, so later tests no longer see region 12.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Clean()
        Refresh()
    End Sub

    ' The user's lists and the in-memory reference tables, as after a login.
    Private Shared Sub Refresh()
        ' Runs on the UI thread because it reloads the user's lists and the reference tables the
        ' program's forms read.
        Ui.Run(Sub()
                   ModUser.UserSettings()
                   ModVariables.LoadCriteriadataset()
               End Sub)
    End Sub

    Private Shared Sub Clean()
        ' Also removes DATIM_Export rows of the seeded org units, which the DATIM jobs write
        ' during the tests.
        For Each s In {"DELETE FROM AllDataValue WHERE URSID IN (9012, 9013)", "DELETE FROM tblFacilities WHERE URSID IN (9012, 9013)",
                       "DELETE FROM tblDistrict WHERE DistrictCode = '1201'", "DELETE FROM tblRegion WHERE RegionCode = '12'",
                       "DELETE FROM tblFacilities_Wards WHERE OrgUnit = 'OU9012'", "DELETE FROM tblHTC_POS WHERE URS_ID = 9012", "DELETE FROM tblIndicatorDefinition WHERE IndicatorName LIKE 'J12%'",
                       "DELETE FROM tblComments WHERE URSID = 9012 OR IndicatorID = 91290", "DELETE FROM tblDataReviewIndicators WHERE IndicatorID = 91290",
                       "DELETE FROM tblCDCIndicators WHERE IndicatorID = 9130",
                       "DELETE FROM tblCDCIndicatorMapping WHERE SNo IN (9130, 9131)", "DELETE FROM DATIM_Export WHERE orgunituid IN ('OU9012', 'OU9013')"}
            Exec(s)
        Next
    End Sub

    ''' <summary>
    ''' The function name serves as the result variable; Fill opens and closes the connection
    ''' itself.
    ''' </summary>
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
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test writes to a fresh folder of its own.
    ''' </summary>
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "j12-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Taking ReportData makes xUnit create the seed once for the class, before the first test, and
    ''' dispose it after the last.
    ''' </summary>
    Public Sub New(data As ReportData)
        Directory.CreateDirectory(Dir)
    End Sub

    ' Double-clicks the ListView2 entry and drives the wizard (or dialog) it opens; folder dialogs answer Dir.
    Private Sub Start(key As String, drive As Action(Of Form))
        ' Exceptions thrown while driving the dialog are kept here and raised again once the
        ' double-click has returned.
        Dim err As Exception = Nothing
        ' Ui answers a dialog once until its watcher (every 100 ms) has seen it hidden: the wizard is one form, reopened by each test.
        Threading.Thread.Sleep(300)
        ' The program's own forms and the wizard are driven by the test; any other dialog is
        ' closed with OK. Every dialog counts as answered.
        Ui.Answer = Function(f)
                        If TypeOf f Is frmImportExport OrElse f.GetType().Assembly Is GetType(ParentForm).Assembly Then
                            ' The folder dialog is preset to Dir, so files the job saves through
                            ' it land in this test's folder.
                            If TypeOf f Is frmImportExport Then CType(f, frmImportExport).FolderBrowserDialog1.SelectedPath = Dir
                            Try
                                drive(f)
                            Catch ex As Exception
                                err = ex
                            End Try
                            ' A form the driver left open is closed so the double-click can
                            ' return.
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
            ' Resetting the answerer keeps dialogs of later tests from being driven by this test's
            ' code.
            Ui.Answer = Nothing
        End Try
        ' The inner exception's full text, stack included, is carried into the message.
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    ' Checks the items whose text (or, for the level lists, second column) is given, then presses Next.
    Private Shared Sub Pick(w As frmImportExport, list As ListView, ParamArray texts As String())
        For Each item As ListViewItem In list.Items
            ' Every item is set, so items not named are unchecked; an item matches on its text or,
            ' when it has one, its second column.
            item.Checked = texts.Contains(item.Text) OrElse (item.SubItems.Count > 1 AndAlso texts.Contains(item.SubItems(1).Text))
        Next
        ' The period list is the wizard's last page, so no Next is pressed after it; the caller
        ' presses the final button.
        If list IsNot w.ListPeriod Then w.cmdNext.PerformClick()
    End Sub

    ' Region 12, district 1201, the given facilities.
    Private Shared Sub Place(w As frmImportExport, ParamArray facilities As String())
        ' Region, district and facility are each checked in turn, and each Pick presses Next to
        ' reach the following list.
        Pick(w, w.ListRegion, "12")
        Pick(w, w.ListDistricts, "1201")
        Pick(w, w.ListFacility, facilities)
    End Sub

    ' The newest file of the temp folder (where shown workbooks go) matching pattern, written since start.
    Private Shared Function Shown(pattern As String, start As Date) As IWorkbook
        ' Files must be written no earlier than one second before start; the newest is taken, and
        ' Last throws when none match.
        Dim f = New DirectoryInfo(Path.GetTempPath()).GetFiles(pattern).Where(Function(x) x.LastWriteTime >= start.AddSeconds(-1)).OrderBy(Function(x) x.LastWriteTime).Last()
        Return Open(f.FullName)
    End Function

    Private Shared Function Open(file As String) As IWorkbook
        ' The stream stays open only while WorkbookFactory reads the workbook.
        Using fs = IO.File.OpenRead(file)
            Return WorkbookFactory.Create(fs)
        End Using
    End Function

    Private Shared Function Cell(s As ISheet, address As String) As String
        ' CellReference turns an address such as "C5" into zero-based row 4 and column 2.
        Dim r = New NPOI.SS.Util.CellReference(address)
        Dim c = s.GetRow(r.Row)?.GetCell(r.Col)
        ' A missing row or cell reads as ""; otherwise DataFormatter gives the value as the cell
        ' displays it.
        Return If(c Is Nothing, "", New DataFormatter().FormatCellValue(c))
    End Function

    ' The pivot's value rows: row label and the cells across, keyed by the column labels of the header row.
    Private Shared Function Pivot(s As ISheet) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String), head As IRow = Nothing
        For r = 0 To s.LastRowNum
            Dim row = s.GetRow(r)
            If row Is Nothing Then Continue For
            If head Is Nothing Then
                ' The row whose A cell starts with "Sum of" comes just above the header; the next
                ' row becomes head, and r += 1 skips it. A is addressed one-based, so row r is "A"
                ' & (r + 1).
                If Cell(s, "A" & (r + 1)).StartsWith("Sum of") Then head = s.GetRow(r + 1) : r += 1
                Continue For
            End If
            For c = 1 To row.LastCellNum - 1
                ' Each later row is stored under "row label|column label", e.g. "J12_TX|Jan-Mar
                ' 2024", and an empty cell becomes "".
                d(row.GetCell(0).ToString() & "|" & head.GetCell(c).ToString()) = If(row.GetCell(c)?.ToString(), "")
            Next
        Next
        Return d
    End Function

    <Fact>
    Public Sub DataReviewSlidesShowTheRatioPerQuarterAndTheComment()
        Start("DataTable", Sub(f)
                               Dim w = CType(f, frmImportExport)
                               ' Only facility 9012 is checked, for review indicator 91290 in both
                               ' quarters.
                               Place(w, "9012")
                               Pick(w, w.ListProgram, "Facility")
                               Pick(w, w.ListPOS, "91290")
                               Pick(w, w.ListPeriod, "2431", "2432")
                               w.cmdOk.PerformClick()
                           End Sub)
        Dim text = File.ReadAllText(Path.Combine(Dir, "Data Review.txt"))
        Assert.Contains("J12 Review", text)
        Assert.Contains("| J12 suppression", text)
        ' The row must show 30/40 as 75 % and 5/7 as 71 %, followed by 9012's 2432 comment.
        Assert.Matches("\| Facility Twelve \| 30/40 +75 ?% \| 5/7 +71 ?% \| J12 stock-out", text)
    End Sub

    ' A second data review of the session shows only the facilities now chosen, not the rows of the one before.
    <Fact>
    Public Sub DataReviewRunAgainShowsOnlyTheFacilitiesNowChosen()
        ' The 9013 run comes second and must replace the file the 9012 run left in Dir.
        For Each fac In {"9012", "9013"}
            Dim site = fac
            Start("DataTable", Sub(f)
                                   Dim w = CType(f, frmImportExport)
                                   Place(w, site)
                                   Pick(w, w.ListProgram, "Facility")
                                   Pick(w, w.ListPOS, "91290")
                                   Pick(w, w.ListPeriod, "2431", "2432")
                                   w.cmdOk.PerformClick()
                               End Sub)
        Next
        Dim text = File.ReadAllText(Path.Combine(Dir, "Data Review.txt"))
        Assert.Contains("| Facility Thirteen", text)
        ' Neither 9012's row nor its comment may survive from the first run.
        Assert.DoesNotContain("Facility Twelve", text)
        Assert.DoesNotContain("J12 stock-out", text)
    End Sub

    <Fact>
    Public Sub IndicatorPivotSumsTheFacilitiesPerPeriod()
        ' Only workbooks written after this time count as this job's output.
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
        ' The grand total is 170 + 13 = 183.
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
        ' Only J12_CTC_A (91201) is chosen, so region 12 sums 30 + 100 = 130 for Jan-Mar and 5 + 1
        ' = 6 for Apr-Jun.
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
        ' J12_CTC_A and J12_CTC_B land in their ExportCells, C5 and C6, of the facility's sheet.
        Assert.Equal("30", Cell(wb.GetSheet("Facility Twelve"), "C5"))
        Assert.Equal("40", Cell(wb.GetSheet("Facility Twelve"), "C6"))
        ' Though only 9012 is checked, the district and region sheets must hold 130, 30 of 9012
        ' plus 100 of 9013.
        Assert.Equal("130", Cell(wb.GetSheet("District Twelve"), "C5"))
        Assert.Equal("130", Cell(wb.GetSheet("Region Twelve"), "C5"))
        ' The ward sheet comes from the seeded tblFacilities_Wards row of OU9012.
        Assert.NotNull(wb.GetSheet("Ward Twelve"))
    End Sub

    ' The Excel report's DATIM button lists the mapped indicators of every checked programme (J12_NET of 31 with
    ' ANC of 41), each row the facility's positive less negative boxes: 30 - 40. With none mapped it says so.
    <Fact>
    Public Sub DatimButtonListsTheIndicatorsOfEveryCheckedProgramme()
        Dim t0 = Now
        Start("ExcellReport", Sub(f)
                                  Dim w = CType(f, frmImportExport)
                                  Place(w, "9012")
                                  Pick(w, w.ListProgram, "31", "41")
                                  Pick(w, w.ListPeriod, "2431")
                                  w.cmdRunDATIM.PerformClick()
                              End Sub)
        Dim s = Shown("Book*.xlsx", t0).GetSheet("Completness")
        ' Joins columns J and O of each row from the second on, e.g. "J12_NET -10".
        Dim rows = Enumerable.Range(1, s.LastRowNum).Select(Function(r) Cell(s, "J" & (r + 1)) & " " & Cell(s, "O" & (r + 1))).ToArray()
        Assert.Contains("J12_NET -10", rows)
        Ui.Messages.Clear()
        ' On this reopening DATIM is pressed without any choices being made first.
        Start("ExcellReport", Sub(f) CType(f, frmImportExport).cmdRunDATIM.PerformClick())
        Assert.Contains("There is no DATIM indicator for the selected program", Ui.Messages)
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
        ' The monthly sheet's row 5 must hold facility, J12_MON value 12 and the period label.
        Dim s = Shown("Report*.xls", t0).GetSheet("Monthly")
        Assert.Equal("Facility Twelve", Cell(s, "H5"))
        Assert.Equal("12", Cell(s, "J5"))
        Assert.Equal("Jan-2024", Cell(s, "BA5"))
    End Sub

    ' Opens the report of ParentForm's lists with that key, as a double-click does; returns the form of its tab.
    Private Shared Function OpenReport(key As String) As Form
        Dim f As Form = Nothing
        Ui.Run(Sub()
                   ' Opens the list entry through Ctc2Tests.OpenItem, then takes the form from the
                   ' tab page named key rather than from the selected tab.
                   Ctc2Tests.OpenItem(key)
                   f = CType(CType(Session.Main, ParentForm).TabControl1.TabPages(key).Controls(0), Form)
               End Sub)
        Return f
    End Function

    Private Shared Sub Choose(f As Form, ParamArray comboAndText As String())
        ' Names and texts alternate, so the array needs an even length; an odd one runs past its
        ' end.
        For i = 0 To comboAndText.Length - 1 Step 2
            Dim cb = CType(f.Controls.Find(comboAndText(i), True)(0), ComboBox)
            cb.SelectedIndex = cb.FindStringExact(comboAndText(i + 1))
        Next
    End Sub

    ' Covid-19 for Facility Twelve on 5 and 6 March 2024 (the program's day), IPD and OPD: oxygen, isolation, new admissions.
    ' A save without IPD/OPD is refused; the wizard lists the saved days and the report shows each day's row.
    <Fact>
    Public Sub CovidReportShowsTheSavedDaysOfIpdAndOpd()
        ' The program date is kept so the Finally can put it back.
        Dim main = CType(Session.Main, ParentForm), today = ModVariables.ReportDate
        ' Each entry is day|IPD or OPD|oxygen|isolation|new admissions.
        Dim saves = {"5|IPD|1|0|4", "5|OPD|0|1|2", "6|IPD|1|1|3", "6|OPD|1|0|5"}
        Ui.Messages.Clear()
        Try
            For Each save In saves
                Dim v = save.Split("|"c)
                If v(1) = "IPD" Then
                    ' the day's list is made when the tab opens, as on starting the program that day
                    Ui.Run(Sub()
                               ' Each day starts with its IPD save: the date is set to that day
                               ' and the tab removed, so OpenReport builds the form with that
                               ' day's list.
                               ModVariables.ReportDate = New Date(2024, 3, CInt(v(0)))
                               main.TabControl1.TabPages.RemoveByKey("Covid19")
                           End Sub)
                End If
                Dim f = CType(OpenReport("Covid19"), frmCovid19)
                Ui.Run(Sub()
                           ' "030" & day gives "0305" or "0306", the month-and-day item in the
                           ' period list.
                           Choose(f, "ComboRegion", "Region Twelve", "ComboDistrict", "District Twelve", "ComboFacility", "Facility Twelve", "ComboYear", "2024", "ComboQuater", "030" & v(0))
                           ' The first save of day 5 is made before IPD/OPD is chosen; it must be
                           ' refused with "Select IPD/OPD", the only message that is not a
                           ' success.
                           If v(0) = "5" AndAlso v(1) = "IPD" Then
                               f.Covid19_NewAdmissions.Text = "4"
                               main.cmdSave.PerformClick()
                           End If
                           Choose(f, "ComboIPDOPD", v(1))
                           f.Covid19_Oxygen.Text = v(2)
                           f.Covid19_Isolation.Text = v(3)
                           f.Covid19_NewAdmissions.Text = v(4)
                           main.cmdSave.PerformClick()
                       End Sub)
            Next
        Finally
            Ui.Run(Sub() ModVariables.ReportDate = today)
        End Try
        Assert.Equal({"Select IPD/OPD"}, Ui.Messages.Where(Function(m) Not m.EndsWith("record added successfully")).ToArray())
        ' The refused save must leave no row under POS 0.
        Assert.Equal(0, CInt(ReportData.Query("SELECT COUNT(*) FROM AllDataValue WHERE URSID = 9012 AND POS = 0").Rows(0)(0)))
        Dim t0 = Now
        Start("Covid19Report", Sub(f)
                                   Dim w = CType(f, frmImportExport)
                                   Place(w, "9012")
                                   Pick(w, w.ListProgram, "75", "76")
                                   ' Lists each period item as code and date, e.g. "240305
                                   ' 05/03/2024".
                                   Dim days = w.ListPeriod.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text).ToList()
                                   Assert.Contains("240306 06/03/2024", days)
                                   Assert.Contains("240305 05/03/2024", days)
                                   Pick(w, w.ListPeriod, "240305", "240306")
                                   w.cmdOk.PerformClick()
                               End Sub)
        ' D-F facility and day, G-I IPD oxygen, isolation and admissions to date (the seed's cells), K-M the same for OPD
        Dim s = Shown("Report*.xls", t0).GetSheet("Covid_ARPA")
        Dim row = Function(r As Integer) String.Join("|", "DFGHIKLM".Select(Function(c) Cell(s, c & r)))
        ' Day 6 comes first: IPD oxygen and isolation 1 give Y Y, admissions to date 4 + 3 = 7;
        ' OPD 1 and 0 give Y N, admissions 2 + 5 = 7.
        Assert.Equal("Facility Twelve|06/03/2024|Y|Y|7|Y|N|7", row(4))
        ' Day 5 holds only that day: IPD 1 and 0 give Y N with 4; OPD 0 and 1 give N Y with 2.
        Assert.Equal("Facility Twelve|05/03/2024|Y|N|4|N|Y|2", row(5))
    End Sub

    ' The narrative's project list shows the project names as soon as the tab opens; a narrative saved for a project and
    ' quarter is the reason shown on the project's row of that quarter's data review slide.
    <Fact>
    Public Sub ProjectNarrativeInTheDataReviewSlide()
        Dim f = CType(OpenReport("DATIM Narrative"), frmComments)
        ' On opening, the project combo must already show USAID PnP with its ID 2.
        Assert.Equal("USAID PnP|2", f.ComboProject.Text & "|" & f.txtFacilityID.Text)
        Ui.Run(Sub()
                   Choose(f, "ComboProject", "USAID PnP", "ComboYear", "2024", "ComboQuater", "Apr-Jun", "ComboProgram", "J12 Review", "ComboIndicator", "J12 suppression")
                   f.txtComments.Text = "J12 project narrative"
                   CType(Session.Main, ParentForm).cmdSave.PerformClick()
               End Sub)
        Start("DataTable", Sub(w0)
                               Dim w = CType(w0, frmImportExport)
                               Place(w, "9012", "9013")
                               ' "Organ" groups the review by project, so both facilities add up
                               ' into one row.
                               Pick(w, w.ListProgram, "Organ")
                               Pick(w, w.ListPOS, "91290")
                               Pick(w, w.ListPeriod, "2431", "2432")
                               w.cmdOk.PerformClick()
                           End Sub)
        ' The project row adds both facilities: A 30 + 100 = 130 over B 40 is 325 %, 5 + 1 = 6
        ' over 7 is 86 %, with the saved narrative as the reason.
        Assert.Matches("\| USAID PnP \| 130/40 +325 ?% \| 6/7 +86 ?% \| J12 project narrative", File.ReadAllText(Path.Combine(Dir, "Data Review.txt")))
    End Sub

    ' The CTC2 analysis of two CTC2 files, exported with "No" to exporting only the selected rows: a workbook with the
    ' list's columns and both rows.
    <Fact>
    Public Sub Ctc2AnalysisExportedToExcel()
        Dim paths = {Ctc2Tests.MakeCtc2("02011401"), Ctc2Tests.MakeCtc2("02010001")}
        Dim rows As New List(Of String), t0 = Now
        Try
            Ctc2Tests.OnCtc2Db(Sub(f)
                                   Ctc2Tests.CountFemalePatients(f, paths)
                                   For Each i As ListViewItem In f.ListView1.Items
                                       ' Only visible columns, those with a non-zero width, are
                                       ' joined, in column order.
                                       rows.Add(String.Join("|", From c As ColumnHeader In f.ListView1.Columns Where c.Width <> 0 Select i.SubItems(c.Index).Text))
                                   Next
                                   ' No is given to exporting only the selected rows; the Finally
                                   ' puts the answer back to Yes for other tests.
                                   Ui.MsgAnswer = DialogResult.No
                                   f.cmdExcelExport.PerformClick()
                               End Sub)
        Finally
            Ui.MsgAnswer = DialogResult.Yes
        End Try
        Dim s = Shown("Book*.xlsx", t0).GetSheetAt(0)
        Dim n = rows(0).Split("|"c).Length
        Assert.Equal(2, rows.Count)
        ' Sheet rows 2 and 3 (row 1 holds the headers) must equal the two list rows, cell by cell
        ' over the same number of columns.
        Assert.Equal(rows, Enumerable.Range(2, 2).Select(Function(r) String.Join("|", Enumerable.Range(0, n).Select(Function(c) Cell(s, New NPOI.SS.Util.CellReference(r - 1, c).FormatAsString())))))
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
        ' Row 22 of the template holds 9012's CDC code and 70, which is J12_CTC_A 30 plus
        ' J12_CTC_B 40 of mapping 9130.
        Assert.Equal("F12 CDC", Cell(s, "E22"))
        Assert.Equal("70", Cell(s, "F22"))
    End Sub

    ' A checked site without a CDC code gets no row; the workbook of the sites that have one is still saved.
    <Fact>
    Public Sub CdcSiteReportIsSavedWhenACheckedSiteHasNoCdcCode()
        ' 9013 loses its CDC code, and the lists are reloaded so the wizard sees the change.
        ReportData.Exec("UPDATE tblFacilities SET Facility_CDC = NULL WHERE URSID = 9013")
        Try
            Ui.Run(Sub()
                       ModUser.UserSettings()
                       ModVariables.LoadCriteriadataset()
                   End Sub)
            Start("CDCReport", Sub(f)
                                   Dim w = CType(f, frmImportExport)
                                   Place(w, "9012", "9013")
                                   Pick(w, w.ListProgram, "Quarterly")
                                   Pick(w, w.ListPOS, "9130")
                                   Pick(w, w.ListPeriod, "2431")
                                   w.cmdOk.PerformClick()
                               End Sub)
            Dim s = Open(Path.Combine(Dir, "TZ_21919_FP_VELTETEC_2015_SAPR_11.xlsx")).GetSheet("Indicator Data Entry")
            Assert.Equal("F12 CDC", Cell(s, "E22"))
            ' 9013 gets no row, so E23 stays empty.
            Assert.Equal("", Cell(s, "E23"))
        Finally
            ' Puts back 9013's CDC code and reloads, even when the test fails.
            ReportData.Exec("UPDATE tblFacilities SET Facility_CDC = 'F13 CDC' WHERE URSID = 9013")
            Ui.Run(Sub()
                       ModUser.UserSettings()
                       ModVariables.LoadCriteriadataset()
                   End Sub)
        End Try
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
        ' Rows 2 to LastRowNum + 1, as CDC code|period|value.
        Dim rows = Enumerable.Range(2, s.LastRowNum).Select(Function(r) Cell(s, "D" & r) & "|" & Cell(s, "N" & r) & "|" & Cell(s, "O" & r)).ToList()
        ' J12_CTC_A less J12_CTC_B of facility 9012
        Assert.Contains("F12 CDC|Jan-Mar  2024|-10", rows)
        ' Apr-Jun gives 5 less 7 = -2.
        Assert.Contains("F12 CDC|Apr-Jun  2024|-2", rows)
    End Sub

    ' The DATIM import file of USAID PnP for a quarter of 2024: its rows as data element|period|org unit|option combo|value.
    Private Function DatimImportRows(quarter As String) As List(Of String)
        Dim t0 = Now
        Start("frmDATIMImportFile", Sub(f)
                                        ' The combos are given their texts directly, not picked
                                        ' from their lists.
                                        Dim d = CType(f, frmDATIMImportFile)
                                        d.ComboProjectName.Text = "USAID PnP"
                                        d.ComboUse.Text = "DATIM Import"
                                        d.comboYear.Text = "2024"
                                        d.ComboQuarter.Text = quarter
                                        d.cmdOk.PerformClick()
                                    End Sub)
        Dim s = Shown("Book*.xlsx", t0).GetSheetAt(0)
        ' Columns A to D and F of each row; column E is left out.
        Return Enumerable.Range(2, s.LastRowNum).Select(Function(r) String.Join("|", {"A", "B", "C", "D", "F"}.Select(Function(c) Cell(s, c & r)))).ToList()
    End Function

    <Fact>
    Public Sub DatimImportFileListsFinalImportAndRefreshesDatimExport()
        Dim rows = DatimImportRows("Jan-Mar")
        ' 70 = 30 + 40 for mapping 9130, and -10 = 30 - 40 for 9131; 9013 gets 100 because it has
        ' no J12_CTC_B row.
        Assert.Contains("DE9130|2024Q1|OU9012|COC9130|70", rows)
        Assert.Contains("DE9131|2024Q1|OU9012|COC9131|-10", rows)
        Assert.Contains("DE9130|2024Q1|OU9013|COC9130|100", rows)
        Dim export = ReportData.Query("SELECT dataelementuid, orgunituid, Value FROM DATIM_Export WHERE Period = '2024Q1' AND orgunituid IN ('OU9012', 'OU9013') ORDER BY orgunituid, dataelementuid")
        ' The job also writes DATIM_Export: ordered by org unit and data element, 9013 gets 100
        ' for both elements, since it has no J12_CTC_B value to subtract.
        Assert.Equal({"DE9130|OU9012|70", "DE9131|OU9012|-10", "DE9130|OU9013|100", "DE9131|OU9013|100"},
                     export.Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1) & "|" & CDbl(r(2))))
    End Sub

    ' Indicator registration from the Settings list, then the DATIM import file of the seeded mapping for the CTC Care tab (TX_NEW 25-49) of
    ' Facility One and Two (USAID PnP), 2024 Jul-Sep, values stored under the IDs the registration gave the boxes.
    <Fact>
    Public Sub RegisteredDefinitionsFeedTheDatimImportFile()
        ' The names present before the test, quoted and joined; the added '' keeps the NOT IN list
        ' from being empty.
        Dim before = String.Join(",", ReportData.Query("SELECT IndicatorName FROM tblIndicatorDefinition").Rows.Cast(Of DataRow).Select(Function(r) "'" & CStr(r(0)) & "'").Concat({"''"}))
        Try
            Ui.Messages.Clear()
            Ui.Run(Sub() Ctc2Tests.OpenItem("IndicatorDefinitions"))
            ' Registration must report 14 generated definitions.
            Assert.Equal(14, Ui.Messages.Where(Function(m) m = "Variable Definition successfully generated").Count())
            For Each v In {"1001, 'M25to49_NewART', 4", "1001, 'F25to49_NewART', 6", "1001, 'M25to49_NewCare', 20", "1002, 'M25to49_NewART', 3"}
                Dim p = v.Split(","c)
                ' Values go in under whatever IndicatorID registration gave each name, for
                ' ReportPeriod 2433 and POS 40.
                ReportData.Exec("INSERT INTO AllDataValue SELECT " & p(0) & ", 2433, 40, IndicatorID, " & p(2) & " FROM tblIndicatorDefinition WHERE IndicatorName = " & p(1))
            Next
            Dim rows = DatimImportRows("Jul-Sep")
            ' 1001's TX_NEW 25-49 is 4 + 6 = 10 from the NewART boxes, leaving out NewCare's 20;
            ' 1002 gives 3.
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
        ' Each report name the ExcelExport wizard lists, plus Monthly and Covid_ARPA, must be a
        ' sheet of Report.xls beside the program.
        Assert.All(names, Sub(n) Assert.NotNull(wb.GetSheet(n)))
        Assert.NotNull(Open(Path.Combine(Path.GetDirectoryName(GetType(ParentForm).Assembly.Location), "TZ_21919_FP_Tanzania.xlsx")).GetSheet("Indicator Data Entry"))
    End Sub
End Class
