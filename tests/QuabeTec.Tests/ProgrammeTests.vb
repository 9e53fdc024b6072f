Imports System.Data.SqlClient
Imports QuabeTec

' Programme reports opened from ParentForm.ListView4, saved and deleted
' through ParentForm's Save and Delete buttons, checked in AllDataValue through the stand-in.
Public Class ProgrammeTests
    ''' <summary>
    ''' Reads Session.Main again on every access, so each helper works on whatever form the session
    ''' holds at that moment, cast to ParentForm.
    ''' </summary>
    Private Shared ReadOnly Property Main As ParentForm
        Get
            Return CType(Session.Main, ParentForm)
        End Get
    End Property

    ' Double-clicks the ListView4 item of that key; returns the form in its tab.
    Private Shared Function Open(key As String) As Form
        ' Declared outside the delegate so the form found on the UI thread can be returned; it
        ' stays Nothing unless the delegate given to Ui.Run has run before the Return.
        Dim f As Form = Nothing
        Ui.Run(Sub()
                   Dim lv = Main.ListView4
                   ' Clears earlier selections so the item of key is the only one selected when
                   ' the double-click is raised.
                   lv.SelectedItems.Clear()
                   ' The string indexer finds the item whose Name is key; an unknown key yields
                   ' Nothing, and setting Selected on it throws NullReferenceException.
                   lv.Items(key).Selected = True
                   ' OnDoubleClick is protected on Control, so it is reached by reflection with
                   ' NonPublic and Instance flags; this raises the list's DoubleClick handlers as
                   ' a real double-click would, without mouse input.
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
                   ' Takes the first control of the selected tab, so it relies on the double-click
                   ' handler having selected the tab that hosts the report form.
                   f = CType(Main.TabControl1.SelectedTab.Controls(0), Form)
               End Sub)
        Return f
    End Function

    Private Shared Sub Pick(f As Form, combo As String, text As String)
        ' Find with searchAllChildren True also searches panels and tab pages; indexing (0) throws
        ' when no control has that name, and the cast throws when it is not a ComboBox.
        Dim cb = CType(f.Controls.Find(combo, True)(0), ComboBox)
        ' FindStringExact returns -1 when no item matches, which clears the selection instead of
        ' failing, so a wrong text only surfaces later as a failed assertion.
        cb.SelectedIndex = cb.FindStringExact(text)
    End Sub

    ' Region One / District One A / Facility One, then year and period.
    Private Shared Sub Choose(f As Form, year As String, period As String)
        ' The picks run from region down to period; each later combo can only take its text if its
        ' list already holds that text when it is picked.
        Pick(f, "ComboRegion", "Region One")
        Pick(f, "ComboDistrict", "District One A")
        Pick(f, "ComboFacility", "Facility One")
        Pick(f, "ComboYear", year)
        Pick(f, "ComboQuater", period)
    End Sub

    ''' <summary>
    ''' Sets the Text of each named control, searched through all nested containers; the key is the
    ''' control name and the value the text to set.
    ''' </summary>
    Private Shared Sub Type(f As Form, values As Dictionary(Of String, String))
        For Each kv In values
            f.Controls.Find(kv.Key, True)(0).Text = kv.Value
        Next
    End Sub

    Private Shared Sub Tab(f As Form, control As String, page As String)
        Dim tc = CType(f.Controls.Find(control, True)(0), TabControl)
        tc.SelectedTab = tc.TabPages(page)
    End Sub

    ' Lets the UI thread run (timers tick) until the condition holds, at most 5 s.
    Private Shared Function Wait(condition As Func(Of Boolean)) As Boolean
        ' The deadline is fixed once, so the loop gives up five seconds after the call whatever
        ' the condition does.
        Dim until = Now.AddSeconds(5)
        While Not condition() AndAlso Now < until
            ' DoEvents pumps this thread's messages so Windows Forms timers can tick; the helper
            ' therefore has to run on the UI thread, which is why callers wrap it in Ui.Run.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        ' The condition is checked once more after the loop, so a condition that becomes true
        ' right at the deadline still returns True; a timeout returns False.
        Return condition()
    End Function

    ''' <summary>
    ''' Maps column 0 to an Integer key and column 1 to a Double; a repeated key keeps the last row
    ''' read, and a NULL in either column makes the conversion throw.
    ''' </summary>
    Private Shared Function Rows(sql As String) As Dictionary(Of Integer, Double)
        Dim d As New Dictionary(Of Integer, Double)
        Using cn As New SqlConnection(ModConnection.HSESDB.ConnectionString)
            cn.Open()
            Using r = New SqlCommand(sql, cn).ExecuteReader()
                While r.Read()
                    d(CInt(r(0))) = CDbl(r(1))
                End While
            End Using
        End Using
        Return d
    End Function

    ''' <summary>
    ''' catalog is a whole connection string, not a catalog name; when it is Nothing the program's
    ''' HSESDB connection string is used.
    ''' </summary>
    Private Shared Function Exec(sql As String, Optional catalog As String = Nothing) As Object
        Using cn As New SqlConnection(If(catalog, ModConnection.HSESDB.ConnectionString))
            cn.Open()
            ' ExecuteScalar gives the first column of the first row, Nothing when there is no row,
            ' and DBNull when that value is NULL.
            Return New SqlCommand(sql, cn).ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Every stored value of facility 1001 for one POS and report period, keyed by IndicatorID.
    ''' </summary>
    Private Shared Function Stored(pos As Integer, period As Integer) As Dictionary(Of Integer, Double)
        Return Rows("SELECT IndicatorID, Value FROM AllDataValue WHERE URSID = 1001 AND POS = " & pos & " AND ReportPeriod = " & period)
    End Function

    ' Opens the report, chooses Facility One and the period, types the values, saves, reads them
    ' back by choosing the period again, deletes, and checks AllDataValue at each step.
    Private Shared Sub SaveReadDelete(key As String, pos As Integer, year As String, period As String, reportPeriod As Integer,
                                      values As Dictionary(Of String, String), Optional prepare As Action(Of Form) = Nothing, Optional total As Tuple(Of String, String) = Nothing)
        Session.LogIn()
        ' Clearing the messages keeps the later "record added successfully" check to this run's
        ' messages only.
        Ui.Messages.Clear()
        Dim f = Open(key)
        ' Each box's TabIndex is kept because the save check looks the stored value up by that
        ' number, so the test relies on each box's TabIndex equalling its IndicatorID.
        Dim ids As New Dictionary(Of String, Integer)
        Ui.Run(Sub()
                   ' prepare runs before the region-to-period picks, so a tab or the IPD/OPD
                   ' choice is already set when the period is chosen.
                   prepare?.Invoke(f)
                   Choose(f, year, period)
                   For Each kv In values
                       Dim box = f.Controls.Find(kv.Key, True)(0)
                       box.Text = kv.Value
                       ids(kv.Key) = box.TabIndex
                   Next
               End Sub)
        ' the forms' and ParentForm's timers fill the totals from the typed values
        If total IsNot Nothing Then Ui.Run(Sub() Assert.True(Wait(Function() f.Controls.Find(total.Item1, True)(0).Text = total.Item2), total.Item1))
        ' Saving goes through ParentForm's Save button rather than a button on the report form.
        Ui.Run(Sub() Main.cmdSave.PerformClick())
        ' AllDataValue is read right after the click, so the save must have been written by the
        ' time PerformClick returns.
        Dim saved = Stored(pos, reportPeriod)
        ' On failure, the messages joined with "|" show what was reported instead.
        Assert.True(Ui.Messages.Any(Function(m) m.EndsWith("record added successfully")), String.Join("|", Ui.Messages))
        For Each kv In values
            ' Val turns the typed text into a Double, e.g. "340" becomes 340.0, to compare with
            ' the stored value; a box whose value was not stored throws KeyNotFoundException here.
            Assert.Equal(Val(kv.Value), saved(ids(kv.Key)))
        Next
        Ui.Run(Sub()
                   For Each kv In values
                       f.Controls.Find(kv.Key, True)(0).Text = ""
                   Next
                   ' Resetting to -1 first makes picking the same period a real change of
                   ' SelectedIndex, so the form's change handler runs and reloads the saved values
                   ' into the emptied boxes.
                   CType(f.Controls.Find("ComboQuater", True)(0), ComboBox).SelectedIndex = -1
                   Pick(f, "ComboQuater", period)
               End Sub)
        For Each kv In values
            ' The reloaded text must equal the typed text exactly, so "40" must not come back as
            ' "40.0".
            Assert.Equal(kv.Value, f.Controls.Find(kv.Key, True)(0).Text)
        Next
        Ui.Run(Sub() Main.cmdDelete.PerformClick())
        ' After Delete no row may remain for that POS and period at facility 1001, not only the
        ' rows of the typed boxes.
        Assert.Empty(Stored(pos, reportPeriod))
    End Sub

    <Fact>
    Public Sub HighViralLoadCase()
        Session.LogIn()
        Ui.Messages.Clear()
        ' connString1 is passed as the connection string of the second database that holds
        ' tblPatients.
        Dim ctc2 = ModConnection.connString1
        Exec("INSERT INTO tblPatients (FormNumber, PatientID) VALUES ('01010001', 'J9-HVL-1')", ctc2)
        ' The Finally removes the seeded patient even when a step or assertion fails.
        Try
            Dim f = CType(Open("LAB"), frmLab)
            Ui.Run(Sub()
                       ' The HVLCase page is shown before its combos are picked.
                       Tab(f, "TabControl1", "HVLCase")
                       Pick(f, "ComboRegion", "Region One")
                       Pick(f, "ComboDistrict", "District One A")
                       Pick(f, "ComboFacility", "Facility One")
                       ' Button1 is pressed after the facility and before ComboPatients is picked,
                       ' so the patient list must hold J9-HVL-1 by then for FindStringExact to
                       ' find it.
                       f.Button1.PerformClick()
                       Pick(f, "ComboPatients", "J9-HVL-1")
                       Pick(f, "ComboBox3", "Pregnant")
                       ' ComboBox2 is given its text directly instead of being picked, so the
                       ' value need not match a list item.
                       f.ComboBox2.Text = "Routine"
                       f.TextBox1.Text = "12500"
                       f.DateTimePicker1.Value = New Date(2024, 3, 5)
                       f.cmdSave.PerformClick()
                   End Sub)
            Assert.Contains("HVL case saved successfully", Ui.Messages)
            ' The three columns are joined with '|' in one scalar, so one assertion checks result,
            ' pregnancy status and date together.
            Assert.Equal("12500|Pregnant|2024-03-05", Exec("SELECT CONCAT(HVLResult, '|', HVLPregBreast, '|', DATE(HVLResultDate)) FROM tblPatients WHERE PatientID = 'J9-HVL-1'", ctc2))
        Finally
            Exec("DELETE FROM tblPatients WHERE PatientID = 'J9-HVL-1'", ctc2)
        End Try
    End Sub

    <Fact>
    Public Sub UhuruTbReport()
        ' Uses the default empty prepare and no total, so only the save, reload and delete of the
        ' two boxes are checked.
        SaveReadDelete("UHURU TB", 212, "2024", "Jan-Mar", 2431, New Dictionary(Of String, String) From {{"UHURU_TB_Screened", "40"}, {"UHURU_TB_Diagnosed", "3"}})
    End Sub

    <Fact>
    Public Sub MonthlyReport()
        SaveReadDelete("Monthly", 108, "2024", "Feb", 2412, New Dictionary(Of String, String) From {{"Monthly_TX_NEW", "12"}, {"Monthly_TX_CURR", "340"}})
    End Sub

    <Fact>
    Public Sub EacReport()
        SaveReadDelete("EAC", 109, "2024", "Apr-Jun", 2432, New Dictionary(Of String, String) From {{"EAC_HVL", "9"}, {"EAC_Suppressed", "4"}})
    End Sub

    <Fact>
    Public Sub MaleCircumcisionReport()
        ' The total box must show 12, the sum of the typed 7 and 5, before saving; the timers have
        ' up to five seconds to fill it.
        SaveReadDelete("MC", 73, "2024", "Jul-Sep", 2433, New Dictionary(Of String, String) From {{"VMMC_Surgical_15to19", "7"}, {"VMMC_Surgical_20to24", "5"}},
                       total:=Tuple.Create("VMMC_Surgical_Total", "12"))
    End Sub

    <Fact>
    Public Sub Covid19Admissions()
        ' the period list holds the day (month and day) of the program's date, saved after the year
        Dim day = Format(ModVariables.ReportDate, "MMdd")
        ' With a program date of 5 March, day is "0305", the period list item picked is "0305",
        ' and the stored ReportPeriod is CInt("240305") = 240305; OPD is picked before the period.
        SaveReadDelete("Covid19", 76, "2024", day, CInt("24" & day), New Dictionary(Of String, String) From {{"Covid19_NewAdmissions", "6"}, {"Covid19_Deaths", "1"}},
                       Sub(f) Pick(f, "ComboIPDOPD", "OPD"))
    End Sub

    ' A letter typed into a box of the male circumcision form is refused, a digit taken.
    <Fact>
    Public Sub LetterRefusedInMaleCircumcisionForm()
        Session.LogIn()
        ' The form is opened outside Ui.Run because Open already runs its own work through it.
        Dim box = Open("MC").Controls.Find("VMMC_Surgical_20to24", True)(0)
        ' each key reaches the box as the character message the keyboard sends
        Dim wndProc = GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Ui.Run(Sub()
                   box.Text = ""
                   For Each c In "x7"
                       ' &H102 is WM_CHAR; passing it to the TextBox's WndProc sends the character
                       ' through the control's key-press handling, as typing does, which setting
                       ' Text would skip.
                       wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
                   Next
               End Sub)
        ' "x" must be refused and "7" taken, leaving exactly "7".
        Assert.Equal("7", box.Text)
    End Sub

    <Fact>
    Public Sub BemoncReport()
        SaveReadDelete("BEM", 60, "2024", "Jan-Mar", 2431, New Dictionary(Of String, String) From {{"BEM01_1", "14"}, {"BEM05_COL1_1", "2"}})
    End Sub

    <Fact>
    Public Sub AprTxTbTab()
        ' The TX_TB tab is selected first; the female total must read 9, the female box alone,
        ' while the male box's 8 stays out of it.
        SaveReadDelete("SAPR_APR", 91, "2024", "Apr-Sep", 2442, New Dictionary(Of String, String) From {{"Den_ScreenNeg_NewART_MLT1", "8"}, {"Den_ScreenNeg_NewART_FLT1", "9"}},
                       Sub(f) Tab(f, "tabcontrol_SAPR_APR", "TX_TB"), Tuple.Create("Den_ScreenNeg_NewART_FTotal", "9"))
    End Sub

    <Fact>
    Public Sub KpKvpTab()
        ' Selects the KVP page of TabControl1 before the region-to-period picks so its boxes are
        ' on view.
        SaveReadDelete("KP", 211, "2024", "Mar", 2413, New Dictionary(Of String, String) From {{"KVP_TestPositive_PP_F25to29", "3"}, {"KVP_TestPositive_PP_F20to24", "2"}},
                       Sub(f) Tab(f, "TabControl1", "KVP"))
    End Sub

    <Fact>
    Public Sub CervicalCancerScreeningReportAndPrint()
        ' The total box must read 11, the sum of 5 and 6, before the save.
        SaveReadDelete("CCS", 51, "2024", "Jan-Mar", 2431, New Dictionary(Of String, String) From {{"FirstScreenNeg_15to19", "5"}, {"FirstScreenNeg_20to24", "6"}},
                       total:=Tuple.Create("FirstScreenNeg_Total", "11"))
        Dim pdf = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Files already in the folder are counted so that only a newly written page satisfies the
        ' wait.
        Dim before = If(IO.Directory.Exists(pdf), IO.Directory.GetFiles(pdf).Length, 0)
        Ui.Run(Sub() QuabeTec.My.MyProject.Forms.frmCCS.cmdPrint.PerformClick())
        ' Waits, pumping messages, until the PDF folder holds more files than before the print, at
        ' most five seconds.
        Ui.Run(Sub() Assert.True(Wait(Function() IO.Directory.Exists(pdf) AndAlso IO.Directory.GetFiles(pdf).Length > before), "no page printed to " & pdf))
    End Sub

    ' A DATIM narrative indicator of this area's own programme, in the database and in the lists the program read at login.
    Private Shared Sub NarrativeIndicator(add As Boolean)
        ' Adds or removes indicator 90901 of program 'J9 Narrative' under POS 31 in the database.
        Exec(If(add, "INSERT INTO tblDataReviewIndicators (IndicatorID, Program, Description, POS, SortingOrder, Status) VALUES (90901, 'J9 Narrative', 'J9 TX_CURR', '31', 999, 1)",
                "DELETE FROM tblDataReviewIndicators WHERE IndicatorID = 90901"))
        Ui.Run(Sub()
                   ' Reloads the in-memory indicator and program tables after the database change,
                   ' so the narrative form's combos gain or lose J9 Narrative without a new login.
                   ModVariables.LoadTable(ModDataReview.DataSet_DataReview, "tblDataReviewIndicators", "SELECT * FROM tblDataReviewIndicators WHERE Status = 1 ORDER BY SortingOrder")
                   ModVariables.LoadTable(ModDataReview.DataSet_DataReview, "tblDataReviewProgram", "SELECT DISTINCT Program FROM tblDataReviewIndicators WHERE Status = 1")
               End Sub)
    End Sub

    ' Opens the narrative for project Organisation, 2025 Jan-Mar, indicator J9 TX_CURR, types the text and saves.
    Private Shared Function SaveNarrative(text As String) As frmComments
        ' ComboProgram can only take 'J9 Narrative' after NarrativeIndicator(True) has reloaded
        ' the program list.
        Dim f = CType(Open("DATIM Narrative"), frmComments)
        Ui.Run(Sub()
                   Pick(f, "ComboProject", "Organisation")
                   Pick(f, "ComboYear", "2025")
                   Pick(f, "ComboQuater", "Jan-Mar")
                   Pick(f, "ComboProgram", "J9 Narrative")
                   Pick(f, "ComboIndicator", "J9 TX_CURR")
                   f.txtComments.Text = text
                   f.txtData.Text = "TX_CURR 340"
                   Main.cmdSave.PerformClick()
               End Sub)
        Return f
    End Function

    Private Shared Function Narrative() As Object
        ' Returns Nothing once the row is gone, which the Assert.Null after the delete relies on;
        ' the test pairs 2025 Jan-Mar with ReportPeriod 2531.
        Return Exec("SELECT Comments1 FROM tblComments WHERE URSID = 1 AND ReportPeriod = 2531 AND IndicatorID = 90901")
    End Function

    <Fact>
    Public Sub DatimNarrative()
        Session.LogIn()
        Ui.Messages.Clear()
        ' The indicator is added before the Try so the Finally always has something to remove.
        NarrativeIndicator(True)
        Try
            Dim f = SaveNarrative("Retention improved after tracing")
            Assert.Contains("Comment record added successfully", Ui.Messages)
            Assert.Equal("Retention improved after tracing", Narrative())
            Ui.Run(Sub()
                       ' The comment box is emptied first so the text seen after switching back
                       ' must come from the database.
                       f.txtComments.Text = ""
                       ' Moving to Apr-Jun and back to Jan-Mar changes the selection twice, making
                       ' the form reload the saved narrative for Jan-Mar.
                       Pick(f, "ComboQuater", "Apr-Jun")
                       Pick(f, "ComboQuater", "Jan-Mar")
                   End Sub)
            ' Trim allows padding around the reloaded text.
            Assert.Equal("Retention improved after tracing", f.txtComments.Text.Trim())
            Assert.Equal("TX_CURR 340", f.txtData.Text.Trim())
            Ui.Run(Sub() Main.cmdDelete.PerformClick())
            Assert.Contains("Comment record deleted successfully", Ui.Messages)
            Assert.Null(Narrative())
        Finally
            ' Deletes every comment of indicator 90901 whatever its URSID, so a failed delete in
            ' the test leaves nothing behind.
            Exec("DELETE FROM tblComments WHERE IndicatorID = 90901")
            NarrativeIndicator(False)
        End Try
    End Sub

    ' Facility One, CTC / TX_CURR / TX_CURR 15+ for the year chosen.
    Private Shared Function TargetForm(year As String) As frmTarget
        ' Each pick depends on the list filled by the one before it, from region down to the
        ' disaggregation.
        Dim f = CType(Open("Target"), frmTarget)
        Ui.Run(Sub()
                   Pick(f, "ComboRegion", "Region One")
                   Pick(f, "ComboDistrict", "District One A")
                   Pick(f, "ComboFacility", "Facility One")
                   Pick(f, "ComboYear", year)
                   Pick(f, "ComboProgram", "CTC")
                   Pick(f, "ComboIndicator", "TX_CURR")
                   Pick(f, "ComboDisagregate", "TX_CURR 15+")
               End Sub)
        Return f
    End Function

    ' The target is saved once for every quarter, Oct-Dec under the year before (the fiscal year
    ' begins in October), read back and deleted for all four quarters.
    <Fact>
    Public Sub PepfarTargetSavedOncePerQuarterOfTheFiscalYear()
        Session.LogIn()
        Ui.Messages.Clear()
        Dim f = TargetForm("2025")
        Ui.Run(Sub()
                   f.txtValue.Text = "480"
                   Main.cmdSave.PerformClick()
               End Sub)
        ' All report periods stored for indicator 7402 at POS 74 of facility 1001, keyed by
        ' ReportPeriod.
        Dim periods = Rows("SELECT ReportPeriod, Value FROM AllDataValue WHERE URSID = 1001 AND POS = 74 AND IndicatorID = 7402")
        ' Fiscal year 2025 must give exactly four rows: 2434 for Oct-Dec under 2024, then 2531,
        ' 2532 and 2533; keys are sorted before comparing.
        Assert.Equal({2434, 2531, 2532, 2533}, periods.Keys.OrderBy(Function(k) k).ToArray())
        Assert.All(periods.Values, Sub(v) Assert.Equal(480.0, v))
        ' One success message is expected per quarter written, four in all.
        Assert.Equal(4, Ui.Messages.Where(Function(m) m = "Pepfar target record added successfully").Count())
        ' Saving the Oct-Dec quarter under the year before must not change the year shown in the
        ' combo.
        Assert.Equal("2025", f.ComboYear.Text)
        Ui.Run(Sub()
                   f.txtValue.Text = ""
                   ' Changing the disaggregation away and back reloads the stored target into the
                   ' emptied value box.
                   Pick(f, "ComboDisagregate", "TX_CURR <15")
                   Pick(f, "ComboDisagregate", "TX_CURR 15+")
               End Sub)
        Assert.Equal("480", f.txtValue.Text)
        Ui.Run(Sub() Main.cmdDelete.PerformClick())
        ' The expected message starts with a space and must match exactly.
        Assert.Contains(" Target record Deleted successfully", Ui.Messages)
        ' Delete must remove every POS 74 row of facility 1001, all four quarters.
        Assert.Empty(Rows("SELECT ReportPeriod, Value FROM AllDataValue WHERE URSID = 1001 AND POS = 74"))
    End Sub

    ' A user without the programme's right is refused and nothing is stored; the login's user is put back.
    <Fact>
    Public Sub UserLackingTheProgrammesRightIsRefused()
        Session.LogIn()
        Ui.Messages.Clear()
        ' The logged-in user object is kept, with its type and rights, so the Finally can restore
        ' them.
        Dim user = ModUser.CurrentUser
        Dim type = user.UserType, rights = user.Rights
        Try
            Ui.Run(Sub()
                       user.UserType = "user"
                       ' The only right given is CanAddTBReport, so the MC save must be refused
                       ' while the UHURU TB save later still succeeds.
                       user.Rights = New List(Of String) From {ModUser.CanAddTBReport}
                   End Sub)
            Dim f = Open("MC")
            Ui.Run(Sub()
                       Choose(f, "2024", "Jan-Mar")
                       f.Controls.Find("VMMC_Surgical_15to19", True)(0).Text = "4"
                       Main.cmdSave.PerformClick()
                   End Sub)
            Assert.Contains("You are not allowed to Add/Edit MC report for this facility, Contact your regional M&E officer for approval", Ui.Messages)
            ' The refused save must store nothing for POS 73 in 2431.
            Assert.Empty(Stored(73, 2431))
            Ui.Messages.Clear()
            ' The same restricted user saves, reloads and deletes a UHURU TB report in full.
            SaveReadDelete("UHURU TB", 212, "2024", "Jan-Mar", 2431, New Dictionary(Of String, String) From {{"UHURU_TB_Tested", "21"}})
        Finally
            Ui.Run(Sub()
                       user.UserType = type
                       user.Rights = rights
                   End Sub)
        End Try
    End Sub

    ' With the data-entry period over (tblDataEntryStatus EndDate past, read as at login) a report
    ' is refused but the narrative is still saved; the end date is put back.
    <Fact>
    Public Sub FrozenEntryStillTakesTheNarrative()
        Session.LogIn()
        Ui.Messages.Clear()
        ' Keeps every quarter's end date as "quarter=date" pairs joined by commas; the restore
        ' splits on ',' and '=', so neither character may appear in a quarter or a date.
        Dim saved = Exec("SELECT GROUP_CONCAT(CONCAT(StatusQuarter, '=', EndDate)) FROM tblDataEntryStatus").ToString()
        NarrativeIndicator(True)
        Try
            ' Every quarter's end date is put in the past.
            Exec("UPDATE tblDataEntryStatus SET EndDate = '2020-01-01'")
            ' UserSettings reads the end dates again, as a login would, so the frozen state takes
            ' effect.
            Ui.Run(Sub() ModUser.UserSettings())
            Assert.True(ModUser.DataEntryFrozen())
            Dim f = Open("EAC")
            Ui.Run(Sub()
                       Choose(f, "2024", "Jan-Mar")
                       f.Controls.Find("EAC_HVL", True)(0).Text = "5"
                       Main.cmdSave.PerformClick()
                   End Sub)
            ' The frozen message must be the only one shown, so no success message may follow it.
            Assert.Equal({"Data entry is currently frozen"}, Ui.Messages.ToArray())
            Assert.Empty(Stored(109, 2431))
            ' The narrative save goes through while report entry is frozen.
            SaveNarrative("Written while frozen")
            Assert.Equal("Written while frozen", Narrative())
        Finally
            For Each pair In saved.Split(","c)
                Dim kv = pair.Split("="c)
                ' Each quarter gets back its own saved end date.
                Exec("UPDATE tblDataEntryStatus SET EndDate = '" & kv(1) & "' WHERE StatusQuarter = '" & kv(0) & "'")
            Next
            ' Settings are read again so the restored dates take effect before the check below.
            Ui.Run(Sub() ModUser.UserSettings())
            Exec("DELETE FROM tblComments WHERE IndicatorID = 90901")
            NarrativeIndicator(False)
        End Try
        ' Checked after the Finally, so it proves the restore itself unfroze data entry.
        Assert.False(ModUser.DataEntryFrozen())
    End Sub
End Class
