Imports QuabeTec
Imports QuabeTec.Tests.SessionTests

' User accounts, region/district pickers, site census, reporting-period locks, indicator
' definitions, ParentForm's Timer1 totals, and the rules the jobs rest on: rights (UserAllowedTo),
' frozen data entry (tblDataEntryStatus), stored queries naming stored queries (tblQueryRef).
Public Class AdminTests
    ''' <summary>
    ''' Gives the application's default form instances, so the tests reach the same objects as code
    ''' that names frmPEP or frmHTC directly.
    ''' </summary>
    Private Shared ReadOnly Property Forms As QuabeTec.My.MyProject.MyForms
        Get
            Return QuabeTec.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Member(o As Object, name As String) As Object
        ' Reads a property by name, non-public ones included. An unknown name gives Nothing from
        ' GetProperty, so the GetValue call throws. The Timer1 test chains two calls: form from
        ' Forms, then box from form.
        Return o.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(o, Nothing)
    End Function

    ' Checks the list's item with this text only.
    Private Shared Sub Check(lv As ListView, text As String)
        For Each item As ListViewItem In lv.Items
            ' Every other item is unchecked, so exactly one stays checked. A text that matches no
            ' item leaves none checked.
            item.Checked = (item.Text = text)
        Next
    End Sub

    ' Types the text into the box key by key (WM_CHAR), as the keyboard does, and returns what the box then holds.
    ' Walks the wizard through Region Two, District Two A, Facility Three, programme 25, POS 175 and Jan-Mar 2025, then OK.
    Private Shared Sub PickFacilityThree(w As frmImportExport)
        ' Each page gets one checked item before cmdNext moves the wizard on. The last page is
        ' confirmed with cmdOk instead.
        Check(w.ListRegion, "02") : w.cmdNext.PerformClick()
        Check(w.ListDistricts, "0201") : w.cmdNext.PerformClick()
        Check(w.ListFacility, "2001") : w.cmdNext.PerformClick()
        Check(w.ListProgram, "25") : w.cmdNext.PerformClick()
        Check(w.ListPOS, "175") : w.cmdNext.PerformClick()
        Check(w.ListPeriod, "2531") : w.cmdOk.PerformClick()
    End Sub

    Private Shared Function Typed(box As TextBox, text As String) As String
        ' The box is cleared first, so the result holds only what the typed keys produced.
        box.Text = ""
        ' WndProc is protected, so reflection is needed. Going through it, rather than setting
        ' Text, lets the box's own key handling act on each character; the capitals test relies on
        ' this.
        Dim wndProc = GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each c In text
            wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
        Return box.Text
    End Function

    <Fact>
    Public Sub AddAndEditAUserAccount()
        ' Removed first, so a row left by an earlier run can neither make Add fail nor satisfy the
        ' listing check.
        DropUser("j7new")
        Dim listed As Boolean
        ' Ui.Answer is called for each form shown. cmdAdd and cmdEdit each bring up frmAddUser,
        ' which re-enters this handler in its second branch; the first branch then reloads,
        ' focuses the new row and edits it.
        Ui.Answer = Function(f)
                        If TypeOf f Is frmUserAccount Then
                            Dim u = CType(f, frmUserAccount)
                            u.cmdAdd.PerformClick()
                            u.cmdReload.PerformClick()
                            listed = u.listRecord.Items.ContainsKey("userj7new")
                            u.listRecord.FocusedItem = u.listRecord.Items("userj7new")
                            u.cmdEdit.PerformClick()
                            u.Close()
                        ElseIf TypeOf f Is frmAddUser Then
                            Dim a = CType(f, frmAddUser)
                            ' In Save mode every field is filled; in edit mode only the full name
                            ' changes. The expected "J7 Renamed|User|Region Two" therefore shows
                            ' that the edit kept the other fields.
                            If ModUser.SaveEditUser = "Save" Then
                                a.txtUserName.Text = "j7new" : a.txtPassword.Text = "j7pass1" : a.cmbType.Text = "User" : a.txtRegion.Text = "Region Two"
                            End If
                            a.txtFullName.Text = If(ModUser.SaveEditUser = "Save", "J7 New", "J7 Renamed")
                            a.cmdSave.PerformClick()
                        End If
                        Return True
                    End Function
        Try
            OpenFromList(MainForm.ListView1, "frmUserAccount")
            Assert.True(listed)
            Assert.Equal("J7 Renamed|User|Region Two|Enabled", Sql("SELECT CONCAT(FullName, '|', UserType, '|', RegName, '|', Status) FROM tblUser WHERE UserName = 'j7new'"))
            ' The password is stored encoded, and the encoding depends on both the user name and
            ' the password.
            Assert.Equal(frmChangePassword.EncodePassword("j7new", "j7pass1"), Sql("SELECT [Password] FROM tblUser WHERE UserName = 'j7new'"))
        Finally
            Ui.Answer = Nothing
            DropUser("j7new")
        End Try
    End Sub

    <Fact>
    Public Sub AUserAddedInCapitalsLogsInToTheRegionChosen()
        DropUser("fielduser")
        Dim users, staff As String()
        Ui.Answer = Function(f)
                        If TypeOf f Is frmUserAccount Then
                            CType(f, frmUserAccount).cmdAdd.PerformClick()
                            f.Close()
                        ElseIf TypeOf f Is frmAddUser Then
                            Dim a = CType(f, frmAddUser)
                            ' The user name is typed rather than assigned. The later check for
                            ' "fielduser" shows that the box stores the name in lower case.
                            Typed(a.txtUserName, "FieldUser") : a.txtFullName.Text = "Field User" : a.txtPassword.Text = "field123" : a.cmbType.Text = "User"
                            ' cmdRegion brings up frmImportExport, which the third branch answers
                            ' with PickFacilityThree. The region picked there is what RegName must
                            ' then hold.
                            a.cmdRegion.PerformClick()
                            a.cmdSave.PerformClick()
                        ElseIf TypeOf f Is frmImportExport Then
                            PickFacilityThree(CType(f, frmImportExport))
                        End If
                        Return True
                    End Function
        Try
            OpenFromList(MainForm.ListView1, "frmUserAccount")
            Assert.Equal("Region Two", Sql("SELECT RegName FROM tblUser WHERE UserName = 'fielduser'"))
            Dim name As String = Nothing
            ' The login box is typed in the same way, so "FieldUser" reaches LogInAs already
            ' folded and matches the stored account.
            Ui.Run(Sub() name = Typed(Forms.frmSQLSever.txtUserName, "FieldUser"))
            LogInAs(Session.Server, name, "field123")
            Assert.Equal("fielduser", ModUser.CurrentUser.UserName)
            ' The district picked in the wizard becomes this user's filter, quoted as it would
            ' appear in an SQL IN list.
            Assert.Equal("'0201'", ModVariables.FilterDistricts)
            Ui.Answer = Function(f)
                            CType(f, frmUserAccount).cmdReload.PerformClick()
                            users = CType(f, frmUserAccount).listRecord.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray
                            f.Close()
                            Return True
                        End Function
            OpenFromList(MainForm.ListView1, "frmUserAccount")
            ' Logged in as the regional user, the account list shows its own account but not the
            ' administrator's.
            Assert.Contains("fielduser", users) : Assert.DoesNotContain("admin", users)
            Ui.Run(Sub()
                       Dim lv As New ListView
                       ' Regions is set by hand to region 02, so FillListStaff lists only that
                       ' region's staff.
                       ModConnection.Regions = "'02'"
                       ModListView.FillListStaff(lv)
                       staff = lv.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray
                   End Sub)
            Assert.Contains("Field User", staff) : Assert.DoesNotContain("Administrator", staff)
        Finally
            Ui.Answer = Nothing
            DropUser("fielduser")
            ' Run in Finally so later tests work as the administrator even when an assertion here
            ' fails.
            LogInAsAdmin()
        End Try
    End Sub

    <Fact>
    Public Sub SiteCensusAddsAServicePointToAFacility()
        ' Cleared first, so the add is not refused as a duplicate from an earlier run.
        Sql("DELETE FROM tblHTC_POS WHERE URS_ID = 2001 AND POS1 = 176")
        Dim listedBefore As Integer
        Ui.Answer = Function(f)
                        Dim s = TryCast(f, frmSiteSencus)
                        If s Is Nothing Then Return False
                        ' The combos are set from region down to service point. listedBefore is
                        ' read once the facility is chosen and must already show rows for it.
                        s.ComboRegion.SelectedValue = "02"
                        s.ComboDistrict.SelectedValue = "0201"
                        s.ComboFacility.SelectedValue = 2001
                        listedBefore = s.ListView1.Items.Count
                        s.ComboProgram.SelectedValue = 25
                        s.ComboPOS.SelectedValue = 176
                        s.cmdAddPOS.PerformClick()
                        s.Close()
                        Return True
                    End Function
        Ui.Messages.Clear()
        Try
            OpenFromList(MainForm.ListView1, "frmSiteSencus")
            Assert.True(listedBefore > 0)
            Assert.Contains("POS successfully added", Ui.Messages)
            ' POS2 of the new row holds the programme, 25, chosen before the service point.
            Assert.Equal(25, CInt(Sql("SELECT POS2 FROM tblHTC_POS WHERE URS_ID = 2001 AND POS1 = 176")))
        Finally
            Ui.Answer = Nothing
            Sql("DELETE FROM tblHTC_POS WHERE URS_ID = 2001 AND POS1 = 176")
        End Try
    End Sub

    <Fact>
    Public Sub EditPeriodOpensAPeriodForAFacilityAndServicePoint()
        Sql("DELETE FROM tblHTC_POS WHERE URS_ID = 2001 AND POS1 = 175")
        ' The row is seeded with period 2532, so a value of 2531 afterwards can only come from the
        ' period picked in the wizard.
        Sql("INSERT INTO tblHTC_POS (URS_ID, POS1, POS2, EditPeriod) VALUES (2001, 175, 25, '2532')")
        Ui.Answer = Function(f)
                        Dim w = TryCast(f, frmImportExport)
                        If w Is Nothing Then Return False
                        PickFacilityThree(w)
                        w.Close()
                        Return True
                    End Function
        Ui.Messages.Clear()
        Try
            OpenFromList(MainForm.ListView1, "EditPeriod")
            ' Comparing the whole array requires exactly these two messages, in this order, and no
            ' others.
            Assert.Equal({"Save data to the database", "Period successfully updated"}, Ui.Messages.ToArray)
            Assert.Equal("2531", Sql("SELECT EditPeriod FROM tblHTC_POS WHERE URS_ID = 2001 AND POS1 = 175"))
        Finally
            Ui.Answer = Nothing
            Sql("DELETE FROM tblHTC_POS WHERE URS_ID = 2001 AND POS1 = 175")
        End Try
    End Sub

    <Fact>
    Public Sub VariableDefinitionRegistersTheFormsBoxes()
        Dim pos = ModAllPrograms.POS_PEP
        Dim before = CInt(Sql("SELECT COUNT(*) FROM tblIndicatorDefinition WHERE POS = @p0", pos))
        ' Names present before the run are kept, so the Finally block deletes only the rows this
        ' test added.
        Dim names = CStr(Sql("SELECT COALESCE(GROUP_CONCAT(IndicatorName), '') FROM tblIndicatorDefinition WHERE POS = @p0", pos)).Split(","c)
        Dim box As TextBox = Nothing
        Ui.Messages.Clear()
        Try
            Ui.Run(Sub()
                       ' The box is read on the UI thread before PEPVariables runs. Its TabIndex
                       ' is what the test expects as the stored IndicatorID.
                       box = Forms.frmPEP.PEP01_1M
                       ModVariable_Definition.PEPVariables()
                   End Sub)
            Assert.Contains("Variable Definition successfully generated", Ui.Messages)
            Assert.Equal(box.TabIndex, CInt(Sql("SELECT IndicatorID FROM tblIndicatorDefinition WHERE IndicatorName = 'PEP01_1M' AND POS = @p0", pos)))
            Assert.True(CInt(Sql("SELECT COUNT(*) FROM tblIndicatorDefinition WHERE POS = @p0", pos)) > before + 20)
        Finally
            Dim added = CStr(Sql("SELECT COALESCE(GROUP_CONCAT(IndicatorName), '') FROM tblIndicatorDefinition WHERE POS = @p0", pos)).Split(","c)
            For Each n In added.Except(names)
                Sql("DELETE FROM tblIndicatorDefinition WHERE IndicatorName = @p0", n)
            Next
            ' Reloads the in-memory indicator table after the cleanup, so later tests see the rows
            ' as they were.
            Ui.Run(Sub() ModVariables.LoadTable(ModConnection.Dataset_Facilities, "tblIndicatorDefinition", "SELECT * FROM tblIndicatorDefinition", "IndicatorName"))
        End Try
    End Sub

    <Fact>
    Public Sub Timer1TotalsAddUpTheFormsBoxes()
        MainForm.Refresh()
        ' The timer calls every sum whether or not the form is open: none may throw.
        Ui.Run(Sub()
                   ModCalculation.SumPMTCT() : ModCalculation.SumHTC() : ModCalculation.SumPE() : ModCalculation.SumCCS()
                   ModCalculation.SumKP() : ModCalculation.sumCovid() : ModCalculation.SumMC()
               End Sub)
        ' Each entry is "form.box=value". For "frmHTC.ACC_M1TO4=2", splitting at '.' gives frmHTC,
        ' and splitting at '.' and '=' gives ACC_M1TO4 as element 1.
        Dim boxes = {"frmHTC.ACC_M1TO4=2", "frmHTC.ACC_F1TO4=3", "frmPE.TBDeath_M1to4=4", "frmPE.ConfirmTO_M1to4=1", "frmPE.PE002=2", "frmPE.PE027=3", "frmCCS.FirstScreenNeg_15to19=5", "frmKP.PP_PREV_Known_M15to19=6",
                     "frmPMTCT.ANC2a_U20=1", "frmPMTCT.ANC2b_U20=2", "frmPMTCT.ANC2b_G20=4", "frmMC.VMMC_Surgical_15to19=7"}
        ' Expected sums of the inputs above, for example ACC_M1TO4 2 + ACC_F1TO4 3 = 5, ANC2a_U20
        ' 1 + ANC2b_U20 2 = 3, that 3 + ANC2b_G20 4 = 7, PE002 2 + PE027 3 = 5.
        Dim totals = {"frmHTC.ACC_TOTAL1TO4=5", "frmHTC.ACC_TOTAL=5", "frmPE.Death_M1to4=4", "frmPE.Death_Total=4", "frmPE.NetLoss_M1to4=5", "frmPE.NetLoss_Total=5", "frmPE.PE252=5", "frmCCS.FirstScreenNeg_Total=5", "frmCCS.Total_CCS_Screen=5",
                      "frmKP.PP_PREV_Known_MTotal=6", "frmPMTCT.ANC2Total1_U20=3", "frmPMTCT.ANC2Total1_Total=7", "frmPMTCT.ANC2b_Total=6",
                      "frmMC.VMMC_Surgical_Total=7"}
        Dim box = Function(s As String) CType(Member(Member(Forms, s.Split("."c)(0)), s.Split("."c, "="c)(1)), TextBox)
        Try
            Ui.Run(Sub()
                       For Each b In boxes
                           box(b).Text = b.Split("="c)(1)
                       Next
                   End Sub)
            ' The totals are filled by the timer, not by the text changes, so the test must wait
            ' before reading them.
            Threading.Thread.Sleep(500) ' a few ticks of ParentForm.Timer1
            Ui.Run(Sub()
                       For Each t In totals
                           ' Whole "name=value" strings are compared, so a failing assertion names
                           ' the box as well as its value.
                           Assert.Equal(t, t.Split("="c)(0) & "=" & box(t).Text)
                       Next
                   End Sub)
        Finally
            ' The inputs are cleared, so later tests start with empty boxes and unchanged totals.
            Ui.Run(Sub()
                       For Each b In boxes
                           box(b).Text = ""
                       Next
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub RightsComeFromTblUserAccess()
        MakeUser("j7user", "j7pass1", "Enabled", 3) ' Can Add HTC Report
        Try
            LogInAs(Session.Server, "j7user", "j7pass1")
            Assert.True(ModUser.UserAllowedTo(ModUser.CanAddHTCReport))
            Assert.False(ModUser.UserAllowedTo(ModUser.CanAddCTCReport))
            OpenFromList(MainForm.ListView4, "CTC")
            Ui.Messages.Clear()
            ' Saving on the CTC page as a user without the CTC right must give only the refusal
            ' message.
            Ui.Run(Sub() MainForm.cmdSave.PerformClick())
            Assert.Equal({"You are not allowed to Add/Edit Care and Treatment report for this facility, Contact your regional M&E officer for approval"}, Ui.Messages.ToArray)
        Finally
            Ui.Run(Sub() MainForm.TabControl1.TabPages.Clear())
            LogInAsAdmin()
            DropUser("j7user")
        End Try
        ' Checked after LogInAsAdmin: the administrator has the right that j7user lacked.
        Assert.True(ModUser.UserAllowedTo(ModUser.CanAddCTCReport)) ' administrator
    End Sub

    <Fact>
    Public Sub DataEntryFreezesOnceTheLatestEndDateHasPassed()
        Dim rows As New DataTable
        ' The current end dates are read straight from the database before any change, so the
        ' Finally block can restore each quarter's EndDate.
        Using da As New SqlClient.SqlDataAdapter("SELECT StatusQuarter, EndDate FROM tblDataEntryStatus", "Data Source=127.0.0.1,51922;Initial Catalog=DatastoreV1;uid=sa;password=x;Encrypt=yes;TrustServerCertificate=true")
            da.Fill(rows)
        End Using
        Session.LogIn()
        Try
            ' Every quarter is moved into the past, and J7Q1 is added with a later end date. J7Q1
            ' is then the latest quarter, and UserSettings reads these rows while they are in
            ' place.
            Sql("UPDATE tblDataEntryStatus SET EndDate = @p0", New Date(2000, 1, 1))
            Sql("INSERT INTO tblDataEntryStatus (StatusQuarter, EndDate) VALUES ('J7Q1', @p0)", New Date(2001, 6, 30))
            Ui.Run(Sub() ModUser.UserSettings())
        Finally
            Sql("DELETE FROM tblDataEntryStatus WHERE StatusQuarter = 'J7Q1'")
            For Each r As DataRow In rows.Rows
                Sql("UPDATE tblDataEntryStatus SET EndDate = @p0 WHERE StatusQuarter = @p1", r("EndDate"), r("StatusQuarter"))
            Next
        End Try
        ' Asserted after the rows were restored, so the frozen state and StatusQuarter are what
        ' the earlier UserSettings call kept, not a fresh read.
        Assert.True(ModUser.DataEntryFrozen())
        Assert.Equal("J7Q1", ModUser.StatusQuarter)
        Assert.Equal("Data Entry: Frozen", MainForm.DataEntryStatus.Text)
        Ui.Messages.Clear()
        Ui.Run(Sub() MainForm.cmdDelete.PerformClick())
        Assert.Equal({"Data entry is currently frozen"}, Ui.Messages.ToArray)

        ' Running UserSettings again reads the restored end dates, and the test expects them to
        ' leave data entry open.
        Ui.Run(Sub() ModUser.UserSettings())
        Assert.False(ModUser.DataEntryFrozen())
        Assert.Equal("Data Entry: Open", MainForm.DataEntryStatus.Text)
    End Sub

    <Fact>
    Public Sub StoredQueryExpandsTheStoredQueriesItNames()
        Sql("DELETE FROM tblQueryRef WHERE QueryID LIKE 'J7%'")
        ' J7_OUTER names {J7_INNER}, which is stored, and {NotStored}, which is not. Only the
        ' stored name may be replaced by its text.
        Sql("INSERT INTO tblQueryRef (QueryID, Category, ID, Description, QueryText) VALUES ('J7_INNER', 'Test', 0, '', 'SELECT URSID FROM tblFacilities'), " &
            "('J7_OUTER', 'Test', 0, '', 'SELECT COUNT(*) FROM ({J7_INNER}) AS A WHERE {NotStored}')")
        Dim text As String = Nothing
        Session.LogIn()
        Try
            Ui.Run(Sub()
                       ' Loaded after the insert, so the two J7 queries are in memory when the
                       ' expansion looks them up.
                       ModVariables.LoadQuery()
                       ModDataReview.loopCounter = 0
                       text = ModVariables.QueryIndicator_Parameter("J7_OUTER")
                   End Sub)
            Assert.Equal("SELECT COUNT(*) FROM (SELECT URSID FROM tblFacilities) AS A WHERE {NotStored}", text)
        Finally
            Sql("DELETE FROM tblQueryRef WHERE QueryID LIKE 'J7%'")
            ' Reloaded after the delete, so the J7 queries are not left in memory for other tests.
            Ui.Run(Sub() ModVariables.LoadQuery())
        End Try
    End Sub
End Class
