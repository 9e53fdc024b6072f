''' <summary>
''' Reopens the shared HSESDB_mysql connection with connString_mysql, closing it first if it is
''' already open; a failed open is reported in three message boxes and not rethrown.
''' </summary>
Module ModTAS

    Public Sub Mysqlconnection1()

        If HSESDB_mysql.State() = ConnectionState.Open Then HSESDB_mysql.Close()

        HSESDB_mysql.ConnectionString = connString_mysql
        Try
            HSESDB_mysql.Open()
        Catch ex As Exception
            ' The messages appear only if the exception left the connection unopened, so callers
            ' must check its state themselves.
            If (HSESDB_mysql.State <> ConnectionState.Open) Then
                MsgBox("TAS database server in not found make sure you have selected the correct server name", MsgBoxStyle.Information, "Server not found")
                MsgBox(Err.Description)
                MsgBox(ex.Message)
                Exit Sub
            End If

        End Try

    End Sub

End Module
