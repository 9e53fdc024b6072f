Imports QuabeTec
Imports MySql.Data.MySqlClient

' Jobs that read CTC2 databases (SQLite files standing in for the Jet files) and the TAS views.
' Facility 1401 (CTCcode 02011401) is seeded for these tests; period Jan-Mar 2025 (ReportPeriod 2531).
Public Class Ctc2Tests
    Const Hfr = "02011401", Facility = 1401
    Shared ReadOnly Db As String = "Data Source=" & Session.Server & ";Initial Catalog=DatastoreV1;User ID=sa;Password=x;Encrypt=yes;TrustServerCertificate=true"

    ' A CTC2 file with the tables and columns the program's queries read. Patients (first visit = ART start):
    ' P1 Male 1990-06-01, enrolled 2024-05-10, visit 2025-02-10 on ART, CTX
    ' P2 Female 2016-05-01, enrolled 2025-01-20 on ART, TB screened
    ' P3 Female 1995-01-01, enrolled 2025-02-01 pregnant, not on ART (ARVStatusCode 1)
    ' P4 Male 1980-01-01, enrolled 2023-01-05 on ART, died 2024-12-01
    ' HTS tests (tblCT): H1 Male 22 positive, H2 Female 27, H5 Male 3 positive and H6 Female 55 positive at POS 20 in Jan 2025,
    ' H3 in Feb, H4 at POS 175; self-tests at POS 222 (HTS_SELF) in Jan: S1 Male 21, S2 Female 17 positive, S3 Male 55.
    Shared Function MakeCtc2(hfr As String) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "ctc2_" & Guid.NewGuid().ToString("N") & ".mdb")
        IO.File.WriteAllBytes(path, {})
        Dim cn As New ADODB.Connection
        cn.Open("Data Source=" & path)
        For Each s In {
            "CREATE TABLE tblconfig (HFRCode TEXT, HFRFacilityCode TEXT, RegionCode INT, DistrictCode INT, FacilityCode INT, HealthCentreCode INT)",
            "CREATE TABLE tblPatients (PatientID TEXT PRIMARY KEY, DateOfBirth DATETIME, Sex TEXT, DateOfDeath DATETIME, TransferInID TEXT, MaritalStatus TEXT, ReferredFromID TEXT)",
            "CREATE TABLE tblVisits (PatientID TEXT, VisitDate DATETIME, ARVStatusCode INT, ARVCode TEXT, NumDaysDispensed INT, NowPregnant TEXT, TBScreeningID TEXT, TBScreeningIDSameDayScreening TEXT, TBRXIPTID TEXT, TBRXID TEXT, WhoStage INT, FunctionalStatusCode TEXT, ARVAdherenceCode TEXT, NutritionalStatusID TEXT, NutritionalSupplementID TEXT)",
            "CREATE TABLE tblStatus (PatientID TEXT, StatusDate DATETIME, Status TEXT)",
            "CREATE TABLE tblTests (PatientID TEXT, TestTypeID TEXT, TestDate DATETIME, ResultDate DATETIME, ResultNumeric REAL)",
            "CREATE TABLE tblStartARTanotherClinic (PatientID TEXT, DateStartARTAtAnotherClinic DATETIME, CD4 REAL)",
            "CREATE TABLE tblAppointments (PatientID TEXT, DateOfAppointment DATETIME, DateAppointmentGiven DATETIME, Cancelled INT)",
            "CREATE TABLE tblARVReasons (PatientID TEXT, VisitDate DATETIME, ARVReasonCode INT)",
            "CREATE TABLE tblOtherMedication (PatientID TEXT, VisitDate DATETIME, Medication TEXT)",
            "CREATE TABLE tblSetupARVFixedDoseCombinations (ARVcode TEXT, RegimenType TEXT)",
            "CREATE TABLE tblCT (PatientID TEXT, TestDate DATETIME, Sex TEXT, Age INT, POS TEXT, Result TEXT)",
            "INSERT INTO tblconfig VALUES ('" & hfr & "', '" & hfr & "', 2, 1, 14, 1)",
            "INSERT INTO tblSetupARVFixedDoseCombinations VALUES ('TDF3TC-DTG', 'First line')",
            "INSERT INTO tblPatients (PatientID, DateOfBirth, Sex) VALUES ('P1', '1990-06-01 00:00:00', 'Male'), ('P2', '2016-05-01 00:00:00', 'Female'), ('P3', '1995-01-01 00:00:00', 'Female'), ('P4', '1980-01-01 00:00:00', 'Male')",
            "INSERT INTO tblVisits (PatientID, VisitDate, ARVStatusCode, ARVCode, NowPregnant, TBScreeningID) VALUES " &
                "('P1', '2024-05-10 00:00:00', 2, 'TDF3TC-DTG', 'No', NULL), ('P1', '2025-02-10 00:00:00', 2, 'TDF3TC-DTG', 'No', NULL), " &
                "('P2', '2025-01-20 00:00:00', 2, 'TDF3TC-DTG', 'No', 'NS'), ('P3', '2025-02-01 00:00:00', 1, NULL, 'Yes', NULL), " &
                "('P4', '2023-01-05 00:00:00', 2, 'TDF3TC-DTG', 'No', NULL)",
            "INSERT INTO tblStatus VALUES ('P4', '2024-12-01 00:00:00', 'Died')",
            "INSERT INTO tblOtherMedication VALUES ('P1', '2025-02-10 00:00:00', 'Cotrimoxazole')",
            "INSERT INTO tblCT VALUES ('H1', '2025-01-10 00:00:00', 'Male', 22, '20', 'Positive'), ('H2', '2025-01-15 00:00:00', 'Female', 27, '20', 'Negative'), " &
                "('H3', '2025-02-03 00:00:00', 'Female', 26, '20', 'Negative'), ('H4', '2025-01-12 00:00:00', 'Male', 23, '175', 'Negative'), " &
                "('H5', '2025-01-20 00:00:00', 'Male', 3, '20', 'Positive'), ('H6', '2025-01-21 00:00:00', 'Female', 55, '20', 'Positive'), " &
                "('S1', '2025-01-11 00:00:00', 'Male', 21, '222', 'Negative'), ('S2', '2025-01-12 00:00:00', 'Female', 17, '222', 'Positive'), " &
                "('S3', '2025-01-13 00:00:00', 'Male', 55, '222', 'Negative')"}
            cn.Execute(s)
        Next
        cn.Close()
        Return path
    End Function

    ' Answers Mono's open-file dialog with path (typed into its file name box, then Open).
    Shared Function PickFile(path As String) As Func(Of Form, Boolean)
        Return Function(f)
                   Dim all = AllControls(f)
                   Dim box = all.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   Dim open = all.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open")
                   If box Is Nothing OrElse open Is Nothing Then Return False
                   box.Text = path
                   open.PerformClick()
                   Return True
               End Function
    End Function

    Shared Function AllControls(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            l.AddRange(AllControls(x))
        Next
        Return l
    End Function

    ' Opens a report form from ParentForm's list, as a double-click does.
    Shared Sub OpenItem(key As String)
        Dim main = CType(Session.Main, ParentForm)
        For Each lv In {main.ListView1, main.ListView2, main.ListView3, main.ListView4}
            If Not lv.Items.ContainsKey(key) Then Continue For
            lv.SelectedItems.Clear()
            lv.Items(key).Selected = True
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
            Return
        Next
    End Sub

    ' Region 02, District 0201, the test facility, 2025 and the given period.
    Shared Sub ChooseFacility(f As Control, period As Integer)
        CType(f.Controls.Find("ComboRegion", True)(0), ComboBox).SelectedValue = "02"
        CType(f.Controls.Find("ComboDistrict", True)(0), ComboBox).SelectedValue = "0201"
        CType(f.Controls.Find("ComboFacility", True)(0), ComboBox).SelectedValue = Facility
        CType(f.Controls.Find("ComboYear", True)(0), ComboBox).SelectedValue = 25
        CType(f.Controls.Find("ComboQuater", True)(0), ComboBox).SelectedValue = period
    End Sub

    ' The values saved for the test facility in 2025 Jan-Mar (ReportPeriod 2531) at pos, by IndicatorID.
    Shared Function Saved(pos As Integer, Optional period As Integer = 2531) As Dictionary(Of Integer, Double)
        Dim d As New Dictionary(Of Integer, Double)
        Using cn As New SqlClient.SqlConnection(Db), cmd As New SqlClient.SqlCommand("SELECT IndicatorID, Value FROM AllDataValue WHERE URSID = @u AND ReportPeriod = @r AND POS = @p", cn)
            cmd.Parameters.AddWithValue("@u", Facility)
            cmd.Parameters.AddWithValue("@r", period)
            cmd.Parameters.AddWithValue("@p", pos)
            cn.Open()
            Using r = cmd.ExecuteReader()
                While r.Read()
                    d(CInt(r(0))) = CDbl(r(1))
                End While
            End Using
        End Using
        Return d
    End Function

    Shared Function TabIds(f As Control, ParamArray names() As String) As Integer()
        Return names.Select(Function(n) f.Controls.Find(n, True)(0).TabIndex).ToArray()
    End Function

    Shared Sub Wipe()
        Exec("DELETE FROM AllDataValue WHERE URSID = @u", Facility)
    End Sub

    Shared Sub Exec(sql As String, ParamArray values() As Object)
        Using cn As New SqlClient.SqlConnection(Db), cmd As New SqlClient.SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue(If(i = 0, "@u", "@p" & i), values(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' The CTC report on MakeCtc2's file plus patients on ART, 50 and over: P5, P6, P7 and P8 since March 2024, who in
    ' Jan-Mar 2025 stop ART, are transferred out, die, or are not seen; P9 and P10 since 2016, not seen at the
    ' end of 2017, back in care in Feb 2025. Section 3 at 31/Mar/2025: stopped P5, transferred P6, died P4 and
    ' P7, lost P8.
    <Fact>
    Public Sub CtcReportFromCtc2Database()
        Session.LogIn()
        Dim path = MakeCtc2(Hfr)
        Dim cn As New ADODB.Connection
        cn.Open("Data Source=" & path)
        For Each s In {
            "INSERT INTO tblPatients (PatientID, DateOfBirth, Sex) VALUES ('P5', '1950-03-01 00:00:00', 'Male'), ('P6', '1960-04-01 00:00:00', 'Female'), " &
                "('P7', '1955-05-01 00:00:00', 'Male'), ('P8', '1958-06-01 00:00:00', 'Female'), ('P9', '1948-01-01 00:00:00', 'Male'), ('P10', '1949-01-01 00:00:00', 'Female')",
            "INSERT INTO tblVisits (PatientID, VisitDate, ARVStatusCode, ARVCode) VALUES ('P5', '2024-03-01 00:00:00', 2, 'TDF3TC-DTG'), ('P5', '2025-01-15 00:00:00', 5, NULL), " &
                "('P6', '2024-03-05 00:00:00', 2, 'TDF3TC-DTG'), ('P7', '2024-03-10 00:00:00', 2, 'TDF3TC-DTG'), ('P8', '2024-03-12 00:00:00', 2, 'TDF3TC-DTG'), " &
                "('P9', '2016-05-01 00:00:00', 2, 'TDF3TC-DTG'), ('P9', '2025-02-05 00:00:00', 2, 'TDF3TC-DTG'), ('P10', '2016-06-01 00:00:00', 2, 'TDF3TC-DTG'), ('P10', '2025-02-06 00:00:00', 2, 'TDF3TC-DTG')",
            "INSERT INTO tblStatus VALUES ('P5', '2024-03-01 00:00:00', 'Attending this clinic'), ('P6', '2025-02-20 00:00:00', 'Transferred to another clinic'), ('P7', '2025-03-01 00:00:00', 'Died')"}
            cn.Execute(s)
        Next
        cn.Close()
        Dim f As frmCTC = Nothing
        Ui.Messages.Clear()
        Ui.Run(Sub()
                   OpenItem("CTC")
                   f = QuabeTec.My.MyProject.Forms.frmCTC
                   ChooseFacility(f, 31)
               End Sub)
        Ui.Answer = PickFile(path)
        Ui.Run(Sub() f.cmdCTC2.PerformClick())
        Ui.Answer = Nothing
        ' the form's timer adds up the rows
        Threading.Thread.Sleep(600)
        Dim vals As New Dictionary(Of String, String)
        Ui.Run(Sub()
                   For Each c In {"M25to49N_11", "F5to9N_12", "F25to49N_12", "PregN_12", "M25to49N_14", "F5to9N_14", "F25to49N_14", "PregN_14", "M25to49N_15", "StopN_31", "TON_32", "DeathN_33", "LTFN_34", "TotalN_24", "TotalN_28"}
                       vals(c) = f.Controls.Find(c, True)(0).Text
                   Next
               End Sub)
        Assert.Equal("", String.Join("|", Ui.Messages))
        ' Row 2.8 (on ART at the end of the quarter) is the form's sum of 2.4 and 2.5.
        Assert.Equal("2|1|1|1|1|1|1|1|1|1|1|2|1|4|4", String.Join("|", vals.Values))
        ' Saved: the cross-section (POS 31) and P4 in the 24-month cohort of those aged 15+ (POS 34), base and died.
        Dim ids As Integer() = Nothing
        Ui.Run(Sub() ids = TabIds(f, "M25to49N_11", "OriginCohortBase", "DiedFollowup"))
        Dim cross = Saved(31), cohort = Saved(34)
        Assert.Equal(2, cross(ids(0)))
        Assert.Equal(1, cohort(ids(1)))
        Assert.Equal(1, cohort(ids(2)))
        Wipe()
    End Sub

    ' The CTC report again on a file without P4: the 24-month cohort of those aged 15+ (POS 34) has no patients, so its
    ' boxes are saved empty, not with the base and died counts of the earlier import.
    <Fact>
    Public Sub CtcCohortWithoutPatientsOnReimport()
        Session.LogIn()
        Dim first = MakeCtc2(Hfr), second = MakeCtc2(Hfr)
        Dim cn As New ADODB.Connection
        cn.Open("Data Source=" & second)
        cn.Execute("DELETE FROM tblVisits WHERE PatientID = 'P4'")
        cn.Close()
        Dim f As frmCTC = Nothing
        Ui.Run(Sub()
                   OpenItem("CTC")
                   f = QuabeTec.My.MyProject.Forms.frmCTC
                   ChooseFacility(f, 31)
               End Sub)
        Dim ids As Integer() = Nothing
        Ui.Run(Sub() ids = TabIds(f, "OriginCohortBase", "DiedFollowup"))
        Ui.Answer = PickFile(first)
        Ui.Run(Sub() f.cmdCTC2.PerformClick())
        Assert.Equal(1, Saved(34)(ids(0)))
        Ui.Answer = PickFile(second)
        Ui.Run(Sub() f.cmdCTC2.PerformClick())
        Ui.Answer = Nothing
        Assert.Equal(0, Saved(34)(ids(0)))
        Assert.Equal(0, Saved(34)(ids(1)))
        Wipe()
    End Sub

    <Fact>
    Public Sub HtsReportFromCtc2Database()
        Session.LogIn()
        Dim path = MakeCtc2(Hfr)
        Dim f As frmHTC = Nothing
        Ui.Messages.Clear()
        Ui.Run(Sub()
                   OpenItem("HTC")
                   f = QuabeTec.My.MyProject.Forms.frmHTC
                   ChooseFacility(f, 11)
               End Sub)
        Ui.Answer = PickFile(path)
        Ui.Run(Sub() f.CTC2DB.PerformClick())
        Ui.Answer = Nothing
        ' H1, H2, H5 and H6 at POS 20 in Jan, each tested (TST2_) and the positives also in POS2_; H3 (Feb) and H4 (POS 175)
        ' left out. The save goes through SaveData (batched update); the values are read from the form's panel it saved.
        Dim vals As New List(Of String)
        Ui.Run(Sub() vals = AllControls(f.TableLayoutPanel25).OfType(Of TextBox)().Where(Function(t) Val(t.Text) <> 0).Select(Function(t) t.Name & "=" & t.Text).ToList())
        Assert.Equal("POS2_F50PLUS=1|POS2_M1TO4=1|POS2_M20TO24=1|TST2_F25TO29=1|TST2_F50PLUS=1|TST2_M1TO4=1|TST2_M20TO24=1", String.Join("|", vals.Where(Function(v) Not v.Contains("TOTAL")).OrderBy(Function(v) v)))
        Assert.Contains("HTS index testing record added successfully", Ui.Messages)
        Wipe()
    End Sub

    <Fact>
    Public Sub HtsSelfFromCtc2Database()
        Session.LogIn()
        Dim path = MakeCtc2(Hfr)
        Dim f As frmKP = Nothing
        Ui.Messages.Clear()
        Ui.Run(Sub()
                   OpenItem("KP")
                   f = QuabeTec.My.MyProject.Forms.frmKP
                   ChooseFacility(f, 11)
                   f.TabControl1.SelectedTab = f.HTS_SELF
                   GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TabControl1, {EventArgs.Empty})
                   ChooseFacility(f, 11)
               End Sub)
        Ui.Answer = PickFile(path)
        Ui.Run(Sub() f.cmdCTC2.PerformClick())
        Ui.Answer = Nothing
        Dim vals As New List(Of String)
        Ui.Run(Sub() vals = AllControls(f.TableLayoutPanel_HTS_SELF).OfType(Of TextBox)().Where(Function(t) Val(t.Text) <> 0 AndAlso Not t.Name.Contains("Total")).Select(Function(t) t.Name & "=" & t.Text).ToList())
        Assert.Equal("HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19=1|HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19=1|" &
            "HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24=1|HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus=1", String.Join("|", vals.OrderBy(Function(v) v)))
        Wipe()
    End Sub

    ' Checks the CTC2 files in frmCTC2DB and runs a custom query counting each file's female patients.
    Shared Sub CountFemalePatients(f As frmCTC2DB, paths As String())
        For Each p In paths
            Dim item = f.ListFiles.Items.Add("")
            item.SubItems.Add(p)
            item.Checked = True
        Next
        f.ComboIndicator.Text = "CustomQuery"
        f.CustomQuery.Text = "SELECT Count(*) AS Patients FROM tblPatients WHERE Sex='Female'"
        f.cmdRun.PerformClick()
    End Sub

    ' Runs act on frmCTC2DB, opened from ParentForm's list as a modal dialog, then closes it. The form
    ' adds ",51922" to the login's server name, so the session's server is given as a bare host here.
    Shared Sub OnCtc2Db(act As Action(Of frmCTC2DB))
        Ui.Answer = Function(d)
                        Dim f = TryCast(d, frmCTC2DB)
                        If f Is Nothing Then Return False
                        Try
                            act(f)
                        Finally
                            f.Close()
                        End Try
                        Return True
                    End Function
        Ui.Run(Sub() OpenItem("frmCTC2DB"))
        Ui.Answer = Nothing
    End Sub

    Shared Function Count(table As String) As Integer
        Using cn As New SqlClient.SqlConnection(Db.Replace("DatastoreV1", "CTC2DataAnalysis")), cmd As New SqlClient.SqlCommand("SELECT COUNT(*) FROM " & table, cn)
            cn.Open()
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub WipeCtc2DataAnalysis()
        Session.LogIn()
        Using cn As New SqlClient.SqlConnection(Db.Replace("DatastoreV1", "CTC2DataAnalysis")), cmd As New SqlClient.SqlCommand(
            "INSERT INTO tblPatients (HFRCode, PatientID) VALUES (@h, 'W1'); INSERT INTO tblVisits (HFRCode, PatientID) VALUES (@h, 'W1')", cn)
            cmd.Parameters.AddWithValue("@h", Hfr)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        Ui.Messages.Clear()
        OnCtc2Db(Sub(f) f.cmdDelete.PerformClick())
        Assert.Contains("Data deleted", Ui.Messages)
        Assert.Equal(0, Count("tblPatients") + Count("tblVisits"))
    End Sub

    ' "Add Files" lists a folder's two CTC2 files once however often it is pressed; the analysis offers the
    ' library's categories and runs TX_CURR and NET_LOSS (TX_ML) over both files for Jan-Mar 2025, a row per patient
    ' under the file's facility. In the first file P5 (Female 1984, seen 2024-12-15) died on 2025-02-01: in TX_CURR at
    ' 31/Dec/2024, lost by 31/Mar/2025. Each file gets tblSetupAgeGroup from the server's age groups first.
    <Fact>
    Public Sub AnalysisOverCtc2Databases()
        Session.LogIn()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "ctc2_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim paths = {IO.Path.Combine(folder, "a.mdb"), IO.Path.Combine(folder, "b.mdb")}
        IO.File.Move(MakeCtc2(Hfr), paths(0))
        IO.File.Move(MakeCtc2("02010001"), paths(1))
        Dim cn As New ADODB.Connection, rs As New ADODB.Recordset
        cn.Open("Data Source=" & paths(0))
        For Each s In {"INSERT INTO tblPatients (PatientID, DateOfBirth, Sex) VALUES ('P5', '1984-03-01 00:00:00', 'Female')",
                       "INSERT INTO tblVisits (PatientID, VisitDate, ARVStatusCode) VALUES ('P5', '2024-12-15 00:00:00', 2)",
                       "INSERT INTO tblStatus VALUES ('P5', '2025-02-01 00:00:00', 'Died')"}
            cn.Execute(s)
        Next
        cn.Close()
        Dim categories As New List(Of String), listed = 0, rows As New List(Of String)
        Ui.Messages.Clear()
        OnCtc2Db(Sub(f)
                     f.txtFolderPath.Text = folder
                     f.StartDate1.Value = #1/1/2025#
                     f.EndDate2.Value = #3/31/2025#
                     categories = f.ComboboxCategory.Items.Cast(Of Object)().Select(Function(c) c.ToString()).OrderBy(Function(c) c).ToList()
                     ' Run unticks each file; Add Files ticks them again. Columns: 7 AgeGroup_65Plus (TX_CURR), 13 AgeGroup (NET_LOSS).
                     For Each q In {("TX_CURR", "TX_CURR", 10), ("TX_ML", "NET_LOSS", 13)}
                         f.cmdAddFiles.PerformClick()
                         f.ComboboxCategory.SelectedItem = q.Item1
                         f.ComboIndicator.SelectedIndex = f.ComboIndicator.FindStringExact(q.Item2)
                         f.cmdRun.PerformClick()
                         rows.Add(q.Item2 & ": " & String.Join("|", f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & " " & i.SubItems(7).Text & " " & i.SubItems(q.Item3).Text).OrderBy(Function(r) r)))
                     Next
                     listed = f.ListFiles.Items.Count
                 End Sub)
        Assert.Equal("HTS|Pivot|TX_CURR|TX_ML|TX_RTT|VL", String.Join("|", categories))
        Assert.Equal(2, listed)
        Assert.Equal({"TX_CURR: 02010001 P1 M30to34|02010001 P2 F5to9|02011401 P1 M30to34|02011401 P2 F5to9", "NET_LOSS: 02011401 P5 TX_ML_Death_F40to44"}, rows)
        Assert.Equal({"4", "4", "1", "1"}, Ui.Messages)
        cn.Open("Data Source=" & paths(0))
        rs.Open("SELECT AgeGroup FROM tblSetupAgeGroup WHERE FineAgeID = 12", cn)
        Assert.Equal("50+", CStr(rs.Fields("AgeGroup").Value))
        cn.Close()
    End Sub

    ' The pickers' dates reach the Jet queries of "Check Databases" and of the TX_TB analysis, two months
    ' back from 31/Mar/2025: P2 (on ART since 2025-01-20) screened GeneXpert positive on 2025-03-05 is in
    ' March's TX_TB only, February's ends on its own month end.
    <Fact>
    Public Sub Ctc2DatabasesCheckedAndTxTbPerMonth()
        Session.LogIn()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "ctc2_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim path = IO.Path.Combine(folder, "a.mdb")
        IO.File.Move(MakeCtc2(Hfr), path)
        Dim cn As New ADODB.Connection
        cn.Open("Data Source=" & path)
        cn.Execute("INSERT INTO tblVisits (PatientID, VisitDate, ARVStatusCode, TBScreeningID) VALUES ('P2', '2025-03-05 00:00:00', 2, 'GX+ve')")
        cn.Close()
        Dim checks As String() = Nothing, rows As String = Nothing
        Ui.Messages.Clear()
        OnCtc2Db(Sub(f)
                     f.txtFolderPath.Text = folder
                     f.StartDate1.Value = #1/1/2025#
                     f.EndDate2.Value = #3/31/2025#
                     f.cmdAddFiles.PerformClick()
                     f.Button2.PerformClick()
                     checks = Ui.Messages.ToArray()
                     f.cmdAddFiles.PerformClick()
                     f.ComboIndicator.Text = "TX_TB"
                     f.Combo_Interval.Text = "Monthly"
                     f.Combo_Frequency.Text = "2"
                     f.cmdRun.PerformClick()
                     rows = String.Join("|", f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & " " & i.SubItems(7).Text))
                 End Sub)
        Assert.Equal({"1", "2", "3"}, checks)
        Assert.Equal("02011401 P2", rows)
    End Sub

    ' Import, first step: the folder search lists each file under its HFR code and flags a
    ' second file of the same facility. cmdOK's copy reads the files through OleDb, which Mono does
    ' not implement (its finalizer throws too and ends the process), so it is not started here (README).
    <Fact>
    Public Sub ImportListsCtc2FilesAndFlagsDuplicates()
        Session.LogIn()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "ctc2_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        For Each h In {Hfr, "02010001", Hfr}
            IO.File.Move(MakeCtc2(h), IO.Path.Combine(folder, Guid.NewGuid().ToString("N") & ".mdb"))
        Next
        Dim listed As New List(Of String)
        OnCtc2Db(Sub(f)
                     f.cmdClear.PerformClick()
                     f.txtFolderPath.Text = folder
                     f.Button1.PerformClick()
                     listed = f.ListFiles.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & If(i.SubItems.Count > 2, " " & i.SubItems(2).Text, "")).OrderBy(Function(x) x).ToList()
                 End Sub)
        Assert.Equal("02010001|02011401|02011401 Duplicates", String.Join("|", listed))
    End Sub

    ' Rule: a CTC2 file whose HFR code is not the chosen facility's CTC code is refused, nothing saved.
    <Fact>
    Public Sub Ctc2FileOfAnotherFacilityIsRefused()
        Session.LogIn()
        Dim path = MakeCtc2("02010001")
        Dim f As frmHTC = Nothing
        Ui.Messages.Clear()
        Ui.Run(Sub()
                   OpenItem("HTC")
                   f = QuabeTec.My.MyProject.Forms.frmHTC
                   ChooseFacility(f, 11)
               End Sub)
        Ui.Answer = PickFile(path)
        Ui.Run(Sub() f.CTC2DB.PerformClick())
        Ui.Answer = Nothing
        Assert.Contains(Ui.Messages, Function(m) m.StartsWith("The CTC2 database you are using is not for the selected facility"))
        Assert.Empty(Saved(20, 2511))
    End Sub
End Class
