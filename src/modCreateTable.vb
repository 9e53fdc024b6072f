''' <summary>
''' Rebuilds the tblSetupAgeGroup table in the database at dbpath from Dataset_Facilities'
''' tblSetupAgeGroup1 table. It takes the create script from the FineAgeID=99 rows, drops the old
''' table, recreates it, then copies the in-memory rows in through an ADODB recordset.
''' </summary>
Module ModCreateTable
    Dim createTableQuery As String
    Dim dt1 As DataTable = Dataset_Facilities.Tables("tblSetupAgeGroup1")
    Dim rows() As DataRow = Dataset_Facilities.Tables("tblSetupAgeGroup1").Select("FineAgeID=99")
    Dim sSQL As Object = "Select * from tblSetupAgeGroup"
    Public Sub CreateAndUpdateAgeGroup(dbpath As String)
        ' If several rows match, the last script wins.
        For Each row As DataRow In rows
            createTableQuery = row.Item("CreateScript")
        Next

        Dim rs As New ADODB.Recordset
        Dim cn As New ADODB.Connection
        If ConnectDatabase2(cn, dbpath) = False Then
            MsgBox("Error: Connecting Database", vbExclamation, "Wrong database")
            Exit Sub
        End If
        ' Errors are ignored so that a missing table does not stop the rebuild.
        Try
            Dim str1 = "Delete from tblSetupAgeGroup"
            cn.Execute(str1)

            Dim str2 = "DROP TABLE tblSetupAgeGroup"
            cn.Execute(str2)
        Catch ex As Exception

        End Try


        Try
            cn.Execute(createTableQuery)

            If ConnectRS(cn, rs, sSQL, True) Then
                For Each dr As DataRow In dt1.Rows
                    rs.AddNew()
                    ' Copies every column but the last, matching the fields by name.
                    For t = 0 To dt1.Columns.Count - 2
                        rs.Fields(dt1.Columns(t).ColumnName).Value = dr(dt1.Columns(t).ColumnName)
                    Next
                    rs.Update()
                Next
            End If
        Finally
            If rs.State <> ADODB.ObjectStateEnum.adStateClosed Then rs.Close()
            If cn.State <> ADODB.ObjectStateEnum.adStateClosed Then cn.Close()
        End Try


    End Sub


End Module
