Partial Public Class frmAPR
    Inherits Form

''' <summary>
''' Filled only by cmdSQL_Click, which clears it first, so the "TX_CURR" table holds just the latest
''' query's rows.
''' </summary>
Dim FunctionDataset As DataSet
    Private Sub RVSLT1_Ret_TextChanged(sender As Object, e As EventArgs) Handles RVSLT1_Ret.TextChanged
       
    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        ' The selected tab's name picks which layout panel goes to cmdPrintPage1; a tab with any
        ' other name prints nothing.
        Select Case tabcontrol_SAPR_APR.SelectedTab.Name
            Case "TX_TB"
cmdPrintPage1(TableLayoutPanel_TX_TB, -10, -10, TableLayoutPanel_TX_TB.Width + 5, TableLayoutPanel_TX_TB.Height + 5)

            Case "TB_PREV"
cmdPrintPage1(TableLayoutPanel_TB_PREV, -10, -10, TableLayoutPanel_TB_PREV.Width + 5, TableLayoutPanel_TB_PREV.Height + 5)

            Case "TX_NEW_CURR"
cmdPrintPage1(TableLayoutPanel_TX_NEW_CURR, -10, -10, TableLayoutPanel_TX_NEW_CURR.Width + 5, TableLayoutPanel_TX_NEW_CURR.Height + 5)

               
        End Select
    End Sub
    Private Function GetConnectionString() As String

        Dim ConnectionString As String

        ' Either listed user name gets the networked server on port 51922; any other user attaches
        ' DataStore.mdf from the application folder.
        If CurrentUser.UserName = "admin122" Or CurrentUser.UserName = "admin" Then

            ConnectionString = "Data Source=" & Server & ",51922" & ";Initial Catalog=CTC23Data; Integrated Security=False; Encrypt=yes;TrustServerCertificate=False; uid ='sa';password = '<password>';Connection Timeout=300"

        Else

            ConnectionString = "Data Source=.\SQLEXPRESS" & ";AttachDbFilename= " & My.Application.Info.DirectoryPath & "\DataStore.mdf" & ";Integrated Security=True;User Instance=True"

        End If
        Return ConnectionString
    End Function

    Private Sub cmdSQL_Click(sender As Object, e As EventArgs) Handles cmdSQL.Click
        Dim ConnectionString As String = GetConnectionString()

        ' The Using block closes and disposes the connection even if Fill throws.
        Using cn As SqlClient.SqlConnection = New SqlClient.SqlConnection(ConnectionString)
        cn.Open()
        ' Clearing before Fill keeps rows from an earlier click from piling up in "TX_CURR".
        FunctionDataset.Clear()
        ' The shared sSQL_tblAllDataValue field is overwritten, with the function's arguments
        ' fixed in the text.
        sSQL_tblAllDataValue = "Select T.* from [dbo].[fnGetTXCURR1]('2018-12-31','06010100',30) as T "

        Dim da As New SqlClient.SqlDataAdapter(sSQL_tblAllDataValue, cn)
            da.Fill(FunctionDataset, "TX_CURR")
        ' Shows only the number of rows returned, as a quick check of the query.
        MsgBox(FunctionDataset.Tables("TX_CURR").Rows.Count)

        End Using
    End Sub

    Private Sub Num_NewTB_NewART_MLT1_TextChanged(sender As Object, e As EventArgs) Handles Num_NewTB_NewART_MLT1.TextChanged

    End Sub

    Private Sub Den_mWRD_Screen_TextChanged(sender As Object, e As EventArgs) Handles Den_mWRD_Screen.TextChanged

    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The totals follow the entry boxes on every tick, as on frmLab.
        SumAPR()
    End Sub
End Class
