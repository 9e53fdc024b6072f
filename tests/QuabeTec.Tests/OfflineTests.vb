Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports QuabeTec

' Work offline and sync, upload/download the local datafile, settings to the local datafile,
' AllDataValue as XML, aggregate, completeness. Facility 1911 (seeded, only the 2025 quarters open) and
' report 31 (CTC quarterly) are this area's own; rows are removed from both catalogs after each test.
Public Class OfflineTests
    Implements IDisposable
    ''' <summary>
    ''' Every row the tests insert, read or delete in AllDataValue is keyed by this facility, and
    ''' Clean removes rows by it.
    ''' </summary>
    Private Const Fac As Integer = 1911
    Private ReadOnly Main As ParentForm

    ''' <summary>
    ''' The constructor logs in, empties both catalogs of this facility's rows and clears
    ''' Ui.Messages before each test, so leftovers from an earlier failed run cannot satisfy or
    ''' break the assertions.
    ''' </summary>
    Public Sub New()
        Session.LogIn()
        Main = CType(Session.Main, ParentForm)
        Clean()
        Ui.Messages.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Ui.Answer is reset so a wizard handler set by this test cannot answer a form opened by a
        ' later one.
        Ui.Answer = Nothing
        Clean()
    End Sub

    ' The central catalog (:51922) or the admin's local datafile (:51933).
    Private Shared Function Exec(local As Boolean, sql As String) As Object
        ' The local flag picks which catalog is used. ExecuteScalar returns the first column of
        ' the first row, or Nothing when no row matches, which is what the Assert.Null checks
        ' depend on.
        Using c As New SqlConnection("Data Source=127.0.0.1," & If(local, "51933", "51922") & ";Initial Catalog=DatastoreV1;User ID=sa;Password=x;Encrypt=yes;TrustServerCertificate=true")
            c.Open()
            Return New SqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function

    Private Shared Sub Put(local As Boolean, period As Integer, indicator As Integer, value As Integer)
        ' POS is always 31, the report this area owns, so a row is identified by facility, period
        ' and indicator alone.
        Exec(local, $"INSERT INTO AllDataValue (URSID, ReportPeriod, POS, IndicatorID, Value) VALUES ({Fac}, {period}, 31, {indicator}, {value})")
    End Sub

    Private Shared Function Value(local As Boolean, period As Integer, indicator As Integer) As Object
        Return Exec(local, $"SELECT Value FROM AllDataValue WHERE URSID = {Fac} AND ReportPeriod = {period} AND POS = 31 AND IndicatorID = {indicator}")
    End Function

    Private Shared Sub Clean()
        Exec(False, $"DELETE FROM AllDataValue WHERE URSID = {Fac}")
        ' Both catalogs are emptied of AllDataValue rows, but the log table is cleared only on the
        ' central one.
        Exec(True, $"DELETE FROM AllDataValue WHERE URSID = {Fac}")
        Exec(False, $"DELETE FROM tblLogRecordUser WHERE URSID = {Fac}")
    End Sub

    ' Walks the wizard as a user: region 02, district 0201, the facility, report 31, the periods; then OK.
    Private Shared Sub Choose(w As frmImportExport, periods As String(), Optional bulk As Boolean = False)
        ' The steps must run in this order, region, district, facility, then report, each followed
        ' by Next. Periods come last, and the bulk box is set before OK.
        Tick(w.ListRegion, "02") : w.cmdNext.PerformClick()
        Tick(w.ListDistricts, "0201") : w.cmdNext.PerformClick()
        Tick(w.ListFacility, Fac.ToString) : w.cmdNext.PerformClick()
        Tick(w.ListProgram, "31") : w.cmdNext.PerformClick()
        Tick(w.ListPeriod, periods)
        w.checkBulkDownload.Checked = bulk
        w.cmdOk.PerformClick()
    End Sub

    Private Shared Sub Tick(lv As ListView, ParamArray keys() As String)
        For Each item As ListViewItem In lv.Items
            ' Matching items are checked and all others are unchecked, so earlier ticks are
            ' cleared. Keys with no matching item are ignored.
            item.Checked = keys.Contains(item.Text)
        Next
    End Sub

    ' Answers the modal wizard once, then closes it.
    Private Shared Function Wizard(periods As String(), Optional bulk As Boolean = False) As Func(Of Form, Boolean)
        ' The returned function gives False for any form that is not the import/export wizard, and
        ' True once it has filled in and closed that wizard.
        Return Function(f)
                   Dim w = TryCast(f, frmImportExport)
                   If w Is Nothing Then Return False
                   Choose(w, periods, bulk)
                   w.Close()
                   Return True
               End Function
    End Function

    Private Sub Click(button As Button, ParamArray periods() As String)
        ' The answer is set before the click because the click opens the wizard while Ui.Run is
        ' still in progress.
        Ui.Answer = Wizard(periods)
        Ui.Run(Sub() button.PerformClick())
    End Sub

    Private Sub GoOffline(ParamArray periods() As String)
        Ui.Answer = Wizard(periods)
        Ui.Run(Sub() Main.WorkOffline.Checked = True)
    End Sub

    ' Opens a list entry as a user does: shows the list under its button and double-clicks the entry.
    Private Sub Open(button As Button, lv As ListView, key As String)
        Ui.Run(Sub()
                   ' The button is clicked only when the list is hidden, so a list that is already
                   ' shown stays as it is.
                   If Not lv.Visible Then button.PerformClick()
                   lv.Items(key).Selected = True
                   ' OnDoubleClick is protected, so reflection calls it to raise DoubleClick. The
                   ' entry is selected first so the handler sees it.
                   GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
               End Sub)
    End Sub

    ' The rows of the newest completeness workbook shown since t0 that name the facility (Excel saves shown books to temp).
    Private Shared Function Shown(t0 As Date) As List(Of String)
        ' The one-second margin lets a workbook stamped just before t0 still count. Files are
        ' tried newest first.
        For Each f In New DirectoryInfo(Path.GetTempPath()).GetFiles("Book*.xlsx").Where(Function(x) x.LastWriteTime >= t0.AddSeconds(-1)).OrderByDescending(Function(x) x.LastWriteTime)
            ' The sheet name is looked up with the workbook's own spelling. When a book has no
            ' such sheet, the search moves on to the next file.
            Dim sheet = New NPOI.XSSF.UserModel.XSSFWorkbook(f.FullName).GetSheet("Completness")
            Dim lines = If(sheet Is Nothing, New List(Of String), Rows(sheet).Where(Function(l) l.Contains("Offline Facility")).ToList())
            ' The first book with matching rows wins. If none has any, the result is an empty
            ' list.
            If lines.Count > 0 Then Return lines
        Next
        Return New List(Of String)
    End Function

    Private Shared Function Rows(sheet As NPOI.SS.UserModel.ISheet) As List(Of String)
        ' LastRowNum is zero-based, hence the +1. Each row becomes its cells joined by "|", so the
        ' cells 1911, 2534, 31, 6252 and 8 become "1911|2534|31|6252|8".
        Return Enumerable.Range(0, sheet.LastRowNum + 1).Select(Function(r) String.Join("|", sheet.GetRow(r).Cells.Select(Function(c) c.ToString()))).ToList()
    End Function

    <Fact>
    Public Sub WorkOfflineLoadsTheChosenDataIntoMemory()
        Put(False, 2531, 6252, 4)
        Try
            GoOffline("2531")
            ' The key values follow the table's key order: facility, period, POS, indicator.
            Dim row = Dataset_AllDataValue.Tables("AllDataValue").Rows.Find(New Object() {Fac, 2531, 31, 6252})
            Assert.Equal(4.0, CDbl(row("Value")))
            Assert.Contains(Ui.Messages, Function(m) m.StartsWith("All selected data have successfully loaded"))
        Finally
            ' Switching back online in Finally keeps later tests from starting offline.
            Ui.Run(Sub() Main.WorkOnline.Checked = True)
        End Try
    End Sub

    <Fact>
    Public Sub SyncSendsChangedAndDeletedRowsToTheServer()
        Put(False, 2531, 6252, 4)
        Put(False, 2531, 6253, 5)
        Try
            GoOffline("2531")
            ' The edit and the Sync click run together on the UI thread. The test changes one
            ' value to 9 and deletes the other row.
            Ui.Run(Sub()
                       Dim table = Dataset_AllDataValue.Tables("AllDataValue")
                       table.Rows.Find(New Object() {Fac, 2531, 31, 6252})("Value") = 9
                       table.Rows.Find(New Object() {Fac, 2531, 31, 6253}).Delete()
                       Main.cmdSync.PerformClick()
                   End Sub)
            ' Sync runs on BackgroundWorkerAll. The loop polls up to 100 times at 100 ms, about
            ' ten seconds, and then the server is read whether or not the worker has finished.
            For i = 1 To 100
                If Not Main.BackgroundWorkerAll.IsBusy Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal(9.0, CDbl(Value(False, 2531, 6252)))
            Assert.Null(Value(False, 2531, 6253))
        Finally
            Ui.Run(Sub() Main.WorkOnline.Checked = True)
        End Try
    End Sub

    <Fact>
    Public Sub UploadCopiesTheLocalDatafileToTheServer()
        ' The row exists only in the local catalog, so finding it on the server afterwards proves
        ' the upload.
        Put(True, 2531, 6252, 7)
        Click(Main.cmdUpload, "2531")
        Assert.Equal(7.0, CDbl(Value(False, 2531, 6252)))
        Assert.Contains("Data successfully uploaded to Central Server", Ui.Messages)
    End Sub

    <Fact>
    Public Sub UploadRefusesAPeriodTheFacilityHasLocked()
        ' Period 2431 lies outside the open 2025 quarters, so the server must still lack the row
        ' after the upload.
        Put(True, 2431, 6252, 7)
        Click(Main.cmdUpload, "2431")
        Assert.Null(Value(False, 2431, 6252))
        Assert.Contains(Ui.Messages, Function(m) m.Contains("is disabled for any editing/uploading"))
    End Sub

    <Fact>
    Public Sub DownloadCopiesServerDataToTheLocalDatafile()
        Put(False, 2532, 6252, 3)
        Click(Main.cmdDownload, "2532")
        Assert.Equal(3.0, CDbl(Value(True, 2532, 6252)))
    End Sub

    <Fact>
    Public Sub BulkDownloadReplacesTheChosenLocalData()
        Put(False, 2533, 6252, 2)
        ' The local-only row for indicator 6253 must disappear, which shows that bulk download
        ' replaces the selection rather than merging into it.
        Put(True, 2533, 6253, 1)
        Ui.Answer = Wizard({"2533"}, True)
        Ui.Run(Sub() Main.cmdDownload.PerformClick())
        Assert.Equal(2.0, CDbl(Value(True, 2533, 6252)))
        Assert.Null(Value(True, 2533, 6253))
    End Sub

    ' Bulk download while the central server cannot be reached: the local rows of the selection stay.
    <Fact>
    Public Sub BulkDownloadKeepsTheLocalDataWhenTheServerCannotBeReached()
        Put(True, 2533, 6253, 1)
        Dim keep = QuabeTec.ModConnection.Server
        Try
            ' The connection is pointed at an endpoint that cannot be reached, and the real server
            ' is restored in Finally so later logins still work.
            QuabeTec.ModConnection.Server = "127.0.0.1,1"
            Ui.Answer = Function(f)
                            Dim w = TryCast(f, frmImportExport)
                            If w Is Nothing Then Return False
                            ' A SqlException from the wizard is swallowed and the wizard is still
                            ' closed, so Ui.Run returns and the local row can be checked.
                            Try
                                Choose(w, {"2533"}, True)
                            Catch ex As SqlException
                            Finally
                                w.Close()
                            End Try
                            Return True
                        End Function
            Ui.Run(Sub() Main.cmdDownload.PerformClick())
        Finally
            QuabeTec.ModConnection.Server = keep
        End Try
        Assert.Equal(1.0, CDbl(Value(True, 2533, 6253)))
    End Sub

    <Fact>
    Public Sub SettingsEntryCopiesReferenceTablesAndUserToTheLocalDatafile()
        ' Deleting the local rows first means the assertions can pass only if the import writes
        ' them again.
        Exec(True, $"DELETE FROM tblFacilities WHERE URSID = {Fac}")
        Exec(True, "DELETE FROM tblUser WHERE UserName = 'admin'")
        Open(Main.cmdSettings, Main.ListView1, "ImportUserSettings")
        Assert.Equal("Offline Facility", Exec(True, $"SELECT Facility FROM tblFacilities WHERE URSID = {Fac}"))
        Assert.Equal("Administrator", Exec(True, "SELECT FullName FROM tblUser WHERE UserName = 'admin'"))
        Assert.Contains("User Settings successfully imported to the local datafile", Ui.Messages)
    End Sub

    ' A user other than admin: the local datafile is the SQL Express user instance's DataStore.mdf.
    Private Shared Function Mdf(sql As String) As Object
        ' This catalog is used for non-admin users, and Clean never touches it, so each test
        ' cleans it up itself.
        Using c As New SqlConnection("Data Source=.\SQLEXPRESS;AttachDbFilename=DataStore.mdf;Integrated Security=True;User Instance=True")
            c.Open()
            Return New SqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub LocalDbLoginAfterTheUserCopiedSettingsToTheLocalDatafile()
        SessionTests.MakeUser("j20local", "j20pass1", "Enabled", 1)
        Try
            SessionTests.LogInAs(Session.Server, "j20local", "j20pass1")
            Open(Main.cmdSettings, Main.ListView1, "ImportUserSettings")
            ' The "Local DB" login can succeed only if the settings import copied this user into
            ' the local datafile.
            SessionTests.LogInAs("Local DB", "j20local", "j20pass1")
            Assert.Equal("j20local", ModUser.CurrentUser.UserName)
            Assert.Equal("Local Database", ModAllPrograms.ConnectedTo)
        Finally
            SessionTests.LogInAsAdmin()
            SessionTests.DropUser("j20local")
            Mdf("DELETE FROM tblUser WHERE UserName = 'j20local'")
        End Try
    End Sub

    <Fact>
    Public Sub UserUploadsTheUserInstanceDatafileToTheServer()
        SessionTests.MakeUser("j20up", "j20pass1", "Enabled", 1)
        ' The row is written straight into the user-instance datafile before login, so the upload
        ' for this user has to read from that file.
        Mdf($"INSERT INTO AllDataValue (URSID, ReportPeriod, POS, IndicatorID, Value) VALUES ({Fac}, 2531, 31, 6252, 6)")
        Try
            SessionTests.LogInAs(Session.Server, "j20up", "j20pass1")
            Click(Main.cmdUpload, "2531")
            Assert.Equal(6.0, CDbl(Value(False, 2531, 6252)))
            Assert.Contains("Data successfully uploaded to Central Server", Ui.Messages)
        Finally
            SessionTests.LogInAsAdmin()
            SessionTests.DropUser("j20up")
            Mdf($"DELETE FROM AllDataValue WHERE URSID = {Fac}")
        End Try
    End Sub

    <Fact>
    Public Sub LabDatasetButtonsWriteAllDataValueXmlAndWorkbook()
        Put(False, 2534, 6252, 8)
        Try
            ' Both buttons are clicked in one UI run. The files are then read from the working
            ' directory and deleted in Finally, so a stale copy cannot satisfy a later run.
            Open(Main.cmdReports, Main.ListView4, "LAB")
            Ui.Run(Sub()
                       QuabeTec.My.MyProject.Forms.frmLab.Button3.PerformClick()
                       QuabeTec.My.MyProject.Forms.frmLab.Button2.PerformClick()
                   End Sub)
            Assert.Contains("<URSID>1911</URSID>", File.ReadAllText("AllDataValue.xml"))
            Dim sheet = New NPOI.XSSF.UserModel.XSSFWorkbook("xml2excel.xlsx").GetSheetAt(0)
            Assert.Contains("1911|2534|31|6252|8", Rows(sheet))
        Finally
            File.Delete("AllDataValue.xml")
            File.Delete("xml2excel.xlsx")
        End Try
    End Sub

    <Fact>
    Public Sub AggregateSumsThePeriodsIntoTheForms()
        Put(False, 2531, 6252, 4)
        Put(False, 2532, 6252, 6)
        ' Aggregate leaves the wizard open. The second run fills in its default instance and then
        ' reads the form's total.
        Ui.Run(Sub() Main.cmdAgreagate.PerformClick())
        Dim total As String = Nothing
        Ui.Run(Sub()
                   Dim w = QuabeTec.My.MyProject.Forms.frmImportExport
                   Choose(w, {"2531", "2532"})
                   w.Close()
                   total = QuabeTec.My.MyProject.Forms.frmCTC.LTF_34.Text
               End Sub)
        ' Indicator 6252 holds 4 in period 2531 and 6 in period 2532, so the aggregated field must
        ' show 4 + 6 = 10.
        Assert.Equal("10", total)
    End Sub

    <Fact>
    Public Sub CompletenessListsEachExpectedReportAndMarksTheMissingOne()
        Put(False, 2531, 6252, 4)
        Dim t0 = Now
        ' Only period 2531 has data, so the two rows for the facility must end in 1 for Jan-Mar
        ' and 0 for Apr-Jun.
        Click(Main.cmdCompleteness, "2531", "2532")
        Dim lines = Shown(t0)
        Assert.Equal(2, lines.Count)
        Assert.Contains(lines, Function(l) l.EndsWith("CTC quarterly|Jan-Mar 2025|1"))
        Assert.Contains(lines, Function(l) l.EndsWith("CTC quarterly|Apr-Jun 2025|0"))
    End Sub

    ' Completeness while the Aggregate wizard is still open: the wizard is closed and Completeness runs.
    <Fact>
    Public Sub CompletenessOpensWhileTheAggregateWizardIsOpen()
        Put(False, 2531, 6252, 4)
        ' The Aggregate wizard is left open on purpose, and the Completeness click's handler
        ' answers whichever wizard is shown next.
        Ui.Run(Sub() Main.cmdAgreagate.PerformClick())
        Dim t0 = Now
        Click(Main.cmdCompleteness, "2531")
        Assert.Contains(Shown(t0), Function(l) l.EndsWith("CTC quarterly|Jan-Mar 2025|1"))
    End Sub
End Class
