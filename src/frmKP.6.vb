' Builds MySQL queries that find each client's latest prevention visit in a chosen month, quarter
' or half-year, and flag whether the client had an earlier visit in a lookback window starting in
' October. The results are then either exported as detail rows to a new Excel workbook or written
' as per-indicator counts of clients with no earlier visit into the KVP panel controls. KVPQuery
' must run first, because it writes the query strings into form fields that ExportKVP and
' ExtractKVP then read. When no period is chosen it sets sSQL_KVPExport to Nothing, and both
' callers treat that as a signal to stop. The export button picks the export from the selected
' tab, and ImportDataTable turns whichever DataTable was filled into a header-plus-rows array for
' Excel.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Office.Interop

Partial Public Class frmKP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields hold the SQL from the last KVPQuery run; when no period is selected only
    ''' sSQL_KVPExport is reset, and the others keep their previous text.
    ''' </summary>
    Dim sSQL_KVP1 As String
    Dim sSQL_KVP2 As String
    Dim sSQL_KVP As String
    ''' <summary>
    ''' Holds the detail query and also serves as the success flag, since KVPQuery sets it to
    ''' Nothing when no period is selected.
    ''' </summary>
    Dim sSQL_KVPExport As String
    ''' <summary>
    ''' Read by ExportPrEP as the SQL it runs after PrEPQuery.
    ''' </summary>
    Dim sSQL_PrEPExport As String

    ''' <summary>
    ''' Turns the period in ComboQuater and the year in ComboYear into a reporting window from
    ''' StartDate to EndDate inclusive and a lookback window from strPreEndDate up to but not
    ''' including StartDate, then nests the queries: latest visit per client in the period, latest
    ''' visit per client in the lookback, their left join, and a per-indicator count of clients
    ''' whose lookback visit is null.
    ''' </summary>
    Private Sub KVPQuery()

        Dim StartDate, EndDate, strPreStartDate, strPreEndDate As String
        Dim xStartDate, xEndDate As Date
        ' Each case sets StartDate to the first day and EndDate to that day plus one (month),
        ' three (quarter) or six (half-year) months, minus one day; for year Y and "Feb", Y-03-01
        ' minus a day gives Y-02-28, or Y-02-29 in a leap year.
        Select Case ComboQuater.Text
            Case "Jan"
                ' Val returns a number, so the subtraction happens before & joins the text, giving
                ' the number Y-1 followed by "-10-01"; January to September look back from 1
                ' October of the previous year.
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-01-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Jan-Mar"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-01-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 3, xStartDate)), "yyyy-MM-dd")

            Case "Feb"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-02-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Mar"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-03-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Apr"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-04-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Apr-Jun"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-04-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 3, xStartDate)), "yyyy-MM-dd")

            Case "May"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-05-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Jun"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-06-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Jul"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-07-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Jul-Sep"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-07-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 3, xStartDate)), "yyyy-MM-dd")

            Case "Aug"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-08-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Sep"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-09-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            ' For "Oct" and "Oct-Dec", strPreEndDate equals StartDate, so the lookback condition
            ' (on or after and before the same day) matches no rows and every client gets a null
            ' PreviousDate_Visit; for Nov and Dec the lookback starts on 1 October of the same
            ' year.
            Case "Oct"
                strPreEndDate = Val(ComboYear.Text) - 0 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-10-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Oct-Dec"
                strPreEndDate = Val(ComboYear.Text) - 0 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-10-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 3, xStartDate)), "yyyy-MM-dd")

            Case "Nov"
                strPreEndDate = Val(ComboYear.Text) - 0 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-11-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            Case "Dec"
                strPreEndDate = Val(ComboYear.Text) - 0 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-12-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, xStartDate)), "yyyy-MM-dd")

            ' Half-year from 1 October of Y-1 to 31 March of Y; here too the lookback start equals
            ' StartDate, which leaves the earlier window empty.
            Case "SAPR1_Oct-Mar"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) - 1 & "-10-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 6, xStartDate)), "yyyy-MM-dd")

            ' Half-year from April to September of Y, with a lookback from 1 October of Y-1 up to
            ' 1 April of Y.
            Case "SAPR2_Apr-Sep"
                strPreEndDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-04-01"
                xStartDate = CDate(StartDate)

                EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 6, xStartDate)), "yyyy-MM-dd")

            Case Else
                ' Clearing sSQL_KVPExport before leaving is what lets ExportKVP and ExtractKVP
                ' detect the missing period.
                MsgBox("You have not yet selected the reporting period", MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, "Missing period")
                sSQL_KVPExport = Nothing
                Exit Sub
        End Select


        ' For each of the three views, the inner subquery takes each tas_patient_id's latest
        ' date_attend within the period, with both ends inclusive, and the join keeps the view
        ' rows on that date, so a client with two rows on the same last day appears twice.
        ' IndGroup labels the source view, and UNION drops rows that are identical in every
        ' column.
        sSQL_KVP1 = "Select A.*, 'KP_PREV' as IndGroup  from view_kp_prev as A inner join (Select tas_patient_id, Max(date_attend) as LastDate from (
