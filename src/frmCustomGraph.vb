''' <summary>
''' On load, this form reads the first five TotalSum rows through the shared HSESDB connection and
''' draws them in Chart1, with one series for each distinct IndGroup value.
''' </summary>
Public Class frmCustomGraph
    Private Sub frmCustomGraph_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loaddata(Chart1)
    End Sub
    Private Sub loaddata(ByVal chart1 As System.Windows.Forms.DataVisualization.Charting.Chart)
        Dim databaseName As String
        Dim connString As String
        Dim query As String
        Dim sqlcmmd As SqlClient.SqlCommand
        databaseName = "data\chartdata.mdb"
        connString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source=" & databaseName
        'Displaying the retrieved results in the chart
        query = "SELECT TOP (5) OrderByQuarter,  URSID,  Region, District, Facility,  Report,  ReportYear, 
                   Value,  Period, Frequency, IndGroup, Age, Sex
FROM     TotalSum;"
        sqlcmmd = New SqlClient.SqlCommand(query, HSESDB)
        If HSESDB.State = ConnectionState.Closed Then sqlcmmd.Connection.Open()
        Dim rdr As SqlClient.SqlDataReader
        ' CloseConnection ties HSESDB to the reader, so closing rdr also closes the connection.
        rdr = sqlcmmd.ExecuteReader(CommandBehavior.CloseConnection)
        ' Period gives each point's X value and Value gives its Y value and label; for example,
        ' five rows that span two IndGroup values give two series.
        chart1.DataBindCrossTable(rdr, "IndGroup", "Period", "Value", "Label=Value")

        rdr.Close()
        HSESDB.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    Private Sub cmdCopy_Click(sender As Object, e As EventArgs) Handles cmdCopy.Click

    End Sub
End Class
