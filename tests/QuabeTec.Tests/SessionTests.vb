Imports QuabeTec

' Log in to each server choice, log out / switch user, change password, re-connect, open and close
' the list views' forms, and the login rules: wrong password, disabled account, a
' password under 6 characters.
Public Class SessionTests
    ''' <summary>
    ''' Restores whatever Ui.Answer the caller had set, because Session.LogIn sets it to Nothing
    ''' after its own first login. When the main form is already visible, LogIn returns at once and
    ''' the answer is not touched.
    ''' </summary>
    Friend Shared ReadOnly Property MainForm As ParentForm
        Get
            Dim answer = Ui.Answer ' kept over the first login
            Session.LogIn()
            Ui.Answer = answer
            Return CType(Session.Main, ParentForm)
        End Get
    End Property

    ' Shows the login form over the program (as logout does) and connects with these values.
    Friend Shared Sub LogInAs(server As String, user As String, password As String)
        ' Session.Login reads Session.Server when it fills the form, so the server is swapped in
        ' for this one dialog and put back in Finally, even when the dialog or an assertion
        ' throws.
        Dim keep = Session.Server
        ' Makes sure the program runs and the main form exists before the login dialog is shown.
        ' On a first login this runs with admin and the server still held in keep.
        Session.LogIn()
        Session.Server = server
        Ui.Answer = Function(f) Session.Login(f, user, password)
        Threading.Thread.Sleep(300) ' lets Ui's watcher see the login form closed since its last use
        Try
            ' ShowDialog blocks inside Ui.Run until the answer set above has filled the form from
            ' the My.Forms default instance and pressed Connect.
            Ui.Run(Sub() QuabeTec.My.MyProject.Forms.frmSQLSever.ShowDialog())
        Finally
            Ui.Answer = Nothing
            Session.Server = keep
        End Try
    End Sub

    ''' <summary>
    ''' The tests call this in Finally, so the next test starts from an admin session on the default
    ''' server.
    ''' </summary>
    Friend Shared Sub LogInAsAdmin()
        LogInAs(Session.Server, "admin", "admin123")
    End Sub

    ' Selects the entry and double-clicks it as a user does.
    Friend Shared Sub OpenFromList(lv As ListView, key As String)
        ' Runs on the UI thread through Ui.Run. Clearing the selection first leaves only this
        ' entry selected when the double-click handler runs, and lv.Items(key) finds the entry by
        ' the item's Name.
        Ui.Run(Sub()
                   lv.SelectedItems.Clear()
                   lv.Items(key).Selected = True
                   Raise(lv, "OnDoubleClick")
               End Sub)
    End Sub

    ' Raises a control's event (OnClick, OnDoubleClick) as a mouse click does.
    Friend Shared Sub Raise(c As Control, method As String)
        ' OnClick and OnDoubleClick are protected on Control, so they are found by reflection with
        ' the NonPublic and Instance flags. A name that does not exist gives Nothing from
        ' GetMethod, and the Invoke call then throws.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Runs one statement against the SQL Server stand-in with @p0, @p1 ... and returns the first value.
    Friend Shared Function Sql(text As String, ParamArray values() As Object) As Object
        ' Sends the statement to FieldTests.Sql with the database name DatastoreV1, passing the
        ' values on in order as @p0, @p1 and so on.
        Return FieldTests.Sql("DatastoreV1", text, values)
    End Function

    ' A user of type User in Region Two with the given rights (tblAccessType.AccessID).
    Friend Shared Sub MakeUser(name As String, password As String, status As String, ParamArray rights() As Integer)
        ' Dropping first lets a test re-create a user that an earlier run left behind. The
        ' password is stored encoded by frmChangePassword.EncodePassword together with the user
        ' name, and @p0 fills both UserName and FullName.
        DropUser(name)
        Sql("INSERT INTO tblUser (UserName, [Password], Status, StaffID, FullName, UserType, RegName) VALUES (@p0, @p1, @p2, 0, @p0, 'User', 'Region Two')",
            name, frmChangePassword.EncodePassword(name, password), status)
        ' Each right becomes one tblUserAccess row, so with no rights given the user has no access
        ' rows.
        For Each r In rights
            Sql("INSERT INTO tblUserAccess (UserName, AccessID) VALUES (@p0, @p1)", name, r)
        Next
    End Sub

    ''' <summary>
    ''' Deletes the user and the user's access rows; a name that does not exist deletes nothing.
    ''' </summary>
    Friend Shared Sub DropUser(name As String)
        Sql("DELETE FROM tblUser WHERE UserName = @p0", name)
        Sql("DELETE FROM tblUserAccess WHERE UserName = @p0", name)
    End Sub

    <Fact>
    Public Sub LoginReachesEachServerChoice()
        ' Points the three SQL Server settings and the two MySQL settings at local addresses, so
        ' every server choice on the login form reaches the same local databases.
        For Each s In {"PublicServerIP", "LocalServerIP", "DataAnalysisServer"}
            QuabeTec.My.MySettings.Default(s) = "127.0.0.1,51922"
        Next
        QuabeTec.My.MySettings.Default("PublicServerIP_mysql") = "127.0.0.1;Port=3306"
        QuabeTec.My.MySettings.Default("LocalServerIP_mysql") = "127.0.0.1;Port=3306"
        Try
            ' Each entry pairs the text typed into the server box with the ConnectedTo name
            ' expected after login. For example, "Remote Central Server|Central Database Server"
            ' splits into p(0), which is typed, and p(1), which is expected. A raw address is
            ' expected to report Central Database Server.
            For Each choice In {"My PC|My PC", "Remote Central Server|Central Database Server", "Local Central Server|Local Central Database Server",
                                "Data Analysis|Data Analysis Bagamoyo", "127.0.0.1,51922|Central Database Server"}
                Dim p = choice.Split("|"c)
                ' Reset before each login, so the assertion below proves that this login granted
                ' access and not an earlier one.
                ModUser.AllowUserAccess = False
                LogInAs(p(0), "admin", "admin123")
                Assert.True(ModUser.AllowUserAccess, p(0))
                Assert.Equal(p(1), ModAllPrograms.ConnectedTo)
                ' Only the two Central Server choices end with that text. For these the MySQL
                ' connection is also opened, checked against the tas database, and closed again
                ' before the next choice.
                If p(0).EndsWith("Central Server") Then
                    Ui.Run(Sub() ModTAS.Mysqlconnection1())
                    Assert.Equal(ConnectionState.Open, ModConnection.HSESDB_mysql.State)
                    Assert.Equal("tas", ModConnection.HSESDB_mysql.Database)
                    ModConnection.HSESDB_mysql.Close()
                End If
            Next
        Finally
            ' Returns to an admin login on the default server, whichever choice the loop stopped
            ' on.
            LogInAsAdmin()
        End Try
    End Sub

    <Fact>
    Public Sub LoginRefusesAWrongPasswordAndADisabledAccount()
        ' The account exists with the right password but with Status Disabled, so only the status
        ' check can refuse it.
        MakeUser("j7off", "j7pass1", "Disabled")
        Try
            ' Cleared first so the list holds exactly the two refusal messages, in the order of
            ' the two logins.
            Ui.Messages.Clear()
            LogInAs(Session.Server, "admin", "wrong123")
            LogInAs(Session.Server, "j7off", "j7pass1")
            Assert.Equal({"User Name or Password is incorrect", "User Account is Disabled, Please contact your region M & E officer/Manager for approval"}, Ui.Messages.ToArray)
            ' Neither refused login replaces the current user, so the admin session from before
            ' stays.
            Assert.Equal("admin", ModUser.CurrentUser.UserName)
        Finally
            LogInAsAdmin()
            DropUser("j7off")
        End Try
    End Sub

    <Fact>
    Public Sub LogoutOpensTheLoginFormForAnotherUser()
        MakeUser("j7user", "j7pass1", "Enabled", 3)
        ' Count taken before logout; the later assertion checks that exactly one Logout record was
        ' added for admin.
        Dim logouts = CInt(Sql("SELECT COUNT(*) FROM tblLogRecordUser WHERE UserName = 'admin' AND Operation = 'Logout'"))
        Try
            ' Pressing cmdLogout brings up the login form, and this answer fills it with the new
            ' user's account.
            Ui.Answer = Function(f) Session.Login(f, "j7user", "j7pass1")
            Ui.Run(Sub() MainForm.cmdLogout.PerformClick())
            Assert.Equal("j7user", ModUser.CurrentUser.UserName)
            Assert.Equal(logouts + 1, CInt(Sql("SELECT COUNT(*) FROM tblLogRecordUser WHERE UserName = 'admin' AND Operation = 'Logout'")))
            Assert.True(MainForm.ListView4.Items.Count > 0)
            Threading.Thread.Sleep(300) ' Timer1 shows the user's name
            Assert.Equal("j7user", MainForm.LabelUserName.Text)
        Finally
            Ui.Answer = Nothing
            LogInAsAdmin()
            DropUser("j7user")
        End Try
    End Sub

    <Fact>
    Public Sub ShortPasswordBlocksSaveDeleteLogoutUntilChanged()
        ' A five-character password falls under the six-character minimum.
        MakeUser("j7short", "abc12", "Enabled")
        Try
            LogInAs(Session.Server, "j7short", "abc12")
            Assert.Equal("j7short", ModUser.CurrentUser.UserName)
            ' Counts how often the change-password form appears. The answer closes the form
            ' unchanged, so each button press returns.
            Dim opened = 0
            Ui.Answer = Function(f)
                            If TypeOf f Is frmChangePassword Then opened += 1 : f.Close()
                            Return True
                        End Function
            Ui.Messages.Clear()
            Ui.Run(Sub()
                       MainForm.cmdSave.PerformClick()
                       MainForm.cmdDelete.PerformClick()
                       MainForm.cmdLogout.PerformClick()
                   End Sub)
            ' Save, Delete and Logout each open the change-password form once and each shows its
            ' own message, in button order. The user stays logged in because the logout was
            ' refused.
            Assert.Equal(3, opened)
            Assert.Equal({"You are not allowed to save data using the default password", "You are not allowed to delete data using the default password",
                          "Change the default password before log out"}, Ui.Messages.ToArray)
            Assert.Equal("j7short", ModUser.CurrentUser.UserName)

            ' The user changes it in the form that opens.
            Ui.Answer = Function(f)
                            Dim d = TryCast(f, frmChangePassword)
                            If d Is Nothing Then Return False
                            d.txtOldPassword.Text = "abc12"
                            d.txtNewPassword.Text = "j7pass2"
                            d.txtConfirmPassword.Text = "j7pass2"
                            d.cmdOk.PerformClick()
                            Return True
                        End Function
            ' This time the change-password form gets the old password and a confirmed
            ' seven-character new one, so the change is saved during this logout attempt.
            Ui.Run(Sub() MainForm.cmdLogout.PerformClick())
            ' The stored value must equal the new password encoded under the same user name, just
            ' as MakeUser stored the old one.
            Assert.Equal(frmChangePassword.EncodePassword("j7short", "j7pass2"), Sql("SELECT [Password] FROM tblUser WHERE UserName = 'j7short'"))
            Assert.Contains("Your password has been changed", Ui.Messages)
            ' Logging in with the new password shows that the stored encoding matches what the
            ' login check expects.
            LogInAs(Session.Server, "j7short", "j7pass2")
            Assert.Equal("j7short", ModUser.CurrentUser.UserName)
        Finally
            Ui.Answer = Nothing
            LogInAsAdmin()
            DropUser("j7short")
        End Try
    End Sub

    <Fact>
    Public Sub ReconnectOpensTheChosenServer()
        ' Both reconnect settings point at the local host; the connection that results is then
        ' expected to reach the server at port 51922.
        QuabeTec.My.MySettings.Default("ReconnectRemoteServer") = "127.0.0.1"
        QuabeTec.My.MySettings.Default("ReconnectLocalServer") = "127.0.0.1"
        Try
            ' Not "Local Central Server": its Ping of the setting passes alone, but once the other forms
            ' have been opened in this process, Mono's Ping ends the test process (SIGTERM).
            For Each choice In {"Remote Central Server"}
                Ui.Answer = Function(f)
                                Dim d = TryCast(f, frmServer2)
                                If d Is Nothing Then Return False
                                d.txtServer.Text = choice
                                d.cmdReconnect.PerformClick()
                                If d.Visible Then d.Close()
                                Return True
                            End Function
                ' Closed first, so the Open state asserted afterwards comes from the reconnect and
                ' not from the earlier session.
                ModConnection.HSESDB.Close()
                OpenFromList(MainForm.ListView1, "frmServer2")
                Assert.Equal(ConnectionState.Open, ModConnection.HSESDB.State)
                Assert.Equal("127.0.0.1,51922", ModConnection.HSESDB.DataSource)
                ' The reconnect uses the Datastore catalog, not DatastoreV1, which the Sql helper
                ' reads.
                Assert.Contains("Initial Catalog=Datastore;", ModConnection.HSESDB.ConnectionString)
            Next
        Finally
            Ui.Answer = Nothing
            LogInAsAdmin()
        End Try
    End Sub

    <Fact>
    Public Sub EachListEntryOpensItsForm()
        Dim shown As New List(Of String)
        ' Every form handed to the answer is recorded by type name and closed at once, so each
        ' list entry returns control to the loop.
        Ui.Answer = Function(f)
                        shown.Add(f.GetType().Name)
                        f.Close()
                        Return True
                    End Function
        Try
            For Each lv In {MainForm.ListView1, MainForm.ListView2, MainForm.ListView3, MainForm.ListView4}
                For Each key In lv.Items.Cast(Of ListViewItem).Select(Function(i) i.Name).ToList
                    ' Left out: copying to the local datafile (OfflineTests), the chart form, whose Chart control
                    ' Mono does not implement (Chart.BeginInit throws NotImplementedException), and the indicator
                    ' registration, which opens no form (ReportTests).
                    If key = "ImportUserSettings" Or key = "frmCustomGraph" Or key = "IndicatorDefinitions" Then Continue For
                    Dim before = shown.Count
                    OpenFromList(lv, key)
                    Threading.Thread.Sleep(300) ' lets Ui's watcher see the dialog closed: the wizards share one form
                    ' An entry either opens a tab page named after its key, which must become the
                    ' selected tab and host a Form, or shows a form that must have raised the
                    ' shown count.
                    If MainForm.TabControl1.TabPages.ContainsKey(key) Then
                        Assert.Equal(key, MainForm.TabControl1.SelectedTab.Name)
                        Assert.IsAssignableFrom(Of Form)(MainForm.TabControl1.SelectedTab.Controls(0))
                    Else
                        Assert.True(shown.Count > before, key)
                    End If
                Next
            Next
            ' Expects 21 tab pages still open once every entry has been tried.
            Assert.Equal(21, MainForm.TabControl1.TabPages.Count)
        Finally
            Ui.Answer = Nothing
            ' Clears the tabs so later tests start with an empty tab control.
            Ui.Run(Sub() MainForm.TabControl1.TabPages.Clear())
        End Try
    End Sub

    <Fact>
    Public Sub CloseTabsAndCollapseTheMenu()
        ' PSG is opened last, so with No answered below, the first close removes only PSG and
        ' leaves PE.
        OpenFromList(MainForm.ListView4, "PE")
        OpenFromList(MainForm.ListView4, "PSG")
        Try
            Ui.MsgAnswer = DialogResult.No ' "close all?" No: only the selected tab
            Ui.Run(Sub() Raise(MainForm.cmdClose, "OnClick"))
            Assert.Equal({"PE"}, MainForm.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Name).ToArray)
            Ui.Run(Sub() Raise(MainForm.cmdClose, "OnClick"))
            Assert.Equal(0, MainForm.TabControl1.TabPages.Count)
            ' With the last tab closed, the tab control is hidden.
            Assert.False(MainForm.TabControl1.Visible)

            ' cmdCollapse toggles the left panel, so two presses bring it back.
            Ui.Run(Sub() MainForm.cmdCollapse.PerformClick())
            Assert.True(MainForm.SplitContainer1.Panel1Collapsed)
            Ui.Run(Sub() MainForm.cmdCollapse.PerformClick())
            Assert.False(MainForm.SplitContainer1.Panel1Collapsed)
        Finally
            ' Restores Yes as the message-box answer and shows the panel again in case an
            ' assertion failed while it was collapsed.
            Ui.MsgAnswer = DialogResult.Yes
            Ui.Run(Sub() MainForm.SplitContainer1.Panel1Collapsed = False)
        End Try
    End Sub
End Class
