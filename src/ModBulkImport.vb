Imports System.Data.SqlClient

Module ModBulkImport


    ''' <summary>
    ''' Replaces local AllDataValue rows with the source server's rows for the same filter. It opens
    ''' a reader on the source, deletes the matching local rows inside a transaction, and
    ''' bulk-copies the reader into the local table before committing.
    ''' </summary>
    Sub InsertBulkData_Download()


        Dim LocalConnectionString As String = GetConnectionString()

        Dim SourceConnectionString As String = GetSorceConnectionString()

        Using SourceConnection As New SqlConnection(GetSorceConnectionString)
            SourceConnection.Open()

            ' Facilities, ReportingPeriod and POSID are spliced in as raw text, so each must
            ' already be a SQL list. The delete below uses the same three values, so the removed
            ' rows and the copied rows share one filter.
            Dim query As String = "SELECT * FROM AllDataValue where URSID IN (" & Facilities & ") and ReportPeriod IN (" & ReportingPeriod & ") and POS IN (" & POSID & ");"

            Dim sqlCmd As New SqlCommand(query, SourceConnection)
            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()


            Using LocalConnection As New SqlConnection(LocalConnectionString)
                LocalConnection.Open()
                Dim LocalTrans As SqlTransaction = LocalConnection.BeginTransaction()
                ' The delete and the bulk copy share LocalTrans. If WriteToServer throws, Commit
                ' is never reached and the delete stays uncommitted.
                Dim DelComm As New SqlCommand("Delete FROM AllDataValue where URSID IN (" & Facilities & ") and ReportPeriod IN (" & ReportingPeriod & ") and POS IN (" & POSID & ");", LocalConnection, LocalTrans)
                DelComm.ExecuteNonQuery()
                ' No column mappings are set, so columns map by position, and the source's SELECT
                ' * order must match the local table.
                Using bulkCopy As New SqlBulkCopy(LocalConnection, SqlBulkCopyOptions.Default, LocalTrans)
                    bulkCopy.DestinationTableName = "AllDataValue"
                    bulkCopy.WriteToServer(reader)
                    LocalTrans.Commit()


                    Try

                    Finally
                        ' This cleanup and the success message run only after Commit has returned.
                        reader.Close()
                        SourceConnection.Close()
                        LocalConnection.Close()
                        MsgBox("Data successfully imported to local data file")
                    End Try
                End Using
            End Using
        End Using
    End Sub

#Region "Connection String Functions"
    Private Function GetConnectionString() As String

        ' These two user names connect to the named SQL Express instance with a SQL login.
        ' Everyone else attaches DataStore.mdf from the application folder as a user instance.
        If CurrentUser.UserName = "admin122" Or CurrentUser.UserName = "admin" Then
            Return "Data Source=" & "Localhost\SQLEXPRESS,51933;Initial Catalog=DatastoreV1; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='sa';password = 'YOUR_PASSWORD'"

        Else
            Return "Data Source=.\SQLEXPRESS;AttachDbFilename= " & My.Application.Info.DirectoryPath & "\DataStore.mdf;Integrated Security=True;User Instance=True"
        End If

    End Function

    Private Function GetSorceConnectionString() As String

        Return "Data Source=" & Server & ";Initial Catalog=DataStoreV1; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='DataEntry';password = 'YOUR_PASSWORD'"

    End Function

    Private Sub Delete()

        Dim LocalConnectionString As String = GetConnectionString()



        Using conn As New SqlConnection(LocalConnectionString)
            conn.Open()

            ' The same filtered delete runs here without a transaction; ExecuteReader runs it and
            ' the reader is never read.
            Dim Comm As New SqlCommand("Delete FROM AllDataValue where URSID IN (" & Facilities & ") and ReportPeriod IN (" & ReportingPeriod & ") and POS IN (" & POSID & ");", conn)
            Comm.ExecuteReader()
        End Using
    End Sub
#End Region


End Module
