''' <summary>
''' Turns the chosen server label into a host name, which comes from settings, is Localhost, or is
''' the typed text. It then builds a SQL Server connection string to Datastore on port 51922 and
''' reopens the shared HSESDB connection with it. If the connection opens, the form closes; if not,
''' a message is shown and the form stays open.
''' </summary>
Public Class frmServer2
    Private Sub cmdReconnect_Click(sender As System.Object, e As System.EventArgs) Handles cmdReconnect.Click
        Dim sname As String
        ' In Visual Basic an empty string equals Nothing, so a blank box is rejected here.
        If txtServer.Text = Nothing Then
            MsgBox("Please specifiy Name of the server/IP adrress", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If txtServer.Text = "Remote Central Server" Then
            sname = My.Settings.ReconnectRemoteServer
        ElseIf txtServer.Text = "Local Central Server" Then
            sname = My.Settings.ReconnectLocalServer
            ' Only the local server is pinged before connecting; all other choices go straight to
            ' Open.
            If My.Computer.Network.IsAvailable Then
                If My.Computer.Network.Ping(sname) = False Then
                    MsgBox("The server cannot be contacted, Check if you are connected to local area network in Dar office", MsgBoxStyle.Information, "Server not found")
                    Exit Sub
                End If
            Else
                MsgBox("Make sure you are connected to the local area network in Dar office", MsgBoxStyle.Information, "Connection failed")
                Exit Sub

            End If

        ElseIf txtServer.Text = "My PC" Then
            sname = "Localhost"
        Else
            sname = txtServer.Text

        End If
        connString = "Data Source=" & sname & ",51922;Initial Catalog=Datastore; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='sa';password = '<DB_PASSWORD>'"
        ' A connection's string cannot be changed while it is open, so it is closed first.
        If HSESDB.State = ConnectionState.Open Then
            HSESDB.Close()
        End If
        HSESDB.ConnectionString = connString

        Try
            HSESDB.Open()
            Me.Close()
        Catch exp As Exception

            If HSESDB.State <> ConnectionState.Open Then

                MsgBox("The database server in not found make sure you have selected the correct server name", MsgBoxStyle.Information, "Server not found")
                Exit Sub

            End If

        End Try

    End Sub
End Class
