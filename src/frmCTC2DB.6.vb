' Runs an indicator query against each checked database file in ListFiles, tags every result row
' with facility details looked up in a shared facilities table, and collects the rows both in
' ListView1 and in a DataTable that finally replaces the contents of DatasetAnalysis. For each
' file it connects CN2, reads the facility code, then builds one query per period from
' Combo_Frequency and Combo_Interval (custom text, TX_TB, NET_LOSS, NET_GAIN or a parameterised
' template) and appends its rows. Result columns are created once, from the first query that
' returns rows, so later queries must return the same fields in the same order. The other handlers
' copy ListView1 to the clipboard as tab-separated text or write it into a new Excel workbook, and
' two helpers move data into Excel ranges as 2-D arrays.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmCTC2DB
    Inherits System.Windows.Forms.Form

    Private Sub cmdRun_Click(sender As Object, e As EventArgs) Handles cmdRun.Click
        Dim Query As String
        Dim RS As ADODB.Recordset
        Dim CN2 As ADODB.Connection
        Dim Lvfile As ListViewItem
        Dim LvSubItem As ListViewItem.ListViewSubItem
        ' The text is converted using the current culture, and text that is not a date throws here
        ' before any work starts.
        Dim SDate As Date = StartDate1.Text
        Dim EDate As Date = EndDate2.Text
        ' Val gives 0 for empty or non-numeric text, so the NET_* start dates below then equal the
        ' period end.
        Dim Monthnumber As Integer = Val(ComboMonthNumber.Text)


        ' The TAS category is handled entirely by ModTAS, and nothing else in this handler runs
        ' for it.
        If ComboboxCategory.Text = "TAS" Then
            ModTAS.Mysqlconnection1()

            Exit Sub
        End If
        ' dt gathers rows across all files and periods, and dr is its live row collection, used to
        ' append each recfields array.
        Dim dt As DataTable = New DataTable("dtAnalysis")
        Dim dr As DataRowCollection = dt.Rows
        CN2 = New ADODB.Connection
        RS = Nothing
        ' dataIndex counts appended rows; while it is zero, the next non-empty result adds its
        ' field names as extra columns.
        Dim dataIndex As Integer = 0
        ListView1.Clear()
        ListView1.View = View.Details
        Dim NumberOfFacilities As Integer = 0
        Loopcounter = 0
        Dim intCount As Integer = 0
        ' These seven fixed columns must keep the same order in ListView1, in dt and in
        ' recfields(0) to recfields(6), because values are placed by position.
        ListView1.Columns.Add("FacilityID", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("Region", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("District", 100, HorizontalAlignment.Left) 'district
        ListView1.Columns.Add("Facility", 100, HorizontalAlignment.Left) 'facilityName
        ListView1.Columns.Add("orgUnit", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("URSID", 100, HorizontalAlignment.Left) 'URSID
        ListView1.Columns.Add("Tier", 20, HorizontalAlignment.Left)
        dt.Columns.Add("FacilityID")
        dt.Columns.Add("Region")
        dt.Columns.Add("District")
        dt.Columns.Add("Facility")
        dt.Columns.Add("orgUnit")
        dt.Columns.Add("URSID")
        dt.Columns.Add("Tier")

        'Loop all selected mdb for analysis
        For Each File As Object In ListFiles.Items
            ' File is late-bound; only checked items are processed, and the database path is read
            ' from each item's second column.
            If File.Checked = True Then
                intCount = intCount + 1
                DBpath2 = CStr(File.subitems(1).text)
                ' A failed connection ends the whole run, so rows already gathered in dt are never
                ' placed into DatasetAnalysis.
                If ConnectDatabase2(CN2, DBpath2) = False Then
                    MsgBox("Error: Connecting Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If
                'Create and Update the Age Group Table
                CreateAndUpdateAgeGroup(DBpath2)
                Query = "SELECT Format([tblconfig.RegionCode],'00') & Format([tblconfig.DistrictCode],'00') & Format([tblconfig.facilitycode],'00') & Format([tblconfig.HealthCentreCode],'00') AS FacilityID from tblconfig;"
                Query = "Select (Left([HFRFacilityCode],2) & Mid([HFRFacilityCode],4,2) & Right([HFRFacilityCode],4)) as FacilityID from tblconfig"
                Query = "Select HFRCode as FacilityID from tblconfig"

                ' Reset for each file so that, when tblconfig cannot be read, this file's rows
                ' carry an empty code and empty facility fields instead of the previous file's
                ' values.
                CTCID = ""
                Dim rows As DataRow
                Dim Region As String = ""
                Dim District As String = ""
                Dim Facility As String = ""
                Dim Priority As String = ""
                Dim orgUnit As String = ""
                Dim URSID As String = ""
                Dim istruder3 As Boolean = True
                If ConnectRS(CN2, RS, Query, istruder3) Then

                    ' Only the first record of tblconfig is read, so one facility code is applied
                    ' to every row from this file.
                    CTCID = RS.Fields("FacilityID").Value
                    Dim foundRows() As DataRow
                    ' Single quotes are doubled so the code can sit inside the Select filter
                    ' literal; when several rows match, the last one's values remain, and when
                    ' none match, the fields stay empty.
                    foundRows = Dataset_Facilities.Tables("tblFacilities").Select("CTCcode = '" & CTCID.Replace("'", "''") & "' and CTCcode= '" & CTCID.Replace("'", "''") & "'")
                    For Each rows In foundRows
                        Region = rows("Region")
                        District = rows("District")
                        Facility = rows("Facility")
                        orgUnit = rows("orgUnit")
                        URSID = rows("URSID")
                        If Not IsDBNull(rows("Priority")) Then
                            Priority = rows("Priority")
                        Else
                            ' Priority is a String, so a null priority is stored as the text 0.
                            Priority = 0
                        End If

                    Next

                    ' Closed here so ConnectRS can reuse RS for the indicator queries.
                    RS.Close()
                End If

                ' u = 0 is the entered period, and each further u moves both dates back one more
                ' interval; empty or zero frequency text runs no periods for this file.
                For u = 0 To Val(Combo_Frequency.Text) - 1
                    Dim Edate2 As String
                    Dim Sdate2 As String
                    Select Case Combo_Interval.Text
                        Case "Yearly"
                            ' Adding a day, stepping back and then subtracting the day keeps month
                            ' ends aligned; for example, a quarterly end of 30 June with u = 1
                            ' becomes 1 July, then 1 April, then 31 March, not 30 March. The
                            ' dd/MMM/yyyy text writes the month in letters.
                            Edate2 = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Year, -u, DateAdd(DateInterval.Day, 1, EDate))), "dd/MMM/yyyy")
                            Sdate2 = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Year, -u, DateAdd(DateInterval.Day, 1, SDate))), "dd/MMM/yyyy")

                        Case "Quarterly"
                            'Code for calculating prior qtr start and enddate for each quarter
                            Edate2 = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Quarter, -u, DateAdd(DateInterval.Day, 1, EDate))), "dd/MMM/yyyy")
                            ' A start on the first of a month stays on the first, because the day
                            ' is added and removed around the same step.
                            Sdate2 = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Quarter, -u, DateAdd(DateInterval.Day, 1, SDate))), "dd/MMM/yyyy")
                        Case "Monthly"
                            'Code for calculating Prior month start and end date for each month
                            Edate2 = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, -u, DateAdd(DateInterval.Day, 1, EDate))), "dd/MMM/yyyy")
                            Sdate2 = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, -u, DateAdd(DateInterval.Day, 1, SDate))), "dd/MMM/yyyy")
                    End Select

                    If Me.ComboIndicator.Text = "CustomQuery" Then
                        Query = Me.CustomQuery.Text
                    ElseIf Me.ComboIndicator.Text = "TX_TB" Then

                        Query = TX_TB(Edate2)
                    ElseIf Me.ComboboxCategory.Text = "TX_ML" AndAlso Me.ComboIndicator.Text = "NET_LOSS" Then
                        Dim ReportingDateMLChecker As Date = Edate2
                        ' Sdate3 lies Monthnumber months before the period end by the same
                        ' day-shift rule; with Monthnumber 3 and an end of 30 June, it is 31
                        ' March.
                        Dim Sdate3 As String = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, -Monthnumber, DateAdd(DateInterval.Day, 1, ReportingDateMLChecker))), "dd/MMM/yyyy")
                        Query = NET_LOSS(Edate2, Sdate3)
                    ElseIf Me.ComboboxCategory.Text = "TX_RTT" AndAlso Me.ComboIndicator.Text = "NET_GAIN" Then
                        Dim ReportingDateMLChecker As Date = Edate2
                        Dim Sdate3 As String = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, -Monthnumber, DateAdd(DateInterval.Day, 1, ReportingDateMLChecker))), "dd/MMM/yyyy")
                        Query = NET_GAIN(Edate2, Sdate3, Sdate2, Monthnumber)
                    Else

                        ' Loopcounter is shared state that is set to zero before each NET_* call
                        ' and before the template step.
                        Loopcounter = 0
                        Dim ReportingDate As Date = Edate2
                        Dim Sdate3 As String = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, -Monthnumber, DateAdd(DateInterval.Day, 1, ReportingDate))), "dd/MMM/yyyy")
                        Dim NET_GAIN1 As String = NET_GAIN(Edate2, Sdate3, Sdate2, Monthnumber)
                        Loopcounter = 0
                        Dim NET_LOSS1 As String = NET_LOSS(Edate2, Sdate3)
                        Loopcounter = 0
                        ' Placeholders in the template are the literal text quote, space,
                        ' ampersand, space, name, space, ampersand, space, quote, and each whole
                        ' fragment, quotes included, is replaced by the value.
                        Query = ModVariables.QueryIndicator_Parameter(Me.ComboIndicator.Text)
                        Query = Query.Replace("""" & " & EndDate & " & """", Edate2)
                        Query = Query.Replace("""" & " & StartDate & " & """", Sdate2)
                        ' The numeric Val result is converted to text for Replace.
                        Query = Query.Replace("""" & " & MonthNumber & " & """", Val(ComboMonthNumber.Text))
                        ' Export table names in the template are mapped to the tables in the
                        ' analysed files, and TST_ and TST2_ prefixes are cut down to a single
                        ' underscore.
                        Query = Query.Replace("tblExportPatients", "tblPatients")
                        Query = Query.Replace("tblExportExposedInfants", "tblExposedInfants")
                        Query = Query.Replace("tblExportHTC", "tblHTC")
                        Query = Query.Replace("TST_", "_")
                        Query = Query.Replace("TST2_", "_")

                        ' The NET_GAIN and NET_LOSS queries built above are embedded as text, so a
                        ' template can nest them as subqueries.
                        Query = Query.Replace("""" & " & NET_GAIN1 & " & """", NET_GAIN1)
                        Query = Query.Replace("""" & " & NET_LOSS1 & " & """", NET_LOSS1)
                    End If
                    CustomQuery.Text = Query
                    Dim istruder2 As Boolean = True
                    If ConnectRS(CN2, RS, Query, istruder2) Then
                        ' An upper bound of Fields.Count + 6 gives Fields.Count + 7 slots: seven
                        ' facility values followed by one per result field.
                        Dim recfields(RS.Fields.Count + 6) As Object

                        ' An empty result adds nothing and leaves the one-time column creation for
                        ' a later query.
                        If RS.RecordCount > 0 Then
                            RS.MoveFirst()
                            ' Columns come only from the first non-empty result; a later result
                            ' with more fields makes dr.Add fail, because it has more values than
                            ' dt has columns.
                            If dataIndex = 0 Then
                                For j = 0 To RS.Fields.Count - 1
                                    ListView1.Columns.Add(RS.Fields.Item(j).Name, 100, HorizontalAlignment.Left)

                                    dt.Columns.Add(RS.Fields.Item(j).Name)
                                Next
                            End If


                            Do While Not RS.EOF
                                Lvfile = ListView1.Items.Add(CTCID)
                                LvSubItem = Lvfile.SubItems.Add(Region)
                                LvSubItem = Lvfile.SubItems.Add(District)
                                LvSubItem = Lvfile.SubItems.Add(Facility)
                                LvSubItem = Lvfile.SubItems.Add(Trim((orgUnit))) 'Add the orgUnit
                                LvSubItem = Lvfile.SubItems.Add(URSID)
                                LvSubItem = Lvfile.SubItems.Add(Priority)

                                recfields(0) = CTCID
                                recfields(1) = Region
                                recfields(2) = District
                                recfields(3) = Facility
                                recfields(4) = orgUnit
                                recfields(5) = URSID
                                recfields(6) = Priority
                                For j = 0 To RS.Fields.Count - 1
                                    ' Null fields become empty text in both views; whitespace-only
                                    ' values are shown empty in ListView1 but are stored unchanged
                                    ' in dt.
                                    If Not IsDBNull(RS.Fields(RS.Fields.Item(j).Name).Value) Then
                                        If String.IsNullOrWhiteSpace(RS.Fields(RS.Fields.Item(j).Name).Value) Then
                                            LvSubItem = Lvfile.SubItems.Add("")
                                        Else
                                            With RS.Fields(RS.Fields.Item(j).Name)
                                                Lvfile.SubItems.Add(.Value)
                                            End With

                                        End If
                                        recfields(j + 7) = RS.Fields(RS.Fields.Item(j).Name).Value
                                    Else
                                        LvSubItem = Lvfile.SubItems.Add("")
                                        recfields(j + 7) = ""
                                    End If
                                Next

                                dataIndex = dataIndex + 1
                                dr.Add(recfields)
                                RS.MoveNext()
                            Loop
                        End If
                    End If

                    ' Counts every period of every file, and drives the auto-scroll below.
                    NumberOfFacilities = NumberOfFacilities + 1
                    ' The file is unchecked after its first period, while later periods still run
                    ' because the loop already holds it; a rerun therefore skips files already
                    ' processed.
                    File.Checked = CheckState.Unchecked
                    Dim topcount As Integer = 0
                    Me.Refresh()
                    ' topcount is zero at this point, so a top index of 0 or of the second-to-last
                    ' item resets to 0. After more than 19 passes, the item after that index
                    ' becomes the top item, so a top index of 5 puts item 6 on top.
                    Dim topIndex As Integer = If(ListFiles.TopItem Is Nothing, -1, ListFiles.TopItem.Index)
                    If topIndex > -1 Then
                        If (topIndex = topcount) OrElse topIndex = ListFiles.Items.Count - 2 Then
                            topIndex = 0
                        End If

                        topcount = topIndex
                        If NumberOfFacilities > 19 Then
                            ListFiles.TopItem = ListFiles.Items(Threading.Interlocked.Increment(topIndex))
                        End If

                    End If
                    ListFiles.Refresh()

                Next
                ' The same CN2 object is reopened by ConnectDatabase2 for the next file.
                CN2.Close()
                ' Collecting and waiting for finalizers lets the released ADODB COM wrappers be
                ' finalized between files.
                GC.Collect()
                GC.WaitForPendingFinalizers()

            End If
            ' Shows how many checked files have been reached; Refresh repaints it while the
            ' handler keeps the UI thread busy.
            Label5.Text = intCount
            Label5.Refresh()
        Next
        'check updated table row number
        DatasetAnalysis.Tables.Clear()
        ' Each run replaces every table in DatasetAnalysis with dt, whose name dtAnalysis is the
        ' key used on the next line.
        DatasetAnalysis.Tables.Add(dt)
        MsgBox(dt.Rows.Count).ToString()
        MsgBox(DatasetAnalysis.Tables("dtAnalysis").Rows.Count).ToString()
    End Sub

    Private Sub cmdExcelExport_Click(sender As Object, e As EventArgs) Handles cmdExcelExport.Click
        ' The export's True or False result is not used here.
        ExportToExcel(ListView1)
        Exit Sub

    End Sub
    ''' <summary>
    ''' obj is passed ByVal, so setting it to Nothing clears only the local copy; GC.Collect runs
    ''' whether or not the release throws.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub ComboIndicator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboIndicator.SelectedIndexChanged

        If Len(ComboIndicator.Text) > 0 Then

            ' Shows the selected item's bound value, which needs a data-bound list with a current
            ' selection.
            LabelDesc.Text = ComboIndicator.SelectedValue.ToString

        Else
            LabelDesc.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Writes a header row and then one row per item, with a tab after every cell; SubItems(0) is
    ''' the item's own text, and each item needs a subitem for every column.
    ''' </summary>
    Public Sub CopyListViewToClipboard(ByVal lv As ListView)
        Dim str As New System.Text.StringBuilder

        'Add column headers
        For c As Integer = 0 To lv.Columns.Count - 1
            str.Append(lv.Columns(c).Text)
            str.Append(vbTab)
        Next
        str.Append(vbCrLf)

        For r As Integer = 0 To lv.Items.Count - 1
            For c As Integer = 0 To lv.Columns.Count - 1
                str.Append(lv.Items(r).SubItems(c).Text)
                str.Append(vbTab)
            Next
            str.Append(vbCrLf)
        Next

        My.Computer.Clipboard.SetText(str.ToString)
    End Sub
    Private Sub cmdCopy_Click(sender As Object, e As EventArgs) Handles cmdCopy.Click

        CopyListViewToClipboard(ListView1)
    End Sub

    ''' <summary>
    ''' Writes visible columns and the chosen rows to a new Excel workbook in a single array
    ''' assignment; it returns True on success and the default False when the error handler runs.
    ''' </summary>
    Function ExportToExcel(lvw As ListView) As Boolean
        Dim intAnswer As Long
        Dim intColumns As Integer
        Dim ColumnNumbers() As Integer
        Dim intColumnCount As Integer
        Dim objExcel As Microsoft.Office.Interop.Excel.Application
        Dim objSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim objRange As Microsoft.Office.Interop.Excel.Range
        Dim objitem As ListViewItem
        Dim Tmp(,) As Object
        If lvw.SelectedItems Is Nothing Then
            MsgBox("There aren't any items in the listview selected.", MsgBoxStyle.Information, "Export Failed")
            Exit Function
        End If

        'ask if we want to export all the fields
        intAnswer = MsgBox("Do you want to export only the selected rows to Excel? ", MsgBoxStyle.AbortRetryIgnore Or _
        MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Select Rows For Export")
        ' AbortRetryIgnore Or OkCancel gives Yes, No and Cancel: Cancel ends the export, No exports
        ' every row and Yes only the selected rows.
        If intAnswer = vbCancel Then
            Exit Function
        End If

        'start the export
        'Create a new Excel Application
        objExcel = New Microsoft.Office.Interop.Excel.Application
        ' From here on, any error jumps to Err_Handler, which quits Excel; a successful run
        ' returns before it and leaves Excel open.
        On Error GoTo Err_Handler
        ' User input to Excel is blocked while cells are written and restored just before
        ' returning.
        objExcel.Interactive = False
        'make sure the application is visible to the user
        If Not objExcel.Visible Then
            objExcel.Visible = True
        End If

        'add a worksheet
        objSheet = objExcel.Workbooks.Add.Sheets.Item(1)
        Dim lcount As Integer = 0
        'add the headers of the selected rows
        objRange = objSheet.Rows.Item(1)
        objRange.Font.Size = 10
        objRange.Font.Bold = True
        ' ColumnNumbers is 1-based: slot k holds the ListView column number of the k-th exported
        ' column, and zero-width columns are skipped; widths 100, 0 and 100 give ColumnNumbers(1)
        ' = 1, ColumnNumbers(2) = 3 and intColumnCount = 2.
        For intColumns = 1 To lvw.Columns.Count
            If lvw.Columns(intColumns - 1).Width <> 0 Then
                intColumnCount = intColumnCount + 1
                ReDim Preserve ColumnNumbers(intColumnCount)
                ColumnNumbers(intColumnCount) = intColumns
                objRange.Cells.Item(1, intColumnCount) = lvw.Columns.Item(intColumns - 1).Text
                'Formating the columns
                With objSheet.Columns.Item(intColumnCount)
                    ' A missing Tag becomes empty text through CStr and is formatted as text.
                    Select Case LCase(CStr(lvw.Columns(intColumns - 1).Tag))
                        Case "string", ""
                            .NumberFormat = "@"
                        Case "number"
                            .NumberFormat = "#,##0.00_);(#,##0.00)"
                        Case "date"
                            .NumberFormat = "mm/dd/yyyy"
                    End Select
                End With
            End If
        Next intColumns
        'add the data in the rows that have been selected
        ReDim Tmp(lvw.Items.Count - 1, intColumnCount - 1)
        lcount = 0
        MsgBox(1)
        For Each objitem In lvw.Items
            ' No means all rows are exported, and Yes limits the export to the selected rows.
            If intAnswer = vbNo Or objitem.Selected Then
                'add the text from the subitems
                lcount = lcount + 1
                For intColumns = 1 To intColumnCount
                    If ColumnNumbers(intColumns) = 0 Then
                        Tmp(lcount, 0) = objitem.Text

                    Else
                        ' A 1-based column number n maps to SubItems(n - 1), so column 1 takes the
                        ' item's own text.
                        Tmp(lcount - 1, intColumns - 1) = objitem.SubItems(ColumnNumbers(intColumns) - 1).Text
                    End If
                Next intColumns
            End If
        Next objitem
        ' The block starts below the header; 3 rows and 2 columns fill A2:B4 in one COM call, and
        ' zero rows makes Resize fail into Err_Handler.
        objSheet.Range("A2").Resize(lcount, intColumnCount).Value = Tmp
        objSheet.Columns.AutoFit()


        objExcel.Interactive = True
        Return True
        'Release object references.
Err_Handler:
        objRange = Nothing
        objSheet = Nothing
        objExcel.Quit()
    End Function

    ''' <summary>
    ''' Reads up to 11 rows of four text columns over OLE DB into an array and writes it to
    ''' targetRange through Value2; unused slots stay empty.
    ''' </summary>
    Private Sub ArrayByQuery(targetRange As Excel.Range)

        'The following code performs a query to the Microsoft Access Query file

        Dim myConn = New OleDbConnection()
        myConn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" &
            "Data Source=[INSERT YOUR PATH HERE]\Northwind2007.accdb;" &
            "Persist Security Info=False;"

        Dim mySQL = "SELECT Top 11 Customers.Company, Customers.[First Name], Customers.[Job Title], Customers.[State/Province] From Customers;"
        Dim myCommand = New OleDbCommand(mySQL, myConn)

        myConn.Open()
        Dim myReader As OleDbDataReader = myCommand.ExecuteReader()
        If myReader.HasRows Then
            ' Bounds of 10 and 3 give 11 by 4, matching Top 11 and the four selected columns, so
            ' ArrayRowCount cannot pass 10.
            Dim InputArray(10, 3) As Object
            Dim ArrayRowCount As Integer = 0
            Do While myReader.Read() = True
                InputArray(ArrayRowCount, 0) = myReader.Item(0).ToString
                InputArray(ArrayRowCount, 1) = myReader.Item(1).ToString
                InputArray(ArrayRowCount, 2) = myReader.Item(2).ToString
                InputArray(ArrayRowCount, 3) = myReader.Item(3).ToString
                ArrayRowCount = ArrayRowCount + 1
            Loop
            targetRange.Value2 = InputArray
        End If


    End Sub



    ''' <summary>
    ''' Copies the values of a named range into the selection of a new workbook; an invalid name is
    ''' swallowed, leaving rngHeaders Nothing so nothing is copied.
    ''' </summary>
    Private Sub ArrayByRange(rangeName As String)

        Dim objExcel As New Excel.Application
        ' A new instance holds no workbook and so no selection until one is added.
        objExcel.Workbooks.Add()
        Dim objRange As Excel.Range = objExcel.Selection

        Dim rngHeaders As Excel.Range = Nothing
        'get and check range
        Try


            rngHeaders = objExcel.Range(rangeName)
        Catch ex As Exception
        End Try


        If Not rngHeaders Is Nothing Then
            Dim ArrayTemp1(rngHeaders.Rows.Count, rngHeaders.Columns.Count)
            ' For a multi-cell range, Value returns a 1-based 2-D array that replaces the one
            ' allocated above.
            ArrayTemp1 = rngHeaders.Value

            'Used for testing the Format of the Workbook elements
            objRange.Value2 = ArrayTemp1
            ' dispose the range object
            Runtime.InteropServices.Marshal.ReleaseComObject(rngHeaders)
        End If
        ' objRange is released on every path, and rngHeaders only when the name was found.
        Runtime.InteropServices.Marshal.ReleaseComObject(objRange)
    End Sub

End Class
