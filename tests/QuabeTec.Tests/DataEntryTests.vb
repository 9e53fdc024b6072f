Imports System.Data.SqlClient
Imports QuabeTec

' Programme data entry: each report is opened from ParentForm's Reports
' list, filled for Facility Three (URSID 2001) in 2024, saved with ParentForm's Save, read back by
' choosing the period again and removed with ParentForm's Delete.
Public Class DataEntryTests
    Private Shared ReadOnly Main As Func(Of ParentForm) = Function() CType(Session.Main, ParentForm)

    ''' <summary>
    ''' Opens a report the way a user does. It leaves only the keyed ListView4 entry selected and
    ''' raises the protected OnDoubleClick through reflection, since a list view has no public way
    ''' to fire it. The report form is then taken as the first control of whatever tab ParentForm's
    ''' TabControl1 has selected, so the double-click must leave the new report's tab selected. An
    ''' empty tab name leaves the report's own TabControl1 as it opened; any other name selects that
    ''' page.
    ''' </summary>
    Private Shared Function Open(key As String, tab As String) As Form
        Dim lv = Main().ListView4
        ' Clearing first makes the keyed entry the only selected item when the double-click fires.
        lv.SelectedItems.Clear()
        lv.Items(key).Selected = True
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
        Dim f = CType(Main().TabControl1.SelectedTab.Controls(0), Form)
        If tab <> "" Then CType(Box(f, "TabControl1"), TabControl).SelectedTab = CType(Box(f, "TabControl1"), TabControl).TabPages(tab)
        Return f
    End Function

    ''' <summary>
    ''' Searches every nested control by Name and returns the first match. A name with no match
    ''' makes Find return an empty array, so indexing it throws at once and a misspelt box name
    ''' fails the test at that step.
    ''' </summary>
    Private Shared Function Box(f As Control, name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ' Picks each combo's entry by the text a user sees.
    Private Shared Sub Choose(f As Form, ParamArray pairs() As String)
        For Each p In pairs
            ' Each pair is "Name=Text". For example "ComboYear=2024" picks the entry reading 2024
            ' in ComboYear. Only the part after the first = sign is used, so a text holding "="
            ' would be cut short.
            Dim cb = CType(Box(f, p.Split("="c)(0)), ComboBox)
            ' FindStringExact returns -1 when no entry matches, and a SelectedIndex of -1 clears
            ' the selection instead of throwing, so a wrong text shows up later as an empty combo.
            cb.SelectedIndex = cb.FindStringExact(p.Split("="c)(1))
        Next
    End Sub

    Private Shared Sub ChooseFacility(f As Form, period As String)
        ' The combos are picked in the order a user would pick them, from region down to period,
        ' and every text must match an entry exactly.
        Choose(f, "ComboRegion=Region Two", "ComboDistrict=District Two A", "ComboFacility=Facility Three", "ComboYear=2024", "ComboQuater=" & period)
    End Sub

    ''' <summary>
    ''' Reads back, for URSID 2001, every IndicatorID and Value saved under one POS and
    ''' ReportPeriod, keyed by IndicatorID; a repeated IndicatorID keeps the last row read. GetInt32
    ''' and GetDouble do no conversion, so the read throws unless the columns are int and float.
    ''' </summary>
    Private Shared Function Rows(pos As Integer, period As Integer) As Dictionary(Of Integer, Double)
        Dim d As New Dictionary(Of Integer, Double)
        Using cn As New SqlConnection(ModConnection.connString), cmd As New SqlCommand("SELECT IndicatorID, Value FROM AllDataValue WHERE URSID = 2001 AND POS = @p AND ReportPeriod = @r", cn)
            cmd.Parameters.AddWithValue("@p", pos)
            cmd.Parameters.AddWithValue("@r", period)
            cn.Open()
            Using rd = cmd.ExecuteReader()
                While rd.Read() : d(rd.GetInt32(0)) = rd.GetDouble(1) : End While
            End Using
        End Using
        Return d
    End Function

    ''' <summary>
    ''' Runs one statement on a connection of its own, which Using closes; in this class it serves
    ''' the log cleanup and the EditPeriod changes.
    ''' </summary>
    Private Shared Sub Exec(sql As String)
        Using cn As New SqlConnection(ModConnection.connString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Types name=value pairs, lets the timers add up (totals: name=expected), saves and checks the
    ''' AllDataValue rows (IndicatorID = TabIndex), chooses another period and back to read them,
    ''' deletes and checks they are gone.
    ''' </summary>
    Private Shared Sub Report(f As Form, pos As Integer, period As Integer, values() As String, totals() As String, Optional other As String = "Apr-Jun")
        Session.LogIn()
        ' "MLT1N_11=4" becomes key MLT1N_11 with text "4". ToDictionary throws on a repeated key,
        ' so each box may appear only once in values.
        Dim given = values.ToDictionary(Function(v) v.Split("="c)(0), Function(v) v.Split("="c)(1))
        Dim ids As New Dictionary(Of String, Integer)
        Dim period0 As String = Nothing
        Ui.Run(Sub()
                   For Each v In given
                       Box(f, v.Key).Text = v.Value
                       ids(v.Key) = Box(f, v.Key).TabIndex
                   Next
                   ' The period text shown now is kept, so the form can be moved to another period
                   ' and brought back to exactly this one.
                   period0 = Box(f, "ComboQuater").Text
               End Sub)
        ' A fixed pause, taken outside Ui.Run, in which the form's timers recompute the total
        ' boxes; the totals are read only after it.
        Threading.Thread.Sleep(600)
        Ui.Run(Sub()
                   For Each t In totals
                       ' Totals are compared as text. For instance, the CTC test expects TotalN_11
                       ' to read "9" after MLT1N_11 4 and FLT1N_11 5 are typed.
                       Assert.Equal(t.Split("="c)(1), Box(f, t.Split("="c)(0)).Text)
                   Next
                   ' Clearing just before Save means the checks below see only what Save reported,
                   ' including the text joined into the failure message at 85.
                   Ui.Messages.Clear()
                   Main().cmdSave.PerformClick()
               End Sub)
        ' Only the ending is matched, so any prefix Save puts before "record added successfully"
        ' is accepted.
        Assert.Contains(Ui.Messages, Function(m) m.EndsWith("record added successfully"))
        Dim saved = Rows(pos, period)
        For Each v In given
            ' Each typed box must have a row under the IndicatorID taken from its TabIndex; the
            ' failure text lists every message Save gave, to show why a row is missing.
            Assert.True(saved.ContainsKey(ids(v.Key)), v.Key & " not saved: " & String.Join("|", Ui.Messages))
            ' CDbl("4") gives 4.0, which must equal the stored double exactly.
            Assert.Equal(CDbl(v.Value), saved(ids(v.Key)))
        Next
        Ui.Run(Sub()
                   ' Moving to the other period must empty the boxes; only the first typed box is
                   ' checked. The default other period is Apr-Jun, while month-based forms pass a
                   ' month.
                   Choose(f, "ComboQuater=" & other)
                   Assert.Equal("", Box(f, given.Keys(0)).Text)
                   ' Returning to the remembered period must reload every typed value, compared
                   ' with the text that was typed.
                   Choose(f, "ComboQuater=" & period0)
                   For Each v In given
                       Assert.Equal(v.Value, Box(f, v.Key).Text)
                   Next
                   ' Delete is clicked while the saved period is shown again.
                   Main().cmdDelete.PerformClick()
               End Sub)
        Assert.Contains(Ui.Messages, Function(m) m.EndsWith("record Deleted successfully do you want to synchronize with the server now ?"))
        ' Rows is queried afresh for each box, so the check reads the table as it stands after
        ' Delete and not the map taken after Save.
        For Each v In given
            Assert.False(Rows(pos, period).ContainsKey(ids(v.Key)))
        Next
        ' Removes the log rows for this facility, period and POS, so reruns start without them. It
        ' runs only after every assertion above has passed.
        Exec("DELETE FROM tblLogRecordUser WHERE URSID = 2001 AND Period = " & period & " AND POS = " & pos)
    End Sub

    ''' <summary>
    ''' Logs in, opens the report on the named inner tab and picks Facility Three, 2024 and the
    ''' given period, all in one Ui.Run, before the test touches the form.
    ''' </summary>
    Private Shared Function Opened(key As String, tab As String, period As String) As Form
        Session.LogIn()
        Dim f As Form = Nothing
        Ui.Run(Sub()
                   f = Open(key, tab)
                   ChooseFacility(f, period)
               End Sub)
        Return f
    End Function

    <Fact>
    Public Sub CTCQuarterlyReport()
        Dim f = Opened("CTC", "NewCrossSectional", "Jan-Mar")
        ' The POS and ReportPeriod passed here are where Rows looks for the saved values of this
        ' tab and Jan-Mar 2024; a mismatch makes the first ContainsKey check fail.
        Report(f, 31, 2431, {"MLT1N_11=4", "FLT1N_11=5", "FLT1N_12=2", "MLT1N_24=3", "MLT1N_25=1"}, {"TotalN_11=9", "FLT1N_13=7", "TotalFN_13=7", "MLT1N_28=4"})
    End Sub

    ' The SAPR/APR Retention tab saves under the ART maturity chosen (its FollowupID), as its Delete removes.
    <Fact>
    Public Sub CTCRetentionReport()
        Dim f = Opened("CTC", "SAPR", "Jan-Mar")
        Ui.Run(Sub()
                   ' TabControl2 lies inside the SAPR page. The Retention page and the maturity
                   ' are chosen before Report, which types into whatever page is then shown; the
                   ' empty totals list skips the total checks.
                   CType(Box(f, "TabControl2"), TabControl).SelectedTab = CType(Box(f, "TabControl2"), TabControl).TabPages("Retention")
                   Choose(f, "ComboARTMaturity=12 Months on ART")
               End Sub)
        Report(f, 112, 2431, {"Den_M15to19=6", "Num_M15to19=5"}, {})
    End Sub

    ' A report form paints in its tab within seconds of opening, and again when its tab is chosen
    ' among CTC, HTS, KP and SAPR/APR: a control on it raises Paint (the form's own background is not enough).
    ' PMTCT, PE, PSG, PEP and Lab keep every box in reach: none lies past its table's width, and no table
    ' or panel runs past a parent that doesn't scroll, up to the form.
    <Fact>
    Public Sub ReportTabsPaintWhenChosen()
        Session.LogIn()
        Ui.Run(Sub() Main().TabControl1.TabPages.Clear())
        ' CTC and HTC come twice, so on the second pass they are opened after other reports have
        ' taken the selected tab.
        For Each key In {"CTC", "HTC", "KP", "SAPR_APR", "CTC", "HTC", "PMTCT_NEW", "PE", "PSG", "PEP", "LAB"}
            Dim painted As New Threading.ManualResetEventSlim()
            ' The handler only sets the event, so a Paint from any one control is enough; a fresh
            ' event per report keeps an earlier paint from counting.
            Dim mark As PaintEventHandler = Sub(s, e) painted.Set()
            Dim f As Form = Nothing
            Dim shown As List(Of Control) = Nothing
            Ui.Run(Sub()
                       f = Open(key, "")
                       ' The handlers are attached in the same Ui.Run that opened the form, to
                       ' every control Ctc2Tests.AllControls returns.
                       shown = Ctc2Tests.AllControls(f)
                       shown.ForEach(Sub(c) AddHandler c.Paint, mark)
                   End Sub)
            ' Waits on the test thread for up to 5000 ms; ok is False on timeout. The handlers are
            ' removed before the assertion, so a failure leaves none on the controls.
            Dim ok = painted.Wait(5000)
            Ui.Run(Sub() shown.ForEach(Sub(c) RemoveHandler c.Paint, mark))
            Assert.True(ok, key & " not painted within 5 s")
            ' The reports in this list are checked only for painting; the others also get the
            ' layout checks below.
            If {"CTC", "HTC", "KP", "SAPR_APR"}.Contains(key) Then Continue For
            Ui.Run(Sub()
                       For Each t In shown.OfType(Of TableLayoutPanel)()
                           ' Only TextBoxes placed directly in a TableLayoutPanel are checked:
                           ' each must end within the panel's client width.
                           For Each b In t.Controls.OfType(Of TextBox)()
                               Assert.True(b.Right <= t.ClientSize.Width, key & ": " & b.Name & " ends at " & b.Right & " in " & t.Name & " of " & t.ClientSize.Width & " px")
                           Next
                           ' Walks from each table up through its parents to the form. A parent
                           ' with AutoScroll on is passed over, because scrolling reaches what
                           ' overflows it; any other parent must hold the child within its client
                           ' width and height. Example: a panel ending at x 820 inside a
                           ' non-scrolling parent 800 px wide fails.
                           Dim c As Control = t
                           Do Until c Is f
                               Dim p = c.Parent
                               If Not (TypeOf p Is ScrollableControl AndAlso CType(p, ScrollableControl).AutoScroll) Then
                                   Assert.True(c.Right <= p.ClientSize.Width AndAlso c.Bottom <= p.ClientSize.Height, key & ": " & c.Name & " ends at " & c.Right & "," & c.Bottom & " in " & p.Name & " of " & p.ClientSize.ToString())
                               End If
                               c = p
                           Loop
                       Next
                   End Sub)
        Next
    End Sub

    <Fact>
    Public Sub PMTCTAntenatalReport()
        Dim f = Opened("PMTCT_NEW", "ANC", "Jan")
        ' Month-based form: Jan is chosen on opening and Feb is the other period. ANC2a_Total is
        ' expected to read 4 after ANC2a_U20 3 and ANC2a_G20 1.
        Report(f, 41, 2411, {"ANC2a_U20=3", "ANC2b_U20=4", "ANC2a_G20=1"}, {"ANC2Total1_U20=7", "ANC2a_Total=4"}, "Feb")
    End Sub

    <Fact>
    Public Sub HTSIndexTestingServicePoint()
        Dim f = Opened("HTC", "HTS", "Jan")
        ' The service point is picked in ComboPOS before Report types anything; the rows are then
        ' looked up under POS 20.
        Ui.Run(Sub() Choose(f, "ComboPOS=HTS index testing"))
        Report(f, 20, 2411, {"TST_M1TO4=6", "TST_F1TO4=2", "OFF_M1TO4=8"}, {"TST_TOTAL1TO4=8", "TST_MTOTAL=6"}, "Feb")
    End Sub

    <Fact>
    Public Sub PETxMLReport()
        Dim f = Opened("PE", "TX_ML", "Jan-Mar")
        Report(f, 57, 2431, {"RegularAttend_MLT1=3", "RegularAttend_M1to4=2"}, {"RegularAttend_MTotal=5", "RegularAttend_Total=5"})
    End Sub

    <Fact>
    Public Sub PSGReport()
        Dim f = Opened("PSG", "", "Jan-Mar")
        Report(f, 67, 2431, {"PSG1=7", "PSG5=3"}, {})
    End Sub

    <Fact>
    Public Sub PEPReport()
        Dim f = Opened("PEP", "", "Jan-Mar")
        Report(f, 70, 2431, {"PEP01_1M=2", "PEP01_2M=5"}, {"PEP01_TOTAL_M=7"})
    End Sub

    <Fact>
    Public Sub GBVAnnualReport()
        Dim f = Opened("GBV", "Annual", "Jan-Mar")
        Report(f, 44, 2431, {"SexualVio_FU10=2", "SexualVio_F10to14=3", "PhysicalVio_M10to14=4"}, {"SexualVio_FTotal=5", "Numerator=9"})
    End Sub

    ' Each box of the GBV Quarter tab keeps its own AllDataValue row (IndicatorID = TabIndex): the PEP-ineligible
    ' F15to19 and F20to24 boxes are not folded into the total cases M15to19 and received-care F20to24 boxes.
    ' Apr-Jun: the Annual tab's boxes share IndicatorIDs (POS 44) and show what this quarter loads.
    <Fact>
    Public Sub GBVQuarterReport()
        Dim f = Opened("GBV", "Quarter", "Apr-Jun")
        ' Jan-Mar is passed as the other period because the default, Apr-Jun, is this test's own
        ' period, and choosing it again could not show the boxes emptied.
        Report(f, 44, 2432, {"GBV_TOTAL_CASES_M15to19=2", "GBV_SV_RAPE_PEP_INELIGIBLE_F15to19=5", "GBV_TOTAL_CASES_RECEIVED_CARE_F20to24=3", "GBV_SV_RAPE_PEP_INELIGIBLE_F20to24=4"}, {}, "Jan-Mar")
    End Sub

    <Fact>
    Public Sub LabViralLoadReport()
        Dim f = Opened("LAB", "ViralLoad", "Mar")
        ' Lab's period combo offers months: Mar on opening and Sep as the other period.
        Report(f, 56, 2413, {"RVSFPreg=6", "TVSFPreg=4"}, {}, "Sep")
    End Sub

    <Fact>
    Public Sub PrintOpenFormToPdfPrinter()
        Dim f = Opened("CTC", "NewCrossSectional", "Jan-Mar")
        ' Counting the PDFs in the folder before the click lets earlier files stay there without
        ' breaking the check.
        Dim dir = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(IO.Directory.Exists(dir), IO.Directory.GetFiles(dir, "*.pdf").Length, 0)
        Ui.Run(Sub() CType(Box(f, "cmdPrint"), Button).PerformClick())
        Dim n = before
        ' Polls every 500 ms, up to 60 times (about 30 s), and stops as soon as the count rises.
        For i = 1 To 60
            Threading.Thread.Sleep(500)
            n = If(IO.Directory.Exists(dir), IO.Directory.GetFiles(dir, "*.pdf").Length, 0)
            If n > before Then Exit For
        Next
        Assert.True(n > before, "no PDF from the CUPS PDF printer in " & dir)
        Threading.Thread.Sleep(500)
        ' After one more pause, the newest PDF by last write time is the one read.
        Dim pdf = IO.Directory.GetFiles(dir, "*.pdf").OrderBy(Function(p) IO.File.GetLastWriteTime(p)).Last()
        ' PDF image objects are named /Image, so the raw file text must contain it.
        Assert.Contains("/Image", IO.File.ReadAllText(pdf))
    End Sub

    ' Rules the Save path rests on.

    <Fact>
    Public Sub ChecksRejectInconsistentValues()
        Dim f = Opened("LAB", "ViralLoad", "Mar")
        ' Adds check 9801 straight to the in-memory tblChecks table. The values are given by
        ' position and so must follow that table's column order.
        Dim rule = ModConnection.Dataset_Facilities.Tables("tblChecks").Rows.Add(9801, "ViralLoad", "TVSFPreg", "RVSFPreg", "<=", "Tested exceeds received", "QA", "Active")
        Try
            Ui.Run(Sub()
                       Box(f, "TVSFPreg").Text = "9"
                       Box(f, "RVSFPreg").Text = "1"
                       Ui.Messages.Clear()
                       Main().cmdSave.PerformClick()
                   End Sub)
            ' Save must give this one message and nothing else, after TVSFPreg 9 and RVSFPreg 1
            ' break the "<=" rule, and must write no Lab row for POS 56 and period 2413.
            Assert.Equal({"Check No 9801: Tested exceeds received"}, Ui.Messages.ToArray())
            Assert.Empty(Rows(56, 2413))
        Finally
            ' Removed in Finally, so the rule is gone even when an assertion fails.
            ModConnection.Dataset_Facilities.Tables("tblChecks").Rows.Remove(rule)
        End Try
    End Sub

    <Fact>
    Public Sub LockedPeriodRefusesSave()
        Dim f = Opened("PSG", "", "Jan-Mar")
        Dim open As String
        ' The facility's EditPeriod is kept so it can be put back afterwards.
        Using cn As New SqlConnection(ModConnection.connString), cmd As New SqlCommand("SELECT EditPeriod FROM tblHTC_POS WHERE URS_ID = 2001 AND POS1 = 67", cn)
            cn.Open()
            open = CStr(cmd.ExecuteScalar())
        End Using
        ' Sets EditPeriod to '2432' while the test saves for Jan-Mar, whose rows Rows reads under
        ' 2431.
        Exec("UPDATE tblHTC_POS SET EditPeriod = '2432' WHERE URS_ID = 2001 AND POS1 = 67")
        Try
            Ui.Run(Sub()
                       Box(f, "PSG1").Text = "7"
                       Ui.Messages.Clear()
                       Main().cmdSave.PerformClick()
                   End Sub)
            ' The expected text keeps the message's double space after "selected".
            Assert.Equal({"The facility you have selected  is disabled for any adding/editing for the selected period"}, Ui.Messages.ToArray())
            Assert.Empty(Rows(67, 2431))
        Finally
            ' Restores the value read first; it runs even when the assertions fail.
            Exec("UPDATE tblHTC_POS SET EditPeriod = '" & open & "' WHERE URS_ID = 2001 AND POS1 = 67")
        End Try
    End Sub

    <Fact>
    Public Sub SaveWithoutFacilityAsksForOne()
        Dim f = Opened("PEP", "", "Jan-Mar")
        Ui.Run(Sub()
                   ' Region One is picked after Opened chose Facility Three. Save must then answer
                   ' with the facility prompt alone.
                   Choose(f, "ComboRegion=Region One")
                   Box(f, "PEP01_1M").Text = "2"
                   Ui.Messages.Clear()
                   Main().cmdSave.PerformClick()
               End Sub)
        Assert.Equal({"You have not yet selected Facility Location and period"}, Ui.Messages.ToArray())
    End Sub
End Class
