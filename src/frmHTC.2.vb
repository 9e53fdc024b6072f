' Lets the user pick a region, district, facility, testing point (POS), year and month through
' linked combo boxes, and shows the matching figures in two panels of text boxes through ViewData.
' Each level's handler clears the IDs below it and refills the next combo box, so the selection
' always runs from region down to POS. ExtractHTSReport opens a CTC2 database file chosen by the
' user and checks that it belongs to the selected facility. It then runs the HTS query once per
' testing point of that facility and copies each age-group total into the text box of the same
' name. Each panel's filled values are then stored through SaveData.
Imports ADODB
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class frmHTC
    Inherits System.Windows.Forms.Form

#Region "Setup"
    ''' <summary>
    ''' Clears every ID below region first, so a district or facility from the old region cannot
    ''' stay selected.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing

        ' The region list fills during form load and raises this event, so the district list is
        ' only refilled once frmLoaded is True.
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
        End If
    End Sub


    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ' When the district text is empty, the handler exits early and the facility list is left
        ' as it was.
        txtDistrictID.Text = Nothing
        If ComboDistrict.Text = Nothing Then
            Exit Sub
        End If

        txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
        FillComboboxFacility(ComboFacility, txtDistrictID.Text, 25)
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        If ComboFacility.Text = Nothing Then
            Exit Sub
        End If

        ' Reloads the facility's CTC IDs and its POS list, then redraws both panels for whatever
        ' POS the refilled list now shows.
        txtFacilityID.Text = ComboFacility.SelectedValue.ToString
        FillComboboxFacilityALL_CTCID(txtFacilityID)
        FillComboboxPOS_SiteCensus(ComboPOS, Val(txtFacilityID.Text), 25)
        ViewData(TableLayoutPanel25, ComboPOS.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel2, ComboPOS.SelectedValue, txtFacilityID, ComboQuater, ComboYear)

    End Sub

    ''' <summary>
    ''' A change of year or month only redraws both panels for the current POS and facility; nothing
    ''' is refilled.
    ''' </summary>
    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged
        ViewData(TableLayoutPanel25, ComboPOS.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel2, ComboPOS.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel25, ComboPOS.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel2, ComboPOS.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
    End Sub
#End Region

    ''' <summary>
    ''' Runs when the user picks a POS, and also each time ExtractHTSReport sets SelectedValue, so
    ''' the layout below follows every POS that extract visits.
    ''' </summary>
    Private Sub ComboPOS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPOS.SelectedIndexChanged
        POSID1.Text = Nothing
        If ComboPOS.Text = Nothing Then
            Exit Sub
        End If
        POSID1.Text = ComboPOS.SelectedValue.ToString
        ViewData(TableLayoutPanel25, Val(POSID1.Text), txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel2, Val(POSID1.Text), txtFacilityID, ComboQuater, ComboYear)
        ' For POS IDs 20 and 175 to 178, TableLayoutPanel2 is shown at the top left and
        ' TableLayoutPanel25 sits to its right. For any other ID, TableLayoutPanel2 is hidden and
        ' TableLayoutPanel25 moves to the top left.
        If Val(POSID1.Text) = 20 Or Val(POSID1.Text) = 175 Or Val(POSID1.Text) = 176 _
            Or Val(POSID1.Text) = 177 Or Val(POSID1.Text) = 178 Then
            TableLayoutPanel2.Left = 0
            TableLayoutPanel2.Top = 0
            TableLayoutPanel2.Visible = True
            TableLayoutPanel25.Left = TableLayoutPanel2.Width
            TableLayoutPanel25.Top = 0
        Else
            TableLayoutPanel25.Left = 0
            TableLayoutPanel25.Top = 0
            TableLayoutPanel2.Visible = False
        End If
    End Sub

    Private Sub POSID1_TextChanged(sender As Object, e As EventArgs) Handles POSID1.TextChanged

    End Sub

    Private Sub cmdMultiple_Click(sender As Object, e As EventArgs)
        MsgBox(ComboQuater.SelectedValue.ToString)

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
    End Sub

    Private Sub HT002_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub HT001_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub HT229_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub POS_TOTAL_TextChanged(sender As Object, e As EventArgs) Handles POS_TOTAL.TextChanged

    End Sub
    ''' <summary>
    ''' Needs OpenFileDialog1.FileName to be set and a month, year and facility to be selected. It
    ''' stops with a message if the connection fails, the facility code does not match, or no month
    ''' is chosen.
    ''' </summary>
    Private Sub ExtractHTSReport()
        Dim oConn As New ADODB.Connection 'Connection object to CTC2
        Dim facid, strSQL1, StartDate, EndDate As String
        Dim rs As Recordset
        Dim rs1 As Recordset
        If ConnectDatabase2(oConn, OpenFileDialog1.FileName) = False Then
            MsgBox("Error: Connecting Database", vbExclamation, "Wrong database")
            Exit Sub
        End If
        strSQL1 = "Select (Left([HFRFacilityCode],2) & Mid([HFRFacilityCode],4,2) & Right([HFRFacilityCode],4)) as FacilityID from tblconfig"
        ' The second assignment replaces the first, so only the plain HFRCode column is read as
        ' FacilityID.
        strSQL1 = "SELECT HFRCode as FacilityID FROM tblconfig"
        If ConnectRS1(oConn, rs1, strSQL1, True) Then
            If rs1.RecordCount > 0 Then
                facid = rs1.Fields("FacilityID").Value
            End If
            rs1.Close()
            rs1 = Nothing
        End If
        ' Guards against loading one facility's CTC2 data into another facility's report.
        If facid <> Facilityid Then
            MsgBox("The CTC2 database you are using is not for the selected facility" + vbCrLf + " Please Select the correct database for this facility", vbInformation, "Wrong database")
            oConn.Close()
            Exit Sub
        End If
        ' Only the three-letter month names start a period; any other text, including an empty
        ' box, closes the connection and exits.
        Select Case ComboQuater.Text
            Case "Jan"
                StartDate = "01/Jan/" & Val(ComboYear.Text) & ""
                EndDate = "31/Jan/" & Val(ComboYear.Text) & ""
            Case "Feb"
                StartDate = "01/Feb/" & Val(ComboYear.Text) & ""
                EndDate = "28/Feb/" & Val(ComboYear.Text) & ""
            Case "Mar"
                StartDate = "01/Mar/" & Val(ComboYear.Text) & ""
                EndDate = "31/Mar/" & Val(ComboYear.Text) & ""
            Case "Apr"
                StartDate = "01/Apr/" & Val(ComboYear.Text) & ""
                EndDate = "30/Apr/" & Val(ComboYear.Text) & ""
            Case "May"
                StartDate = "01/May/" & Val(ComboYear.Text) & ""
                EndDate = "31/May/" & Val(ComboYear.Text) & ""
            Case "Jun"
                StartDate = "01/Jun/" & Val(ComboYear.Text) & ""
                EndDate = "30/Jun/" & Val(ComboYear.Text) & ""
            Case "Jul"
                StartDate = "01/Jul/" & Val(ComboYear.Text) & ""
                EndDate = "31/Jul/" & Val(ComboYear.Text) & ""
            Case "Aug"
                StartDate = "01/Aug/" & Val(ComboYear.Text) & ""
                EndDate = "31/Aug/" & Val(ComboYear.Text) & ""
            Case "Sep"
                StartDate = "01/Sep/" & Val(ComboYear.Text) & ""
                EndDate = "30/Sep/" & Val(ComboYear.Text) & ""
            Case "Oct"
                StartDate = "01/Oct/" & Val(ComboYear.Text) & ""
                EndDate = "31/Oct/" & Val(ComboYear.Text) & ""
            Case "Nov"
                StartDate = "01/Nov/" & Val(ComboYear.Text) & ""
                EndDate = "30/Nov/" & Val(ComboYear.Text) & ""
            Case "Dec"
                StartDate = "01/Dec/" & Val(ComboYear.Text) & ""
                EndDate = "31/Dec/" & Val(ComboYear.Text) & ""
            Case Else
                MsgBox("You have not yet selected the reporting period", vbExclamation, "Missing period")
                oConn.Close()
                Exit Sub
        End Select




        Dim d0 As DateTime = CDate(StartDate)
        ' The end date is rebuilt as the day before the first of the next month, replacing the
        ' value set in the Select. For example, 01/Feb/2024 plus one month is 01/Mar/2024, and
        ' minus one day gives 29/Feb/2024.
        EndDate = Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, d0)), "dd/MMM/yyyy")

        ' Visits each HTS testing point listed for the selected facility in tblHTC_POS and builds
        ' one report per row.
        For Each Row As DataRow In DataSetTables.Tables("tblHTC_POS").Select("Program='HTS' and URS_ID=" & ComboFacility.SelectedValue & "")
            ComboPOS.SelectedValue = Row("POS1")
            POSID1.Text = CStr(Row("POS1"))
            '------------------- HTS------------------------
            Loopcounter = 0
            strSQL1 = QueryIndicator_Parameter("HTS_Testing_Report")
            ' The stored query holds the literal text " & EndDate & ", " & StartDate & " and " &
            ' POS & ". These are swapped for the period and POS values, and the table name is
            ' changed to tblCT.
            strSQL1 = strSQL1.Replace("" & Chr(34) & " & EndDate & " & Chr(34) & "", EndDate)
            strSQL1 = strSQL1.Replace("" & Chr(34) & " & StartDate & " & Chr(34) & "", StartDate)
            strSQL1 = strSQL1.Replace("" & Chr(34) & " & POS & " & Chr(34) & "", Row("POS1"))
            strSQL1 = strSQL1.Replace("tblExportHTC", "tblCT")
            ' Closes the recordset left open by the previous POS before ConnectRS1 reuses the
            ' variable.
            If rs IsNot Nothing AndAlso rs.State = ObjectStateEnum.adStateOpen Then rs.Close()
            ' If the query cannot be opened, this POS is skipped and nothing is saved for it.
            If ConnectRS1(oConn, rs, strSQL1, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()
                ' The panel is cleared before filling, so age groups with no record do not keep
                ' values from the previous POS.
                ClearControls(TableLayoutPanel25)
                Do While Not rs.EOF
                    Dim ControlTBX As Control = TableLayoutPanel25
                    Dim datavalue As Integer = ComboYear.SelectedValue & ComboQuater.SelectedValue
                    Dim dt As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    ' Walks the panel's controls in tab order until it reaches a tab-stop TextBox
                    ' whose Name equals the record's AgeGroup. That box then receives the record's
                    ' Total. Records whose AgeGroup matches no box are passed over.
                    Do While Not ControlTBX Is Nothing
                        ControlTBX = TableLayoutPanel25.GetNextControl(ControlTBX, True)
                        If ControlTBX Is Nothing Then Exit Do

                        If TypeOf ControlTBX Is TextBox And ControlTBX.TabStop = True Then
                            If ControlTBX.Name = rs.Fields("AgeGroup").Value Then
                                ControlTBX.Text = rs.Fields("Total").Value
                                Exit Do
                            End If
                        End If
                    Loop
                    rs.MoveNext()
                Loop
            Else
                Continue For
            End If
            ' The second panel is filled and saved only for POS ID 20000.
            If Val(POSID1.Text) = 20000 Then
                ClearControls(TableLayoutPanel2)
                Do While Not rs.EOF
                    Dim ControlTBX As Control = TableLayoutPanel2
                    Dim datavalue As Integer = ComboYear.SelectedValue & ComboQuater.SelectedValue
                    Dim dt As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    Do While Not ControlTBX Is Nothing
                        ControlTBX = TableLayoutPanel2.GetNextControl(ControlTBX, True)
                        If ControlTBX Is Nothing Then Exit Do

                        If TypeOf ControlTBX Is TextBox And ControlTBX.TabStop = True Then
                            If ControlTBX.Name = rs.Fields("AgeGroup").Value Then
                                ControlTBX.Text = rs.Fields("Total").Value
                                Exit Do
                            End If
                        End If
                    Loop
                    rs.MoveNext()
                Loop
                ' If Checks1 returns True, the whole POS loop ends. Neither panel is saved for
                ' this row or for any row after it.
                If Checks1("HTS_Index", TableLayoutPanel25, TableLayoutPanel2) = True Then Exit For
                ' The second panel is stored under the report name "HTC_Index", while the main
                ' panel uses the Report column of the current row.
                SaveData(TableLayoutPanel2, ComboPOS.SelectedValue, txtFacilityID, ComboQuater, ComboYear, "HTC_Index")
            End If
            SaveData(TableLayoutPanel25, ComboPOS.SelectedValue, txtFacilityID, ComboQuater, ComboYear, Row("Report").ToString)
        Next
        ' Closes the last recordset and the CTC2 connection once every POS has been handled.
        If rs IsNot Nothing AndAlso rs.State = ObjectStateEnum.adStateOpen Then rs.Close()
        oConn.Close()
    End Sub

    ''' <summary>
    ''' The extract runs only when data entry is not frozen and the user confirms a database file in
    ''' the dialog.
    ''' </summary>
    Private Sub CTC2DB_Click(sender As Object, e As EventArgs) Handles CTC2DB.Click
        If DataEntryFrozen() = True Then
            MsgBox("Data entry is currently frozen", vbInformation, "delay")
            Exit Sub
        End If
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ExtractHTSReport()
        End If
    End Sub

    Private Sub Label220_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub POS2_ML1_TextChanged(sender As Object, e As EventArgs) Handles POS2_ML1.TextChanged

    End Sub

    Private Sub frmHTC_Load(sender As Object, e As EventArgs)

    End Sub

End Class