Select * from view_kp_prev where date_attend>='" & StartDate & "' and date_attend<='" & EndDate & "') as kp_prev group by tas_patient_id) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate
UNION
Select A.*, 'PP_PREV' as IndGroup   from view_pp_prev as A inner join (Select tas_patient_id, Max(date_attend) as LastDate from (
Select * from view_pp_prev where date_attend>='" & StartDate & "' and date_attend<='" & EndDate & "') as pp_prev group by tas_patient_id) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate
UNION
Select A.*, 'KVP_PREV' as IndGroup   from view_kvp_prev as A inner join (Select tas_patient_id, Max(date_attend) as LastDate from (
Select * from view_kvp_prev where date_attend>='" & StartDate & "' and date_attend<='" & EndDate & "') as kvp_prev group by tas_patient_id) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate 
"

        ' Uses the same latest-visit-per-client shape as sSQL_KVP1 but over the lookback window
        ' and without IndGroup. The upper bound is exclusive, so a visit on the period's first day
        ' is not counted as an earlier visit.
        sSQL_KVP2 = "Select A.*   from view_kp_prev as A inner join (Select tas_patient_id, Max(date_attend) as LastDate from (
Select * from view_kp_prev where date_attend>='" & strPreEndDate & "' and date_attend<'" & StartDate & "') as kp_prev group by tas_patient_id) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate
UNION
Select A.*  from view_pp_prev as A inner join (Select tas_patient_id, Max(date_attend) as LastDate from (
Select * from view_pp_prev where date_attend>='" & strPreEndDate & "' and date_attend<'" & StartDate & "') as pp_prev group by tas_patient_id) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate
UNION
Select A.*  from view_kvp_prev as A inner join (Select tas_patient_id, Max(date_attend) as LastDate from (
Select * from view_kvp_prev where date_attend>='" & strPreEndDate & "' and date_attend<'" & StartDate & "') as kvp_prev group by tas_patient_id) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate 
"

        ' A facility ID that Val reads as zero or less, including empty or non-numeric text,
        ' leaves out the usrid filter and so reports all facilities.
        If Val(txtFacilityID.Text) > 0 Then

            ' The left join keeps every period row. PreviousDate_Visit is null when the client has
            ' no lookback visit, and a client matched by several lookback rows repeats the period
            ' row once per match.
            sSQL_KVPExport = "Select C.*, D.date_attend as PreviousDate_Visit from (" & sSQL_KVP1 & ") as C left join (" & sSQL_KVP2 & ") as D on C.tas_patient_id=D.tas_patient_id where C.usrid=" & Val(txtFacilityID.Text) & ""
        Else

            sSQL_KVPExport = "Select C.*, D.date_attend as PreviousDate_Visit from (" & sSQL_KVP1 & ") as C left join (" & sSQL_KVP2 & ") as D on C.tas_patient_id=D.tas_patient_id"

        End If


        ' Counts the period rows with no earlier visit per IndicatorName; count(tas_patient_id)
        ' counts rows, so the duplicate rows described above are counted too.
        sSQL_KVP = "Select C.IndicatorName, count(C.tas_patient_id) as Total from (" & sSQL_KVPExport & ") as C where PreviousDate_Visit is null  group by C.IndicatorName"

    End Sub
    ''' <summary>
    ''' Runs the detail query into the shared dataset, shows the row count, and sends the table to
    ''' Excel. It then clears the table so the next Fill does not add to rows left from this run.
    ''' </summary>
    Private Sub ExportKVP()
        KVPQuery()
        If String.IsNullOrEmpty(sSQL_KVPExport) Then Exit Sub
        Dim ssql As String


        ssql = sSQL_KVPExport

        Dim da As MySqlDataAdapter = New MySqlDataAdapter(ssql, HSESDB_mysql)
        da.Fill(Dataset_Facilities, "view_kp_prev1")
        MsgBox(Dataset_Facilities.Tables("view_kp_prev1").Rows.Count.ToString)
        ImportDataTable("view_kp_prev1")
        Dataset_Facilities.Tables("view_kp_prev1").Clear()

    End Sub
    ''' <summary>
    ''' Follows the same steps as ExportKVP for the PrEP tab; the guard compares sSQL_PrEP with "",
    ''' which in VB is also true when the string is Nothing.
    ''' </summary>
    Private Sub ExportPrEP()
        PrEPQuery()
        If sSQL_PrEP = "" Then Exit Sub
        Dim ssql As String

        ssql = sSQL_PrEPExport


        Dim da As MySqlDataAdapter = New MySqlDataAdapter(ssql, HSESDB_mysql)
        da.Fill(Dataset_Facilities, "view_PrEP")
        MsgBox(Dataset_Facilities.Tables("view_PrEP").Rows.Count.ToString)
        ImportDataTable("view_PrEP")
        Dataset_Facilities.Tables("view_PrEP").Clear()

    End Sub
    ''' <summary>
    ''' Runs the per-indicator count query and writes each Total into the KVP panel control whose
    ''' name matches the IndicatorName, then passes the panel to SaveData with 211 and "KVP".
    ''' </summary>
    Private Sub ExtractKVP()

        KVPQuery()

        Dim DaCommand As New MySqlCommand
        DaCommand.Connection = HSESDB_mysql
        DaCommand.CommandText = sSQL_KVP

        Dim MyData As MySqlDataReader = Nothing


        Try
        ' This check sits inside Try, so the Finally block still closes the connection when no
        ' period was chosen.
        If String.IsNullOrEmpty(sSQL_KVPExport) Then Exit Sub
        MyData = DaCommand.ExecuteReader


        Dim attCode As Integer
        Dim TAble As DataTable

        'Cleaning the combocontrol(datset)
        ClearControls(TableLayoutPanel_KVP)
        ' For each result row, the panel's controls are walked again from the start in tab order.
        Do While MyData.Read
            Dim Combo1 As Control = Me.TableLayoutPanel_KVP
            attCode = CInt(Me.ComboYear.SelectedValue & Me.ComboQuater.SelectedValue)
            TAble = Dataset_AllDataValue.Tables("AllDataValue")
            ' Starting from the panel itself, GetNextControl with forward True returns the first
            ' child, then each following control, and finally Nothing, which ends the walk. Only
            ' TabStop controls are compared, by trimmed case-insensitive name, and the first match
            ' receives the count.
            Do While Not (Combo1 Is Nothing)
                'Get the next combo box .
                Combo1 = TableLayoutPanel_KVP.GetNextControl(Combo1, True)

                If Combo1 Is Nothing Then Exit Do

                If Combo1.TabStop = True Then
                    If Trim(Combo1.Name).ToLower = Trim(CStr(MyData("IndicatorName"))).ToLower Then
                        ' A Total whose IndicatorName matches no control name is dropped without
                        ' any message.
                        Combo1.Text = MyData("Total")
                        Exit Do
                    End If
                End If

            Loop
        Loop

        MyData.Close()
        ' SaveData runs only after the reader is closed and every matching control has received
        ' its total.
        SaveData(TableLayoutPanel_KVP, 211, Me.txtFacilityID, Me.ComboQuater, Me.ComboYear, "KVP")


        Finally
            ' Reached on every exit path, including the early Exit Sub, so the reader and the
            ' command's connection are closed each time.
            If MyData IsNot Nothing Then MyData.Close()
            DaCommand.Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Both a year and a period must be chosen before any export. The selected tab's Name then
    ''' picks the export, Mysqlconnection1 is called just before it runs, and tabs other than KVP,
    ''' PrEP and HTS_SELF do nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles cmdExport.Click
        If ComboQuater.Text = "" Or ComboYear.Text = "" Then
            MsgBox("You have not yet selected Facility Location and period")
            Exit Sub
        End If
        Select Case Me.TabControl1.SelectedTab.Name
            Case "KVP"
                Mysqlconnection1()
                ExportKVP()
            Case "PrEP"
                Mysqlconnection1()
                ExportPrEP()
            Case "HTS_SELF"
                MsgBox("This is not yet implemented")
        End Select

    End Sub


    ''' <summary>
    ''' Copies a DataTable into a two-dimensional array with column names in row 0 and data below,
    ''' then writes the whole array into a new workbook's first sheet in one Range assignment.
    ''' </summary>
    Private Sub ImportDataTable(ByVal strTable As String)

        Dim tbl As DataTable = Dataset_Facilities.Tables(strTable)
        Dim row As DataRow
        Dim iRow, iCol As Integer

        Dim iRows As Integer = tbl.Rows.Count
        Dim iCols As Integer = tbl.Columns.Count - 1

        ' VB array bounds are upper limits, so data has iRows+1 rows and iCols+1 columns; for 3
        ' rows and 5 columns, data(3, 4) is 4 by 5, with headers in row 0 and records in rows 1 to
        ' 3.
        Dim data(iRows, iCols) As Object
        iRow = 0

        ' This loop body runs at most once, and only to write the headers; on an empty table it
        ' never runs, so row 0 stays empty.
        For Each row In tbl.Rows
            For iCol = 0 To iCols
                data(iRow, iCol) = tbl.Columns(iCol).ColumnName
            Next
            Exit For
        Next

        ' Data rows start at index 1, below the header row.
        iRow = iRow + 1
        For Each row In tbl.Rows
            For iCol = 0 To iCols
                data(iRow, iCol) = row(tbl.Columns(iCol))
            Next
            iRow = iRow + 1
        Next

        ' Load the array into Excel.
        'Add Application  
        Dim oXL As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application()

        ' Resize uses the array's upper bounds plus one, so the target range starting at A1 has
        ' exactly the array's shape.
        Dim range As Microsoft.Office.Interop.Excel.Range = CType(oXL.Workbooks.Add().Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet).Range("A1").Resize(data.GetUpperBound(0) + 1, data.GetUpperBound(1) + 1)
        range.Value = data

        ' Excel is shown and left open for the user; nothing here saves or closes the workbook.
        oXL.Visible = True

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub
End Class
