Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Public Class frmSQLSever
    Private Sub cmdConnect_Click(sender As Object, e As EventArgs) Handles cmdConnect.Click
        ' Each click first runs the update check, then copies the four server addresses from
        ' My.Settings into ModConnection, where the "Remote Central Server" and "Local Central
        ' Server" branches below read them.
        UpdateChecker.CheckForUpdates_Clean()
        ModConnection.PublicServerIP = My.Settings.PublicServerIP

        ModConnection.LocalServerIP = My.Settings.LocalServerIP

        ModConnection.PublicServerIP_mysql = My.Settings.PublicServerIP_mysql
        ModConnection.LocalServerIP_mysql = My.Settings.LocalServerIP_mysql

        ' In Visual Basic, comparing a string with Nothing treats Nothing as an empty string, so a
        ' blank text box fails these checks. The checks run for every server choice, including
        ' "Local DB", whose connection string ignores the typed user name and password.
        If txtServer.Text = Nothing Then
            MsgBox("Please specify Name of the server/IP adrress",
            MsgBoxStyle.Critical)
            Exit Sub
        ElseIf txtUserName.Text = Nothing Then
            MsgBox("Missing User name", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf txtPassword.Text = Nothing Then
            MsgBox("Missing password", MsgBoxStyle.Critical)
            Exit Sub
        End If

        'open the connection
        connString = ""
        ' "Local DB" attaches the two .mdf files found in the application folder to the local
        ' SQLEXPRESS instance with Windows authentication. connString feeds HSESDB and connString1
        ' feeds HSESDB_PatientLevel.
        If txtServer.Text = "Local DB" Then
            ServerName = "Local DB"
            connString = "Data Source=.\SQLEXPRESS;AttachDbFilename= " & My.Application.Info.DirectoryPath & "\DataStore.mdf;Integrated Security=True;User Instance=True"
            connString1 = "Data Source=.\SQLEXPRESS;AttachDbFilename= " & My.Application.Info.DirectoryPath & "\CTC2DataAnalysis.mdf;Integrated Security=True;User Instance=True"
            ConnectedTo = "Local Database"
        ElseIf txtServer.Text = "My PC" Then
            ServerName = "Central Server"
            ConnectedTo = "Central Database Server"
            Server = "Localhost\SQLEXPRESS,51922"
            ConnectedTo = "My PC"
            connString = "Data Source=" & Server & ";Initial Catalog=DatastoreV1; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='sa';password = '" & My.Settings.SaPassword & "'"
            connString1 = "Data Source=" & Server & ";Initial Catalog=CTC2DataAnalysis; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='sa';password = '" & My.Settings.SaPassword & "'"

        Else
            ServerName = "Central Server"
            ConnectedTo = "Central Database Server"
            If txtServer.Text = "Remote Central Server" Then
                Server = PublicServerIP
                Server_mysql = PublicServerIP_mysql

                ConnectedTo = "Central Database Server"
            ElseIf txtServer.Text = "Local Central Server" Then
                Server = LocalServerIP
                Server_mysql = LocalServerIP_mysql
                ConnectedTo = "Local Central Database Server"
                ' The "Local Central Server" choice stops here, before any connection is tried,
                ' when Windows reports no network.
                If My.Computer.Network.IsAvailable = False Then
                    MsgBox("Make sure you are connected to the local area network in Dar office", MsgBoxStyle.Information, "Connection failed")
                    Exit Sub
                End If


            ElseIf txtServer.Text = "Data Analysis" Then
                Server = My.Settings.DataAnalysisServer
                ConnectedTo = "Data Analysis Bagamoyo"
            ElseIf txtServer.Text = "My PC" Then
                Server = "Localhost\SQLEXPRESS,51922"
                ConnectedTo = "Your computer server"
            Else
                ' Any other text in the server box is used as the server name as it stands.
                Server = txtServer.Text
            End If

            connString = "Data Source=" & Server & ",51922;Initial Catalog=Datastore; Integrated Security=false; Packet Size=512; uid =" & txtUserName.Text & ";password = " & txtPassword.Text & ""
            connStringChangePassword = "Data Source=" & Server & ",51922;Initial Catalog=Datastore; Integrated Security=false; uid =" & txtUserName.Text & ";password = " & txtPassword.Text & ""
            connString = "Data Source=" & Server & ",51922;Initial Catalog=Datastore; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid =" & txtUserName.Text & ";password = " & txtPassword.Text & ""

            connString = "Data Source=" & Server & ",51922;Initial Catalog=DatastoreV1; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='sa';password = '" & My.Settings.SaPasswordCentral & "'"
            connString = "Data Source=" & Server & ";Initial Catalog=DatastoreV1; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='DataEntry';password = '" & My.Settings.DataEntryPassword & "'"
            connString1 = "Data Source=" & Server & ";Initial Catalog=CTC2DataAnalysis; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='sa';password = '" & My.Settings.SaPassword & "'"

            'Connection for MYSQL
            connString_mysql = "Data Source=" & Server_mysql & ";Initial Catalog=veltetec_lab; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='scm';password = '" & My.Settings.MysqlPassword & "'"

            connString_mysql = "Server=" & Server_mysql & ";Database=tas;Uid=scm;Pwd=" & My.Settings.MysqlPassword & ";SslMode=Preferred"

        End If
        ' ADO.NET does not allow ConnectionString to be changed on an open connection, so each
        ' connection is closed first when a previous attempt left it open.
        If HSESDB.State = ConnectionState.Open Then HSESDB.Close()
        HSESDB.ConnectionString = connString

        If HSESDB_PatientLevel.State = ConnectionState.Open Then HSESDB_PatientLevel.Close()
        HSESDB_PatientLevel.ConnectionString = connString1
        Try
            HSESDB.Open()
            HSESDB_PatientLevel.Open()
        Catch ex As Exception
            ' Only a failure of HSESDB ends the login. If just HSESDB_PatientLevel fails to open,
            ' the error is swallowed and the user lookup still goes ahead on HSESDB.
            If HSESDB.State <> ConnectionState.Open Then
                MsgBox("The database server in not found make sure you have selected the correct server name", MsgBoxStyle.Information, "Server not found")
                MsgBox(Err.Description)
                Exit Sub
            End If
        End Try
        Dim encrypted As String
        ' The stored password is the user name followed by the password, turned into a string of
        ' bits. The string starts as "01". For each character it appends that character's code in
        ' binary, then the first two characters of the string so far, which are always "01". For
        ' example, "A" (65) gives "01" & "1000001" & "01" = "01100000101".
        encrypted = "01"
        For Each c In txtUserName.Text & txtPassword.Text
            encrypted &= Convert.ToString(Asc(c), 2) & Mid(encrypted, 1, 2)
        Next

        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader
        Dim Rcount As Integer

        Dim _sqlstring As String
        _sqlstring = "SELECT * FROM tblUser WHERE UserName = @UserName and ([Password] COLLATE Latin1_General_CS_AS=@Password)"
        cmd = New SqlClient.SqlCommand
        cmd.Connection = HSESDB
        cmd.CommandText = _sqlstring
        cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
        cmd.Parameters.AddWithValue("@Password", encrypted)
        ' The table is checked for rows before the query runs. If tblUser in Dataset_Facilities is
        ' still empty after the fill, the login stops, because no account could match.
        DataAdapter_tblUser.FillSchema(Dataset_Facilities, SchemaType.Source, "tblUser")
        DataAdapter_tblUser.Fill(Dataset_Facilities, "tblUser")
        If Dataset_Facilities.Tables("tblUser").Rows.Count <= 0 Then
            MsgBox("There is no user account on your local datafile, please login to the Central Server to download user setting", MsgBoxStyle.Critical, "Missing user account")
            Exit Sub
        End If
        ' The user name and encoded password go in as parameters. The COLLATE clause makes the
        ' password comparison case-sensitive.
        dr = cmd.ExecuteReader 'Now execute query based on parameters
        Rcount = 0
        While dr.Read
            ' Any matching row whose Status is not "Enabled" aborts the login and closes both the
            ' reader and the connection.
            If dr("Status") <> "Enabled" Then
                MsgBox("User Account is Disabled, Please contact your region M & E officer/Manager for approval", MsgBoxStyle.Critical, "User Disabled")
                dr.Close()
                HSESDB.Close()
                Exit Sub
            End If
            Rcount = Rcount + 1
        End While
        ' Success needs exactly one matching row. Zero rows, or two or more, both lead to the
        ' "incorrect" message.
        If Rcount = 1 Then
            CurrentUser.UserName = txtUserName.Text
            ' CurrentUser keeps the encoded password, and UserPaswordEntry keeps the typed one.
            ' The connection is closed before UserSettings and the three loaders run, and the form
            ' closes before AllowUserAccess is set.
            CurrentUser.Password = encrypted
            cmd.Connection.Close()
            UserPaswordEntry = txtPassword.Text
            UserSettings()
            LoadCriteriadataset()
            LoadQuery()
            LoadItems()
            Me.Close()
            AllowUserAccess = True
        Else
            MsgBox("User Name or Password is incorrect")
            HSESDB.Close()
        End If


    End Sub

    ''' <summary>
    ''' Runs the same three loaders that a successful login calls, on the worker's background
    ''' thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        LoadCriteriadataset()
        LoadQuery()
        LoadItems()
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        ' Environment.Exit ends the whole process with exit code 0 at once, rather than just
        ' closing this form.
        Environment.Exit(0)
    End Sub
End Class
