Imports System.Data.SqlClient
Imports QuabeTec

' Site tracking (ListView3): patient tracing, travel authorisations, trip reports and SMS, driven
' through the program's own forms against the SQL Server stand-in (and the stand-in modem).
Public Class FieldTests
    ''' <summary>
    ''' Patient used by the single-patient tracing test; its rows are deleted before and after it.
    ''' </summary>
    Private Const Patient As String = "02-01-0001-990001"

    ' Runs one statement against the SQL Server stand-in with @p0, @p1 ... and returns the first value.
    Friend Shared Function Sql(catalog As String, query As String, ParamArray values() As Object) As Object
        ' Each value becomes @p0, @p1 and so on, in order. ExecuteScalar returns the first column
        ' of the first row, or Nothing when there is none, and DELETE and INSERT go through here
        ' too, their result ignored.
        Using cn As New SqlConnection("Data Source=127.0.0.1,51922;Initial Catalog=" & catalog & ";User ID=t;Password=t;Encrypt=yes;TrustServerCertificate=true")
            cn.Open()
            Dim cmd As New SqlCommand(query, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Double-clicks the Site Track entry, as ParentForm's list view does.
    Private Shared Sub Open(key As String)
        Dim lv = CType(Session.Main, ParentForm).ListView3
        lv.SelectedItems.Clear()
        lv.Items(key).Selected = True
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
    End Sub

    Private Shared Sub Click(c As Control)
        ' Raises the protected OnClick through reflection, for controls such as a ListView that
        ' have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub Choose(cb As ComboBox, text As String)
        ' FindStringExact gives -1 for a missing text, which clears the selection rather than
        ' throwing.
        cb.SelectedIndex = cb.FindStringExact(text)
    End Sub

    ' Patient tracking for Facility Three (Region Two, District Two A) and a month of 2025.
    Private Shared Function OpenTracking(month As String) As frmTracking
        Open("Tracking")
        ' The form is read from My.Forms' default instance, so opening Tracking must show that
        ' same instance.
        Dim f = QuabeTec.My.MyProject.Forms.frmTracking
        Choose(f.ComboRegion, "Region Two")
        Choose(f.ComboDistrict, "District Two A")
        Choose(f.ComboFacility, "Facility Three")
        Choose(f.ComboYear, "2025")
        Choose(f.ComboQuater, month)
        Return f
    End Function

    <Fact>
    Public Sub TracingListsTheDefaulterAndSavesAndDeletesTheOutcome()
        Session.LogIn()
        ' Clears any rows an earlier run left, then adds one patient whose appointment of 10 March
        ' 2025 falls in the month tested, Mar.
        Sql("CTC2DataAnalysis", "DELETE FROM tblTracing WHERE PatientID = @p0", Patient)
        Sql("CTC2DataAnalysis", "DELETE FROM tblPatients WHERE PatientID = @p0", Patient)
        Sql("CTC2DataAnalysis", "DELETE FROM tblAppointments WHERE PatientID = @p0", Patient)
        Sql("CTC2DataAnalysis", "INSERT INTO tblPatients (FormNumber, PatientID, Sex, DateOfBirth) VALUES ('02010001', @p0, 'Female', '1990-05-01')", Patient)
        Sql("CTC2DataAnalysis", "INSERT INTO tblAppointments (FormNumber, PatientID, DateOfAppointment) VALUES ('02010001', @p0, '2025-03-10')", Patient)
        Try
            Ui.Run(Sub()
                       Dim f = OpenTracking("Mar")
                       ' The month's list must hold exactly this one patient.
                       Assert.Equal(1, f.ListView1.Items.Count)
                       f.ListView1.Items(0).Selected = True
                       ' Selecting the item and raising OnClick loads that patient into the form,
                       ' as PatientID then shows.
                       Click(f.ListView1)
                       Assert.Equal(Patient, f.PatientID.Text)
                       Ui.Messages.Clear()
                       CType(Session.Main, ParentForm).cmdSave.PerformClick()
                       ' A first save with neither a tracing date nor an outcome must be refused
                       ' with this message.
                       Assert.Contains("Fill in the date of tracing and the tracing outcome", Ui.Messages)
                       f.TracingDate.Checked = True
                       f.TracingDate.Value = #3/20/2025#
                       Choose(f.TracingOutcome, "Death")
                       Assert.True(f.CausesOfdeath.Enabled)
                       Choose(f.CausesOfdeath, "Non-natural causes")
                       CType(Session.Main, ParentForm).cmdSave.PerformClick()
                   End Sub)
            ' Outcome and cause are read back concatenated; the expected "3|Non-natural causes"
            ' means Death is stored as TracingOutcomeID 3. The row is looked up by report year
            ' 2025 and month Mar.
            Assert.Equal("3|Non-natural causes", Sql("CTC2DataAnalysis", "SELECT CONCAT(TracingOutcomeID, '|', CauseOfDeath) FROM tblTracing WHERE PatientID = @p0 AND ReportYear = '2025' AND ReportMonth = 'Mar'", Patient))
            Ui.Run(Sub() CType(Session.Main, ParentForm).cmdDelete.PerformClick())
            ' COUNT(*) is converted with CLng to compare with 0L.
            Assert.Equal(0L, CLng(Sql("CTC2DataAnalysis", "SELECT COUNT(*) FROM tblTracing WHERE PatientID = @p0", Patient)))
        Finally
            Sql("CTC2DataAnalysis", "DELETE FROM tblPatients WHERE PatientID = @p0", Patient)
            Sql("CTC2DataAnalysis", "DELETE FROM tblAppointments WHERE PatientID = @p0", Patient)
        End Try
    End Sub

    ' Two defaulters of Apr 2025: the first traced (Death), the second not; each shows only its own record.
    <Fact>
    Public Sub TracingShowsEachPatientsOwnOutcome()
        Session.LogIn()
        Dim traced = "02-01-0001-990011", other = "02-01-0001-990012"
        For Each p In {traced, other}
            Sql("CTC2DataAnalysis", "INSERT INTO tblPatients (FormNumber, PatientID, Sex) VALUES ('02010001', @p0, 'Male')", p)
            Sql("CTC2DataAnalysis", "INSERT INTO tblAppointments (FormNumber, PatientID, DateOfAppointment) VALUES ('02010001', @p0, @p1)", p, If(p = traced, #4/7/2025#, #4/15/2025#))
        Next
        ' Only traced gets a tracing row, with outcome 3, cause 'Unknown Cause' and reason 2,
        ' which the form shows as Felt better.
        Sql("CTC2DataAnalysis", "INSERT INTO tblTracing (FacilityID, ReportYear, ReportMonth, PatientID, TracingDate, TracingOutcomeID, CauseOfDeath, ReasonDefaultingID) VALUES ('02010001', '2025', 'Apr', @p0, '2025-04-20', 3, 'Unknown Cause', 2)", traced)
        Try
            Ui.Run(Sub()
                       Dim f = OpenTracking("Apr")
                       ' Selects item i, raises OnClick and joins the outcome, cause and reason
                       ' texts with |; a patient with no tracing row gives "||". Item 0 is
                       ' expected to be the traced patient.
                       Dim shown = Function(i As Integer)
                                       f.ListView1.Items(i).Selected = True
                                       Click(f.ListView1)
                                       Return f.TracingOutcome.Text & "|" & f.CausesOfdeath.Text & "|" & f.ReasonDefault.Text
                                   End Function
                       Assert.Equal("Death|Unknown Cause|Felt better", shown(0))
                       Assert.Equal("||", shown(1))
                       ' Showing item 0 again after item 1 proves switching back reloads its own
                       ' record instead of keeping what was shown last.
                       Assert.Equal("Death|Unknown Cause|Felt better", shown(0))
                       CType(Session.Main, ParentForm).cmdDelete.PerformClick()
                       ' Delete acts while item 0 is shown, and all three boxes must be empty
                       ' afterwards.
                       Assert.Equal("||", f.TracingOutcome.Text & "|" & f.CausesOfdeath.Text & "|" & f.ReasonDefault.Text)
                   End Sub)
        Finally
            For Each t In {"tblTracing", "tblPatients", "tblAppointments"}
                ' Deletes both patients' rows from all three tables, whatever the test left
                ' behind.
                Sql("CTC2DataAnalysis", "DELETE FROM " & t & " WHERE PatientID IN (@p0, @p1)", traced, other)
            Next
        End Try
    End Sub

    Private Const Purpose As String = "Field test trip"
    Private Const Director As String = "Field Test Director"

    ' Fills a new TAF for the logged-in traveller (sites picked in frmSelect) and saves it; returns its TAFID.
    Private Shared Function NewTaf(Optional supervisor As String = "Administrator", Optional programmes As String = Director) As String
        Dim id As String = Nothing
        Ui.Run(Sub()
                   Open("TAF")
                   ' Adds staff 9102, Field Test Director, to the in-memory tblUserSupervisor
                   ' before the combos are chosen; the saved DPName is later expected to be 9102,
                   ' and RemoveTaf removes the row.
                   Dataset_Facilities.Tables("tblUserSupervisor").Rows.Add(9102, Director, "Central")
                   Dim f = QuabeTec.My.MyProject.Forms.frmTAF
                   f.TabControl1.SelectedTab = f.TabControl1.TabPages("TAF")
                   Choose(f.NameofTraveller, "Administrator")
                   Choose(f.TAFID, "New-TAF")
                   f.TravellPurpose.Text = Purpose
                   f.DepatureCity.Text = "Dar es Salaam"
                   f.DestinationCity.Text = "Dodoma"
                   f.DepatureDate.Checked = True
                   f.DepatureDate.Value = #3/10/2025#
                   f.ReturnDate.Checked = True
                   f.ReturnDate.Value = #3/14/2025#
                   f.PerDiemAmount.Text = "120000"
                   Choose(f.ISName, supervisor)
                   Choose(f.DPName, programmes)
                   Choose(f.EDName, "Administrator")
                   ' Answers the dialog that the double-click on SitesToVisit opens. Any form
                   ' other than frmSelect is declined with False; on frmSelect it checks region
                   ' 02, district 0201 and facility 2001, one page at a time.
                   Ui.Answer = Function(d)
                                   Dim s = TryCast(d, frmSelect)
                                   If s Is Nothing Then Return False
                                   s.ListRegion.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "02").Checked = True
                                   s.cmdNext.PerformClick()
                                   s.ListDistricts.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "0201").Checked = True
                                   s.cmdNext.PerformClick()
                                   s.ListFacilities.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "2001").Checked = True
                                   s.cmdOk.PerformClick()
                                   Return True
                               End Function
                   ' Raises the protected OnDoubleClick through reflection, since the control has
                   ' no public way to fire it.
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.SitesToVisit, {EventArgs.Empty})
                   Ui.Answer = Nothing
                   Ui.Messages.Clear()
                   CType(Session.Main, ParentForm).cmdSave.PerformClick()
                   Assert.Contains("TAF record added successfully", Ui.Messages)
                   ' The TAFID combo is expected to hold the saved ID in place of New-TAF once
                   ' Save has run.
                   id = f.TAFID.Text
               End Sub)
        Return id
    End Function

    Private Shared Sub RemoveTaf(id As String)
        ' Deletes the trip reports before the TAF itself, then drops the TAF's tblTAFID row and
        ' staff 9102 from the in-memory tables.
        Sql("DatastoreV1", "DELETE FROM tblTAFReport WHERE TAFID = @p0", id)
        Sql("DatastoreV1", "DELETE FROM tblTAF WHERE TAFID = @p0", id)
        Ui.Run(Sub()
                   ' DataTable.Select returns arrays, so their rows can be removed while looping.
                   For Each r In Dataset_Facilities.Tables("tblTAFID").Select("TAFID = '" & id & "'").Concat(Dataset_Facilities.Tables("tblUserSupervisor").Select("StaffID = 9102"))
                       r.Table.Rows.Remove(r)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TafIsSavedWithTravellerAmountsAndSites()
        Session.LogIn()
        Dim id = NewTaf()
        Try
            Assert.StartsWith("TAF-", id)
            ' Expected: traveller StaffID 1 (Administrator), destination, per diem, the one site
            ' chosen (2001) and the director's StaffID 9102 in DPName.
            Assert.Equal("1|Dodoma|120000|2001|9102", Sql("DatastoreV1", "SELECT CONCAT(StaffID, '|', DestinationCity, '|', PerDiemAmount, '|', SitesToVisit, '|', DPName) FROM tblTAF WHERE TAFID = @p0 AND TravellPurpose = @p1", id, Purpose))
            ' not approved yet: no IS, DP or ED date
            Assert.Equal(0L, CLng(Sql("DatastoreV1", "SELECT COUNT(*) FROM tblTAF WHERE TAFID = @p0 AND (ISDate IS NOT NULL OR DPDate IS NOT NULL OR EDDate IS NOT NULL)", id)))
        Finally
            RemoveTaf(id)
        End Try
    End Sub

    <Fact>
    Public Sub OnlyTheNamedApproverCanApproveTheTaf()
        Session.LogIn()
        Dim id = NewTaf()
        Try
            ' As in Approve, a pause lets frmTAF's timer set which approve buttons are enabled
            ' before they are read.
            Threading.Thread.Sleep(500)
            Ui.Run(Sub()
                       Dim f = QuabeTec.My.MyProject.Forms.frmTAF
                       Assert.True(f.ISApprove.Enabled)
                       ' By default the administrator is the named supervisor but not the
                       ' director, so only ISApprove is enabled. PerformClick on a disabled button
                       ' does nothing, so no message may appear.
                       Assert.False(f.DPApprove.Enabled)
                       Ui.Messages.Clear()
                       f.DPApprove.PerformClick()
                       Assert.Empty(Ui.Messages)
                       f.ISDate.Checked = True
                       f.ISDate.Value = #3/5/2025#
                       f.ISApprove.PerformClick()
                       Assert.Contains("TAF successfully approved", Ui.Messages)
                   End Sub)
            ' The stored ISDate must be the date set on the picker.
            Assert.Equal(#3/5/2025#, CDate(Sql("DatastoreV1", "SELECT ISDate FROM tblTAF WHERE TAFID = @p0", id)))
        Finally
            RemoveTaf(id)
        End Try
    End Sub

    ' A TAF saved by the administrator, approved by its supervisor and then by its director (users of
    ' their own, each opening the form afresh), keeps its travel dates and both approval dates.
    <Fact>
    Public Sub TafKeepsTheSupervisorsDateAfterTheDirectorsApproval()
        Session.LogIn()
        For Each u In {"i24sup|9241|Field Test Supervisor", "i24dir|9242|Field Test Programmes"}
            ' Each entry is "user|StaffID|full name". Any user of that name is dropped first, then
            ' an enabled user is inserted with the encoded shared password.
            Dim p = u.Split("|"c)
            SessionTests.DropUser(p(0))
            Sql("DatastoreV1", "INSERT INTO tblUser (UserName, [Password], Status, StaffID, FullName, UserType, RegName) VALUES (@p0, @p1, 'Enabled', @p2, @p3, 'User', 'Central')", p(0), frmChangePassword.EncodePassword(p(0), "tafpass1"), CInt(p(1)), p(2))
        Next
        Dim id As String = Nothing
        Try
            SessionTests.LogInAsAdmin() ' reads the approvers into the staff lists
            ' Closes any TAF form left open before NewTaf builds a new one.
            CloseTaf()
            id = NewTaf("Field Test Supervisor", "Field Test Programmes")
            CloseTaf()
            ' The supervisor approves first, then the director, each logged in as a separate user.
            Approve("i24sup", id, "IS", #3/5/2025#)
            Approve("i24dir", id, "DP", #3/6/2025#)
            ' DATE() strips the times and CONCAT_WS joins all four dates with |, so the
            ' supervisor's date must survive the director's approval.
            Assert.Equal("2025-03-10|2025-03-14|2025-03-05|2025-03-06", Sql("DatastoreV1", "SELECT CONCAT_WS('|', DATE(DepatureDate), DATE(ReturnDate), DATE(ISDate), DATE(DPDate)) FROM tblTAF WHERE TAFID = @p0", id))
        Finally
            ' id stays Nothing if NewTaf failed, and RemoveTaf is then skipped; the administrator
            ' is logged back in for the tests that follow.
            If id IsNot Nothing Then RemoveTaf(id)
            SessionTests.DropUser("i24sup")
            SessionTests.DropUser("i24dir")
            SessionTests.LogInAsAdmin()
            CloseTaf()
        End Try
    End Sub

    ' Logs in as the approver, opens the administrator's TAF, approves it at its level (IS, DP) on that day and closes it.
    Private Shared Sub Approve(user As String, id As String, level As String, day As Date)
        ' Logs in on the current Session.Server with the password given to both approvers when
        ' they were created.
        SessionTests.LogInAs(Session.Server, user, "tafpass1")
        Ui.Run(Sub()
                   Open("TAF")
                   Dim f = QuabeTec.My.MyProject.Forms.frmTAF
                   Choose(f.NameofTraveller, "Administrator")
                   Choose(f.TAFID, id)
               End Sub)
        Threading.Thread.Sleep(500) ' frmTAF's timer enables the approver's row
        Ui.Run(Sub()
                   Dim f = QuabeTec.My.MyProject.Forms.frmTAF
                   ' The picker and button are found by level name: IS gives ISDate and ISApprove.
                   Dim picker = CType(f.Controls.Find(level & "Date", True)(0), DateTimePicker)
                   picker.Checked = True
                   picker.Value = day
                   Ui.Messages.Clear()
                   CType(f.Controls.Find(level & "Approve", True)(0), Button).PerformClick()
                   Assert.Contains("TAF successfully approved", Ui.Messages)
               End Sub)
        CloseTaf()
    End Sub

    ' Closes the TAF tab and drops the form, so the next user opens it afresh as on another computer.
    Private Shared Sub CloseTaf()
        Ui.Run(Sub()
                   Click(CType(Session.Main, ParentForm).cmdClose)
                   ' Disposing the default instance makes My.Forms build a new frmTAF the next
                   ' time it is read.
                   QuabeTec.My.MyProject.Forms.frmTAF.Dispose()
               End Sub)
    End Sub

    ' The rows the Crystal viewer shows (its stand-in puts the report's table in a grid).
    Private Shared Function Printed() As DataTable
        Dim viewer = QuabeTec.My.MyProject.Forms.frmReportViewer
        ' The viewer's first control is a TabControl whose first page holds a DataGridView bound
        ' to a DataTable; the table is taken before the viewer closes.
        Dim t = CType(CType(CType(viewer.CrystalReportViewer1.Controls(0), TabControl).TabPages(0).Controls(0), DataGridView).DataSource, DataTable)
        viewer.Close()
        Return t
    End Function

    <Fact>
    Public Sub TafIsPrintedAloneAndByStaffAndDates()
        Session.LogIn()
        Dim id = NewTaf()
        Try
            Ui.Run(Sub()
                       Dim f = QuabeTec.My.MyProject.Forms.frmTAF
                       f.cmdPrint.PerformClick()
                       ' cmdPrint prints the current TAF alone: one row, traveller Administrator.
                       Dim one = Printed()
                       Assert.Equal(1, one.Rows.Count)
                       Assert.Equal("Administrator", one.Rows(0)("TravellerName"))
                       ' cmdPrintC opens the criteria form. The dates cover March 2025 and
                       ' PickStaff answers the staff dialog with the administrator, so the new TAF
                       ' must be among the printed TAFIDs.
                       f.cmdPrintC.PerformClick()
                       Dim c = QuabeTec.My.MyProject.Forms.frmTAFcriteria
                       c.Date1.Value = #3/1/2025#
                       c.Date2.Value = #3/31/2025#
                       Ui.Answer = AddressOf PickStaff
                       c.cmdStaff.PerformClick()
                       Ui.Answer = Nothing
                       c.cmdPrint.PerformClick()
                       Assert.Contains(id, Printed().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("TAFID"))))
                   End Sub)
        Finally
            RemoveTaf(id)
        End Try
    End Sub

    ' frmViewStaff: all staff listed, the administrator (StaffID 1) checked.
    Private Shared Function PickStaff(d As Form) As Boolean
        Dim v = TryCast(d, frmViewStaff)
        If v Is Nothing Then Return False
        v.CheckAllStaff.Checked = True
        v.ListStaff.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "1").Checked = True
        v.cmdOk.PerformClick()
        Return True
    End Function

    <Fact>
    Public Sub TripReportIsSavedWithActivitiesAndCompanions()
        Session.LogIn()
        Dim id = NewTaf()
        Try
            Ui.Run(Sub()
                       Dim f = QuabeTec.My.MyProject.Forms.frmTAF
                       ' The trip report choices are made in the order a user picks them, and the
                       ' TAF combo must already offer the new id.
                       f.TabControl1.SelectedTab = f.TabControl1.TabPages("TripReport")
                       Choose(f.ComboRegion, "Region Two")
                       Choose(f.ComboDistrict, "District Two A")
                       Choose(f.ComboFacility, "Facility Three")
                       Choose(f.ComboStaffName, "Administrator")
                       Choose(f.ComboTAFID, id)
                       Choose(f.ComboProgram, "CTC")
                       f.StartDate.Checked = True
                       f.StartDate.Value = #3/11/2025#
                       f.OtherExplainn.Text = "Mentored two nurses"
                       ' One handler serves both dialogs. frmActivity gets every activity ticked
                       ' except the one with text 2; any other form goes to PickStaff, which
                       ' declines all but frmViewStaff.
                       Ui.Answer = Function(d)
                                       Dim a = TryCast(d, frmActivity)
                                       If a Is Nothing Then Return PickStaff(d)
                                       For Each i As ListViewItem In a.ListActivities.Items
                                           i.Checked = i.Text <> "2"
                                       Next
                                       a.cmdOk.PerformClick()
                                       Return True
                                   End Function
                       f.cmdActivity.PerformClick()
                       f.cmdStaff.PerformClick()
                       Ui.Answer = Nothing
                       Ui.Messages.Clear()
                       CType(Session.Main, ParentForm).cmdSave.PerformClick()
                       Assert.Contains("Trip report added successfully", Ui.Messages)
                   End Sub)
            ' With activity 2 left unticked, Activity is stored as "1,3"; AccompaniedBy holds the
            ' administrator's StaffID quoted.
            Assert.Equal("CTC|1,3|'1'|Mentored two nurses", Sql("DatastoreV1", "SELECT CONCAT(Program, '|', Activity, '|', AccompaniedBy, '|', OtherExplain) FROM tblTAFReport WHERE URSID = 2001 AND TAFID = @p0", id))
        Finally
            RemoveTaf(id)
        End Try
    End Sub

    ' Sends one SMS and one to the staff group through frmSendSMS over the stand-in modem
    ' (stubs/Modem/start.sh; the runner needs MONO_CONFIG=/tmp/quabetec-modem/mono.config), then reads the modem's messages.
    <Fact>
    Public Sub SmsReachesTheNumberAndEveryStaffAndIsListedBack()
        Session.LogIn()
        Dim dir = "/tmp/quabetec-modem"
        ' Runs the modem stub's start script and waits for it to end, then deletes the old
        ' messages file so only this test's messages are read back; File.Delete does nothing if
        ' the file is absent.
        Process.Start("bash", IO.Path.GetFullPath(IO.Path.GetDirectoryName(GetType(FieldTests).Assembly.Location) & "/../../../../stubs/Modem/start.sh")).WaitForExit()
        IO.File.Delete(dir & "/messages.txt")
        Dim status As New List(Of String), listed As New List(Of String)
        ' All the work happens inside the dialog handler, collecting the status text after
        ' connecting, after the single send and after the group send.
        Ui.Answer = Function(d)
                        Dim f = TryCast(d, frmSendSMS)
                        If f Is Nothing Then Return False
                        f.cmbport.Text = dir & "/ttyGSM0"
                        f.cmdConnect.PerformClick()
                        status.Add(f.LabelStatus.Text)
                        f.txtMobNo.Text = "+255700000009"
                        f.txtMessagebody.Text = "Field test single"
                        f.cmdSendSMS.PerformClick()
                        status.Add(f.LabelStatus.Text)
                        f.txtBody2.Text = "Field test group"
                        f.Button1.PerformClick()
                        status.Add(f.Label6.Text)
                        ' The program reads the modem's yy/MM/dd stamps as day-first dates (its users' culture).
                        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                        f.cmdLoad.PerformClick()
                        Threading.Thread.CurrentThread.CurrentCulture = culture
                        ' Each listed entry joins sub-item 3 and sub-item 4: the number and the
                        ' message text.
                        listed.AddRange(f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text & " " & i.SubItems(4).Text))
                        f.cmdDisconnect.PerformClick()
                        f.Close()
                        Return True
                    End Function
        Ui.Run(Sub() Open("frmSendSMS"))
        Ui.Answer = Nothing
        Assert.Equal({"Modem is connected at PORT " & dir & "/ttyGSM0.", "Message Sent", "Total send =  2"}, status)
        ' The group message is expected once for each of the two staff numbers, after the single
        ' message, matching the "Total send =  2" status with its double space.
        Assert.Equal({"+255700000009 Field test single", "+255700000001 Field test group", "+255700000002 Field test group"}, listed)
    End Sub
End Class
