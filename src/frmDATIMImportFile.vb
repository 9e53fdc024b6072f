' Builds a DATIM import workbook and updates a database table for one project and reporting
' period. cmdOk_Click checks that a project, usage, quarter and year are chosen, turns the quarter
' and year into a period code, and passes that code with the project name to DATIMImport.
' DATIMImport runs the FinalImport query, writes its rows under a header row into a new Excel
' worksheet, and then reuses the same query as the source of a MERGE into DATIM_Export. The
' ComboUse selection decides which query shape both steps use, and both steps go through the
' HSESDB connection.
Imports System.Data.SqlClient
Public Class frmDATIMImportFile
    Public progCounter As Integer
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Dim strQuarter As String
        Dim strPeriod As String
        If ComboProjectName.Text = "" Then
            MsgBox("Select Project Name")
            Exit Sub
        End If

        If ComboUse.Text = "" Then
            MsgBox("Select Usage")
            Exit Sub
        End If

        If ComboQuarter.Text = "" Or comboYear.Text = "" Then
            MsgBox("Select Reporting Quarter and year")
            Exit Sub
        End If
        ' Maps the quarter label to its code so that the period reads as year followed by quarter.
        If ComboQuarter.Text = "Jan-Mar" Then
            strQuarter = "Q1"
        ElseIf ComboQuarter.Text = "Apr-Jun" Then
            strQuarter = "Q2"
        ElseIf ComboQuarter.Text = "Jul-Sep" Then
            strQuarter = "Q3"
        ElseIf ComboQuarter.Text = "Oct-Dec" Then
            strQuarter = "Q4"
        End If


        ' Val keeps only the numeric year, so year "2023" with "Apr-Jun" gives "2023Q2".
        strPeriod = Val(comboYear.Text) & strQuarter
        Dim strProjectName As String = ComboProjectName.Text

        MsgBox(strPeriod)
        DATIMImport(strPeriod, strProjectName)

    End Sub

    ''' <summary>
    ''' Exports the query result to Excel, then merges the same rows into DATIM_Export; a Nothing
    ''' Period or ProjectName is sent as empty text.
    ''' </summary>
    Sub DATIMImport(ByVal Period As String, ByVal ProjectName As String)

        Dim ds As New DataSet
        Dim strSql As String

        Dim xlApp As Microsoft.Office.Interop.Excel.Application
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        xlApp = CreateObject("Excel.Application")
        xlWorkSheet = xlApp.Workbooks.Add().Worksheets(1)
        ' Any other usage joins ward facility data on the org unit and keeps only rows whose value
        ' is zero or more.
        If ComboUse.Text = "DATIM Import" Then
            strSql = "Select * from [dbo].[FinalImport](@Period,@ProjectName)"
        Else
            strSql = "Select * from [dbo].[FinalImport](@Period,@ProjectName)  AS A left join [dbo].[tblFacilities_Wards] AS B on  A.orgunituid=B.OrgUnit where A.value>=0"
        End If
        
        ds.Clear()
        Dim adp0 As New SqlDataAdapter(strSql, HSESDB)
        adp0.SelectCommand.Parameters.AddWithValue("@Period", If(Period, ""))
        adp0.SelectCommand.Parameters.AddWithValue("@ProjectName", If(ProjectName, ""))
        ' A timeout of zero lets the query run without a time limit.
        adp0.SelectCommand.CommandTimeout = 0
        adp0.Fill(ds, "tblPivot")

        Dim dt As DataTable = ds.Tables("tblPivot")
        Dim NumRows As Integer
        NumRows = dt.Rows.Count
        frmImportExport.ProgressBar1.Maximum = NumRows

        ' 1,048,576 is the row limit of an Excel worksheet; because the sub exits here, a larger
        ' result also skips the merge.
        If NumRows > 1048576 Then
            MsgBox("Maximum row reached and excel cannot handle", MsgBoxStyle.Information, "Information")
            xlApp.DisplayAlerts = False
            xlApp.Quit()
            Exit Sub
        End If
        ProgressBar1.Maximum = dt.Rows.Count
        ProgressBar1.Value = 0
        If dt.Rows.Count > 0 Then
            Dim total_rows_1 As Integer = dt.Rows.Count
            Dim total_columns_1 As Integer = dt.Columns.Count - 1

            ' Row 0 holds the column names and data starts at row 1, so the array needs more rows
            ' than the data has.
            Dim result_array(total_rows_1 + 1, total_columns_1) As Object
            Dim num_row_1 As Integer = 0
            Dim num_column_1 As Integer
            ' This loop stops after its first pass, so it only writes the header, and only when
            ' there is at least one row.
            For Each dr In dt.Rows
                For num_column_1 = 0 To total_columns_1
                    result_array(num_row_1, num_column_1) = dt.Columns(num_column_1).ColumnName
                Next
                Exit For
            Next
            num_row_1 += 1
            For Each dr In dt.Rows
                For num_column_1 = 0 To total_columns_1
                    result_array(num_row_1, num_column_1) = dr(dt.Columns(num_column_1))
                Next
                num_row_1 += 1
            Next
            ' Writing the whole array in one Range assignment avoids a separate interop call for
            ' each cell.
            xlWorkSheet.Range("A1").Resize(result_array.GetUpperBound(0) + 1, result_array.GetUpperBound(1) + 1).Value = result_array
            xlWorkSheet.Cells.AutoFilter(1)
            xlWorkSheet.Cells.EntireColumn.AutoFit()
            MsgBox("DATIM Import file created successfully", MsgBoxStyle.Information, "DATIM Import")

            xlApp.Visible = True
        Else
            ' With no rows, Excel closes without prompts, but the merge below still runs.
            xlApp.DisplayAlerts = False
            xlApp.Quit()
        End If

        ' Wraps the export query as the MERGE source, so it needs the same parameters; rows are
        ' matched on five keys, new rows are inserted, matched rows take the source Value, and
        ' target rows missing from the source are deleted.
        strSql = "MERGE DATIM_Export AS Target
USING (" & strSql & ")	AS Source
ON Source.dataelementuid = Target.dataelementuid
AND Source.Period = Target.Period
AND Source.orgunituid = Target.orgunituid
AND Source.categoryoptioncombouid = Target.categoryoptioncombouid
AND Source.AttributeOptionCombo = Target.AttributeOptionCombo
WHEN NOT MATCHED BY Target THEN
    INSERT (dataelementuid,Period, orgunituid,categoryoptioncombouid,AttributeOptionCombo,Value) 
    VALUES (Source.dataelementuid,Source.Period, Source.orgunituid,Source.categoryoptioncombouid,Source.AttributeOptionCombo,Source.Value)
WHEN MATCHED THEN UPDATE SET
Target.Value = Source.Value
WHEN NOT MATCHED BY Source THEN
    DELETE;"

        Dim cmd0 As New SqlCommand(strSql, HSESDB)
        cmd0.Parameters.AddWithValue("@Period", If(Period, ""))
        cmd0.Parameters.AddWithValue("@ProjectName", If(ProjectName, ""))
        cmd0.CommandTimeout = 0
        ' The connection is opened only when it is closed; an open connection is reused as it is.
        If HSESDB.State = ConnectionState.Closed Then HSESDB.Open()
        cmd0.ExecuteNonQuery()
        MsgBox("Done")

    End Sub


End Class
