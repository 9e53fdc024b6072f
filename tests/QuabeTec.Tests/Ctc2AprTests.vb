Imports QuabeTec
Imports MySql.Data.MySqlClient

' SAPR/APR from a CTC2 database, KVP/PrEP from TAS: part of Ctc2Tests, reusing its helpers.
Partial Public Class Ctc2Tests
    ' SAPR/APR on MakeCtc2's file plus: P1 visit 2024-09-20 (IPT started 2024-05-10, completed 2025-02-10, screened
    ' negative), VL 40 on 2025-02-10; P2 screened TB suspect and started TB treatment; P5 Female 1984, on ART
    ' 2024-12-15, died 2025-02-01; P6 Female 1960, on ART 2019-01-01, back 2025-03-01 with 90 days dispensed, no CD4 test.
    ' At 31/Mar/2025 TX_CURR is P1 (M30to34, back after a 5-month gap), P2 (F5to9, new) and P6 (F65Plus, MMD F50Plus).
    <Fact>
    Public Sub AprFromCtc2Database()
        Session.LogIn()
        Dim path = MakeCtc2(Hfr)
        Dim cn As New ADODB.Connection
        cn.Open("Data Source=" & path)
        For Each s In {
            "INSERT INTO tblVisits (PatientID, VisitDate, ARVStatusCode) VALUES ('P1', '2024-09-20 00:00:00', 2), ('P5', '2024-12-15 00:00:00', 2)",
            "UPDATE tblVisits SET TBRXIPTID = 'START IPT' WHERE PatientID = 'P1' AND VisitDate = '2024-05-10 00:00:00'",
            "UPDATE tblVisits SET TBRXIPTID = 'CPLT IPT', TBScreeningIDSameDayScreening = 'SC -ve' WHERE PatientID = 'P1' AND VisitDate = '2025-02-10 00:00:00'",
            "UPDATE tblVisits SET TBScreeningIDSameDayScreening = 'TB Susp', TBRXID = 'START TB' WHERE PatientID = 'P2'",
            "INSERT INTO tblPatients (PatientID, DateOfBirth, Sex) VALUES ('P5', '1984-03-01 00:00:00', 'Female'), ('P6', '1960-01-01 00:00:00', 'Female')",
            "INSERT INTO tblVisits (PatientID, VisitDate, ARVStatusCode, NumDaysDispensed) VALUES ('P6', '2019-01-01 00:00:00', 2, 30), ('P6', '2025-03-01 00:00:00', 2, 90)",
            "INSERT INTO tblStatus VALUES ('P5', '2025-02-01 00:00:00', 'Died')",
            "INSERT INTO tblTests VALUES ('P1', 'HVL', '2025-02-10 00:00:00', '2025-02-20 00:00:00', 40)"}
            cn.Execute(s)
        Next
        cn.Close()
        Dim f As frmAPR = Nothing
        Ui.Messages.Clear()
        Ui.Run(Sub()
                   OpenItem("SAPR_APR")
                   f = QuabeTec.My.MyProject.Forms.frmAPR
                   ChooseFacility(f, 31)
               End Sub)
        Ui.Answer = PickFile(path)
        Ui.Run(Sub() f.cmdCTC2.PerformClick())
        Ui.Answer = Nothing
        Dim vals As New List(Of String), ids As New Dictionary(Of String, Integer)
        Ui.Run(Sub()
                   For Each t In AllControls(f.tabcontrol_SAPR_APR).OfType(Of TextBox)().Where(Function(x) Val(x.Text) <> 0)
                       If Not t.Name.Contains("Total") Then vals.Add(t.Name & "=" & t.Text)
                       ids(t.Name) = t.TabIndex
                   Next
               End Sub)
        ' The imported boxes, and beside them what the form's timer adds up from them (per age, % suppressed).
        Assert.Equal("CumIPTComplete_30to34=1|CumIPTComplete_M30to34=1|CumIPTStart_30to34=1|CumIPTStart_M30to34=1|Den_NewART_IPT_MGT15=1|Den_ScreenNeg_AlreadyART_M30to34=1|" &
            "Den_ScreenPos_NewART_F5to9=1|Den_TX_HIV_HTN_F65Plus=1|Den_TX_HIV_HTN_M30to34=1|HVL_Eligible_30to34=1|HVL_Eligible_50Plus=1|HVL_Eligible_F50Plus=1|" &
            "HVL_Eligible_M30to34=1|HVL_Suppressed_30to34=1|HVL_Suppressed_M30to34=1|HVL_Test_30to34=1|HVL_Test_M30to34=1|MMD3_F5to9=1|MMD3_M30to34=1|MMD35_F50Plus=1|" &
            "Num_NewART_IPT_MGT15=1|Num_NewTB_NewART_F5to9=1|RTVSSup=100.0|RTVTSup=100.0|Suppressed30to34=100.0|TVS30to34=1|TVSM30to34=1|TVSMSup=100.0|TVSSup=100.0|" &
            "TVT30to34=1|TVTM30to34=1|TVTMSup=100.0|TVTSup=100.0|TX_CURR_F5to9=1|TX_CURR_F65Plus=1|TX_CURR_M30to34=1|TX_ML_Death_F40to44=1|TX_NEW_F5to9=1|" &
            "TX_RTT_12Plus=1|TX_RTT_6Plus=1|TX_RTT_F65Plus=1|TX_RTT_LT3to5=1|TX_RTT_M30to34_CD4NotElig=1|TX_RTT_TXNEW_F5to9=1", String.Join("|", vals.OrderBy(Function(v) v)))
        Assert.Contains("TX_HTN record added successfully", Ui.Messages)
        ' Saved under each tab's POS: TX_NEW/CURR, TX_ML and TX_RTT 31, Viral Load 56, TX_TB 91, TB_PREV 92, HVL/TPT 27, TX_HTN 30.
        For Each c In {("TX_CURR_M30to34", 31), ("MMD35_F50Plus", 31), ("TX_ML_Death_F40to44", 31), ("TX_RTT_LT3to5", 31), ("TX_RTT_F65Plus", 31), ("TVTM30to34", 56), ("Den_ScreenPos_NewART_F5to9", 91),
                       ("Num_NewART_IPT_MGT15", 92), ("HVL_Test_M30to34", 27), ("CumIPTStart_M30to34", 27), ("Den_TX_HIV_HTN_M30to34", 30)}
            Assert.Equal(1, Saved(c.Item2)(ids(c.Item1)))
        Next
        ' TX_CURR_Total counts the three patients current on ART, and is saved so.
        Assert.Equal(3, Saved(31)(ids("TX_CURR_Total")))
        ' CreateAndUpdateAgeGroup wrote the server's age groups into the file.
        Dim rs As New ADODB.Recordset
        cn.Open("Data Source=" & path)
        rs.Open("SELECT Count(*) AS N FROM tblSetupAgeGroup", cn)
        Assert.Equal(13, CInt(rs.Fields("N").Value))
        cn.Close()
        Wipe()
    End Sub
    ' TAS rows for the test facility (usrid 1401), Jan-Mar 2025. KVP: J1 FSW first seen 2025-02-05; J2 seen 2025-01-10 but also
    ' 2024-11-01 (look-back from 2024-10-01), so not counted; J3 MSM tested positive 2025-03-01; J4 in April. PrEP (category
    ' "PrEP general population"): J5 new 2025-02-10 (its continuation row is dropped as new); J6 continuing, pills to
    ' 2025-04-30, oral PrEP seen 2025-02-20.
    Const TasDb = "Server=127.0.0.1;Port=3306;Database=tas;Uid=tds;Pwd=tds;SslMode=None"

    Shared Sub TasRows(add As Boolean)
        Using cn As New MySqlConnection(TasDb), cmd As New MySqlCommand("DELETE FROM tas_attendance WHERE tas_patient_id LIKE 'J_'", cn)
            If add Then cmd.CommandText &= "; INSERT INTO tas_attendance (Source, tas_patient_id, usrid, sex, date_attend, kvp_category, IndicatorName, end_pills_date) VALUES " &
                "('kp_prev', 'J1', 1401, 'F', '2025-02-05', NULL, 'KP_PREV_Known_FSW_F25to29', NULL), ('kp_prev', 'J2', 1401, 'F', '2025-01-10', NULL, 'KP_PREV_Known_FSW_F25to29', NULL), " &
                "('kp_prev', 'J2', 1401, 'F', '2024-11-01', NULL, 'KP_PREV_Known_FSW_F25to29', NULL), ('kvp_prev', 'J3', 1401, 'M', '2025-03-01', NULL, 'KVP_TestPositive_MSM_M30to34', NULL), " &
                "('pp_prev', 'J4', 1401, 'F', '2025-04-02', NULL, 'PP_PREV_Military_F30to34', NULL), " &
                "('prep_new_and_other', 'J5', 1401, 'F', '2025-02-10', 'PrEP general population', 'PrEP_NEW_F20to24', NULL), " &
                "('prep_ct_with_prep_new', 'J5', 1401, 'F', '2025-02-10', 'PrEP general population', 'PrEP_CT_F20to24', '2025-03-10'), " &
                "('prep_ct_with_prep_new', 'J6', 1401, 'M', '2024-12-01', 'PrEP general population', 'PrEP_CT_M30to34', '2025-04-30'), " &
                "('prep_other', 'J6', 1401, 'M', '2025-02-20', 'PrEP general population', 'PrEP_CT_Oral_M30to34', NULL)"
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Opens frmKP on the given tab for the test facility and Jan-Mar 2025. The login form sets the TAS connection only
    ' for its two central-server choices; the test gives it as those do, pointed at this machine.
    Shared Function OpenKpTab(tab As String) As frmKP
        ModConnection.connString_mysql = "Server=127.0.0.1;Port=3306;Database=tas;Uid=scm;Pwd=<MYSQL_PASSWORD>;SslMode=Preferred"
        Dim f As frmKP = Nothing
        Ui.Run(Sub()
                   OpenItem("KP")
                   f = QuabeTec.My.MyProject.Forms.frmKP
                   f.TabControl1.SelectedTab = f.TabControl1.TabPages(tab)
                   GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TabControl1, {EventArgs.Empty})
                   ChooseFacility(f, 31)
               End Sub)
        Return f
    End Function

    ' The non-zero boxes of one sex and age band (the form's timer fills the totals).
    Shared Function Filled(panel As Control) As String
        Dim vals As New List(Of String)
        Ui.Run(Sub() vals = AllControls(panel).OfType(Of TextBox)().Where(Function(t) Val(t.Text) <> 0 AndAlso Text.RegularExpressions.Regex.IsMatch(t.Name, "_[MF]\d")).Select(Function(t) t.Name & "=" & t.Text).OrderBy(Function(v) v).ToList())
        Return String.Join("|", vals)
    End Function

    ' "TAS DB" on the KVP and PrEP tabs counts first-time clients per indicator and saves them (POS 211, 221).
    <Fact>
    Public Sub KvpAndPrEPFromTas()
        Session.LogIn()
        TasRows(True)
        Ui.Messages.Clear()
        Dim f = OpenKpTab("KVP")
        Ui.Run(Sub() f.cmdCTC2.PerformClick())
        Assert.Equal("KP_PREV_Known_FSW_F25to29=1|KVP_TestPositive_MSM_M30to34=1", Filled(f.TableLayoutPanel_KVP))
        f = OpenKpTab("PrEP")
        Ui.Run(Sub() f.cmdCTC2.PerformClick())
        TasRows(False)
        Assert.Equal("PrEP_CT_M30to34=1|PrEP_CT_Oral_M30to34=1|PrEP_NEW_F20to24=1", Filled(f.TableLayoutPanel_PrEP))
        Assert.Equal({"KVP record added successfully", "PrEP general population record added successfully"}, Ui.Messages)
        Dim ids As Integer() = Nothing
        Ui.Run(Sub() ids = TabIds(f, "KVP_TestPositive_MSM_M30to34", "PrEP_NEW_F20to24"))
        Assert.Equal(1, Saved(211)(ids(0)))
        Assert.Equal(1, Saved(221)(ids(1)))
        Wipe()
    End Sub

    ' A period the KVP and PrEP queries have no dates for (Oct-Mar) is refused with a message; "TAS DB"
    ' saves nothing under it (not the counts of the period extracted before) and "Export KVP" shows no line list.
    <Fact>
    Public Sub KvpAndPrEPOfAPeriodWithoutDates()
        Session.LogIn()
        TasRows(True)
        For Each t In {"KVP", "PrEP"}
            Dim f = OpenKpTab(t)
            Ui.Run(Sub() f.cmdCTC2.PerformClick())
            Ui.Messages.Clear()
            Ui.Run(Sub()
                       ChooseFacility(f, 41)
                       f.cmdCTC2.PerformClick()
                       If t = "KVP" Then f.cmdExport.PerformClick()
                   End Sub)
            Assert.Equal(If(t = "KVP", 2, 1), Ui.Messages.Count)
            Assert.All(Ui.Messages, Sub(m) Assert.Equal("You have not yet selected the reporting period", m))
        Next
        TasRows(False)
        Assert.Empty(Saved(211, 2541))
        Assert.Empty(Saved(221, 2541))
        Wipe()
    End Sub

    ' "Export KVP" shows the period's KVP line list in a new Excel workbook (the stand-in saves it as BookN.xlsx).
    <Fact>
    Public Sub KvpLineListToExcel()
        Session.LogIn()
        TasRows(True)
        Dim start = Now.AddSeconds(-1)
        Ui.Messages.Clear()
        Dim f = OpenKpTab("KVP")
        Ui.Run(Sub() f.cmdExport.PerformClick())
        TasRows(False)
        Assert.Equal({"3"}, Ui.Messages)
        Dim rows As New List(Of String)
        For Each file In IO.Directory.GetFiles(IO.Path.GetTempPath(), "Book*.xlsx").Where(Function(x) IO.File.GetLastWriteTime(x) >= start)
            Using s = IO.File.OpenRead(file)
                Dim sheet = New NPOI.XSSF.UserModel.XSSFWorkbook(s).GetSheetAt(0)
                If sheet.GetRow(1)?.GetCell(0)?.ToString() Like "J?" Then
                    For i = 0 To sheet.LastRowNum
                        rows.Add(String.Join(" ", sheet.GetRow(i).Cells.Select(Function(c) c.ToString())))
                    Next
                End If
            End Using
        Next
        Assert.Equal("tas_patient_id date_attend usrid IndicatorName IndGroup PreviousDate_Visit|J1 05-Feb-2025 1401 KP_PREV_Known_FSW_F25to29 KP_PREV|" &
            "J2 10-Jan-2025 1401 KP_PREV_Known_FSW_F25to29 KP_PREV 01-Nov-2024|J3 01-Mar-2025 1401 KVP_TestPositive_MSM_M30to34 KVP_PREV", String.Join("|", rows))
    End Sub
End Class
