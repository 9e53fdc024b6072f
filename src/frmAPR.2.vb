' Fills this form's quarterly aggregate panels from a patient-level database file the user picks,
' then saves the panels. The click handler first checks the freeze flag, the facility and period
' selection and the edit permission. It then turns the chosen quarter into dd/MMM/yyyy date
' strings and builds several SQL strings from stored indicator queries before any file is chosen.
' It opens the file over ADODB, rejects it when its configured facility code differs from
' Facilityid, and runs one section per indicator in a fixed order, each copying result rows into
' one panel's text boxes by matching a label column to the box name. The date variables and the
' recordset variable are reassigned between sections, so each query sees the dates as they stood
' when its string was built.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Microsoft.Win32

Partial Public Class frmAPR
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every check that can stop the handler without opening a database runs before the file
    ''' dialog. After the file is open, a query that ConnectRS1 does not open only skips its own
    ''' panel. An Exit Sub in a later date switch, however, ends the handler before any SaveData
    ''' call runs.
    ''' </summary>
    Private Sub cmdCTC2_Click(sender As System.Object, e As System.EventArgs) Handles cmdCTC2.Click
        ' This check comes before any other prompt, so a frozen state leaves everything untouched.
        If DataEntryFrozen() = True Then
            MsgBox("Data entry is currently frozen", MsgBoxStyle.Information, "delay")
            Exit Sub
        End If

        Dim PrevFacilityname As String
        Dim sSQL As String


        'Code to check that you have selected the reporting facility and reporting period and year
        If txtFacilityID.Text <> Nothing And ComboQuater.Text <> Nothing And ComboYear.Text <> Nothing Then
            ' EditPeriodPOS is given the facility box, the two period combos and POS_Quarterly. A
            ' False result means the facility is locked for that quarter, and the handler stops
            ' before any query text is built.
            If EditPeriodPOS(txtFacilityID, ComboQuater, ComboYear, POS_Quarterly) = False Then
                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", MsgBoxStyle.Information, "Access denied")
                Exit Sub
            End If
        Else
            MsgBox("Select reporting facility and period", MsgBoxStyle.Information, "Access denied")
            Exit Sub
        End If
        'Code to check that you have selected the reporting facility and reporting period and year

        Dim PeriodEndMonth, PeriodStartMonth, EndDate As String, Testdate As String
        ' Each quarter sets three strings: Testdate is the first day of the quarter,
        ' PeriodStartMonth the first day of its last month, and PeriodEndMonth its last day. For
        ' Apr-Jun they become 01/Apr, 01/Jun and 30/Jun of the typed year. Val turns the year text
        ' into a number before it is joined back into the string.
        If ComboQuater.Text = "Jan-Mar" Then
            Testdate = "01/Jan/" & Val(ComboYear.Text) & ""
            PeriodStartMonth = "01/Mar/" & Val(ComboYear.Text) & ""
            PeriodEndMonth = "31/Mar/" & Val(ComboYear.Text) & ""
            Dim Prevdatestring = "01/Apr/" & Val(ComboYear.Text) - 1 & ""
        ElseIf ComboQuater.Text = "Apr-Jun" Then
            Testdate = "01/Apr/" & Val(ComboYear.Text) & ""
            PeriodStartMonth = "01/Jun/" & Val(ComboYear.Text) & ""
            PeriodEndMonth = "30/Jun/" & Val(ComboYear.Text) & ""
            Dim Prevdatestring = "01/Jul/" & Val(ComboYear.Text) - 1 & ""
        ElseIf ComboQuater.Text = "Jul-Sep" Then
            Testdate = "01/Jul/" & Val(ComboYear.Text) & ""
            PeriodStartMonth = "01/Sep/" & Val(ComboYear.Text) & ""
            PeriodEndMonth = "30/Sep/" & Val(ComboYear.Text) & ""
            Dim Prevdatestring = "01/Oct/" & Val(ComboYear.Text) - 1 & ""
        ElseIf ComboQuater.Text = "Oct-Dec" Then
            Testdate = "01/Oct/" & Val(ComboYear.Text) & ""
            PeriodStartMonth = "01/Dec/" & Val(ComboYear.Text) & ""
            PeriodEndMonth = "31/Dec/" & Val(ComboYear.Text) & ""
            Dim Prevdatestring = "01/Jan/" & Val(ComboYear.Text) & ""

        Else
            MsgBox("You have not yet selected the reporting period", MsgBoxStyle.Exclamation, "Missing period")
            Exit Sub

        End If

        ' The dd/MMM/yyyy strings are turned into DateTime values by Visual Basic's implicit
        ' string-to-date conversion. The queries embed the strings themselves, not these values.
        Dim EndDatePeriod As DateTime = PeriodEndMonth
        Dim StartDatePeriod As DateTime = PeriodStartMonth

        ' Steps forward one day from the period end, back one quarter, then back one day, which
        ' lands on the last day of the previous quarter whatever the month lengths. For Jan-Mar,
        ' 31/Mar plus a day is 1 Apr, minus a quarter is 1 Jan, and minus a day is 31 Dec of the
        ' previous year. The result is formatted back to dd/MMM/yyyy so it can replace a date
        ' placeholder in query text.
        Dim EndDateLastMonthPeriod As String = Format(DateAdd(DateInterval.Day, -1.0, (DateAdd(DateInterval.Quarter, -1.0, DateAdd(DateInterval.Day, 1.0, EndDatePeriod)))), "dd/MMM/yyyy")
        ' Same arithmetic on the first day of the last month. For Jan-Mar, 01/Mar plus a day is 2
        ' Mar, minus a quarter is 2 Dec, and minus a day gives 01/Dec of the previous year, the
        ' first day of the previous quarter's last month.
        Dim StartDateLastMonthPeriod As String = Format(DateAdd(DateInterval.Day, -1.0, (DateAdd(DateInterval.Quarter, -1.0, DateAdd(DateInterval.Day, 1.0, StartDatePeriod)))), "dd/MMM/yyyy")


        Loopcounter = 0
        Dim sSQLTXNew As String = QueryIndicator_Parameter("TX_NEW_Confirm_Report").Replace("""" & " & EndDate & " & """", PeriodEndMonth).Replace("""" & " & StartDate & " & """", Testdate).Replace("tblExportPatients", "tblPatients")

        Dim TX_CURR_DATE As String
        ' Loopcounter is set back to zero before each QueryIndicator_Parameter call in this
        ' handler, so every call begins with the same counter value whatever earlier calls left in
        ' it.
        Loopcounter = 0
        TX_CURR_DATE = QueryIndicator_Parameter("TX_CURR")
        ' The stored query text holds the literal fragment " & EndDate & " (quote, ampersand,
        ' name, ampersand, quote) where a date belongs. Replace swaps that whole fragment for the
        ' date string, leaving whatever delimiters surround it in the stored text around the date.
        ' TX_CURR_DATE keeps the quarter end and is reused as the current-patient base of both the
        ' TX_TB and TB_PREV sections.
        TX_CURR_DATE = TX_CURR_DATE.Replace("""" & " & EndDate & " & """", PeriodEndMonth)


        Loopcounter = 0
        Dim sSQLMMDCurr As String = QueryIndicator_Parameter("TX_CURR").Replace("""" & " & EndDate & " & """", EndDateLastMonthPeriod)

        Loopcounter = 0
        QueryIndicator_Parameter("DateFirstART").Replace("""" & " & EndDate & " & """", PeriodEndMonth)

        Loopcounter = 0
        Dim Status_EndMonth As String
        Status_EndMonth = QueryIndicator_Parameter("Status_EndMonth").Replace("""" & " & EndDate & " & """", PeriodEndMonth)
        '*************************************************************************************************************
        Dim sSQLattr As String
        ' NET_LOSS receives the quarter end and the previous quarter's end as they stand now. The
        ' returned string is fixed here, so later reassignments of EndDateLastMonthPeriod in the
        ' HVL and TX_TB switches do not change what the TX_ML section runs.
        sSQLattr = NET_LOSS(PeriodEndMonth, EndDateLastMonthPeriod)
        ' Wraps the NET_LOSS query as a derived table and counts its rows per AgeGroup, so that
        ' query must return PatientID and AgeGroup columns. A patient appearing in two rows is
        ' counted twice.
        sSQLattr = "SELECT AgeGroup, count(PatientID) as Total From (" & sSQLattr & ") AS B group by AgeGroup"

        Dim OnlyNew As Integer = 3
        Dim sSQLRTT As String

        Loopcounter = 0
        ' NET_GAIN gets the quarter end, the previous quarter end, the first day of the last month
        ' and OnlyNew. The TX_RTT section wraps the returned text three times and reads its
        ' TX_NEW_RTT, IndicatorName, TX_RTT, TX_Interuption_Months and PatientID columns.
        sSQLRTT = NET_GAIN(PeriodEndMonth, EndDateLastMonthPeriod, PeriodStartMonth, OnlyNew)

        Loopcounter = 0
        Dim sSQLHTN As String
        ' BP_Aggregate only has its end date filled. The finished text waits until the HTN section
        ' near the end of the handler.
        sSQLHTN = QueryIndicator_Parameter("BP_Aggregate")
        sSQLHTN = sSQLHTN.Replace("""" & " & EndDate & " & """", PeriodEndMonth)

        Loopcounter = 0
        Dim sSQLmMD As String
        ' The MMD query needs both placeholders: StartDate becomes Testdate, the first day of the
        ' quarter, and EndDate becomes the last day. Its table name is then changed from
        ' tblExportPatients to tblPatients, the name the handwritten queries below also read.
        sSQLmMD = QueryIndicator_Parameter("TX_CURR_MMD_Aggregate")
        sSQLmMD = sSQLmMD.Replace("""" & " & EndDate & " & """", PeriodEndMonth)
        sSQLmMD = sSQLmMD.Replace("""" & " & StartDate & " & """", Testdate)
        sSQLmMD = sSQLmMD.Replace("tblExportPatients", "tblPatients")
        ' AgeGroup values are later matched against text box names, so renaming 50Plus to GT50 in
        ' the query text decides which box receives those counts. This string feeds the
        ' TX_NEW/CURR section.
        sSQLmMD = sSQLmMD.Replace("50Plus", "GT50")

        '*******************************************************************************
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim CurrFacilityname As String
            Dim Conn As New ADODB.Connection()
            Dim filename As String


            filename = OpenFileDialog1.FileName
            ' CreateAndUpdateAgeGroup is given the file path before any connection is made here,
            ' so its work on the file happens before the facility check below.
            CreateAndUpdateAgeGroup(filename)


            ' ConnectDatabase2 fills Conn for the chosen file. On False the handler stops and the
            ' panels are left as they were.
            If ConnectDatabase2(Conn, filename) = False Then
                MsgBox("Error: Connecting Database", MsgBoxStyle.Exclamation, "Wrong database")
                Exit Sub
            End If
            Dim Rs3 As ADODB.Recordset
            ' The chosen file's own facility code comes from HFRCode in tblconfig, and only the
            ' first row is read. If ConnectRS1 fails or the table is empty, CurrFacilityname is
            ' never assigned.
            sSQL = "SELECT HFRCode as FacilityID FROM tblconfig"
            If ConnectRS1(Conn, Rs3, sSQL, True) = True Then
                If Rs3.RecordCount > 0 Then
                    CurrFacilityname = Rs3.Fields("FacilityID").Value
                End If
                Rs3.Close()
                Rs3 = Nothing
            End If
            'Confirm that have selected the correct database corresponding to the facility for which you entering data
            If CurrFacilityname <> Facilityid Then
                MsgBox("The CTC2 database you are using is not for the selected facility" & vbNewLine & " Please Select the correct database for this facility", MsgBoxStyle.Information, "Wrong database")
                Conn.Close()
                Exit Sub
            End If
            'Confirm that have selected the correct database corresponding to the facility for which you entering data

            '***********************TX_NEW/CURR*****************************************
            Dim rs As ADODB.Recordset
            Dim ctl As Control
            sSQL = sSQLmMD

            ' ConnectRS1 opens rs on Conn and reports whether it succeeded. On False the whole
            ' section, including clearing its panel, is skipped. MoveFirst is only called when
            ' there are rows, since an empty recordset is already at EOF.
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                ' ClearControls runs on the panel once, before any row is copied in, and only when
                ' the query opened.
                Call ClearControls(TableLayoutPanel_TX_NEW_CURR)

                ' Each row carries one label in AgeGroup and one count in Total. The inner loop
                ' looks for the box named after that label, and a row whose label matches no box
                ' is passed over without notice.
                Do Until rs.EOF
                    ctl = TableLayoutPanel_TX_NEW_CURR
                    Dim intID = CInt(ComboYear.SelectedValue & ComboQuater.SelectedValue)
                    Dim drv As DataRowView
                    Dim dtb As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    ' Starting from the panel itself, GetNextControl with forward set to True
                    ' steps through its descendants in tab order and returns Nothing after the
                    ' last one, which ends the scan. ctl is reset to the panel for every row, so
                    ' each row searches the whole panel from the start.
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_TX_NEW_CURR.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        ' Only TextBox controls with TabStop set are candidates, so a matching
                        ' name on any other control, or on a box with TabStop off, never receives
                        ' a count.
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            ' The box name must equal the label exactly. The first matching box
                            ' gets the Total value as text and the search stops, so a later box
                            ' with the same name is never filled.
                            If ctl.Name = rs.Fields("AgeGroup").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()
                rs = Nothing
            End If
            ' Each section ends with a modal message box, so the handler pauses until the user
            ' dismisses it before running the next query.
            MsgBox("TX_NEW_CURR Done")

            '************************HVL**********************************************
            Dim sSQLSource, sPREGNANT, sBFeed, sattr As String
            ' This switch widens the comparison window to the twelve months ending at the quarter
            ' end. For Jul-Sep, StartDateLastMonthPeriod becomes 01/Oct of the previous year and
            ' EndDateLastMonthPeriod becomes 30/Sep of the typed year. The viral load queries that
            ' follow embed only PeriodEndMonth, and the NET_LOSS and NET_GAIN strings built
            ' earlier keep the values they were given.
            Select Case ComboQuater.Text
                Case "Jan-Mar"
                    StartDateLastMonthPeriod = "01/Apr/" & Val(ComboYear.Text) - 1 & ""
                    EndDateLastMonthPeriod = "31/Mar/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Apr/" & Val(ComboYear.Text) - 2 & ""
                    Dim Prevdatestring = "31/Mar/" & Val(ComboYear.Text) - 1 & ""
                Case "Apr-Jun"
                    StartDateLastMonthPeriod = "01/Jul/" & Val(ComboYear.Text) - 1 & ""
                    EndDateLastMonthPeriod = "30/Jun/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Jul/" & Val(ComboYear.Text) - 2 & ""
                    Dim Prevdatestring = "30/Jun/" & Val(ComboYear.Text) - 1 & ""
                Case "Jul-Sep"
                    StartDateLastMonthPeriod = "01/Oct/" & Val(ComboYear.Text) - 1 & ""
                    EndDateLastMonthPeriod = "30/Sep/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Oct/" & Val(ComboYear.Text) - 2 & ""
                    Dim Prevdatestring = "30/Sep/" & Val(ComboYear.Text) - 1 & ""
                Case "Oct-Dec"
                    StartDateLastMonthPeriod = "01/Jan/" & Val(ComboYear.Text) & ""
                    EndDateLastMonthPeriod = "31/Dec/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Jan/" & Val(ComboYear.Text) - 1 & ""
                    Dim Prevdatestring = "31/Dec/" & Val(ComboYear.Text) - 1 & ""
                Case "Oct-Sep"
                    StartDateLastMonthPeriod = "01/Oct/" & Val(ComboYear.Text) - 1 & ""
                    EndDateLastMonthPeriod = "30/Sep/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Oct/" & Val(ComboYear.Text) - 2 & ""
                    Dim Prevdatestring = "30/Sep/" & Val(ComboYear.Text) - 1 & ""
                Case Else
                    MsgBox("You have not yet selected the reporting period", MsgBoxStyle.Exclamation, "Missing period")
                    Exit Sub
            End Select

            Dim sVLTotal As String = "ViralLoadTestingTotal_Aggregate"
            Loopcounter = 0
            ' Viral load totals use only the quarter end. Unlike the other sections, this query
            ' and the two after it write into TableLayoutPanel_ViralLoad by walking its Controls
            ' collection.
            sSQL = QueryIndicator_Parameter(sVLTotal).Replace("""" & " & EndDate & " & """", PeriodEndMonth)
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                ' Only the first of the three viral load queries clears the panel. The pregnant
                ' and breastfeeding queries add their rows on top, and a label that appears in
                ' more than one result is overwritten by the later query.
                Call ClearControls(TableLayoutPanel_ViralLoad)

                Do Until rs.EOF
                    Dim intIDVL = CInt(ComboYear.SelectedValue & ComboQuater.SelectedValue)
                    ' ShowResults is called once per result row with the facility box, the period
                    ' id and POS_VL. The id joins the selected year value and quarter value as
                    ' text before CInt, so a quarter value of 3 becomes the last digit after the
                    ' year's digits.
                    Call ShowResults(txtFacilityID, intIDVL, POS_VL)
                    Dim dtb As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    ' For Each over Controls sees only the panel's direct children, in collection
                    ' order. The tab-order walk in the other sections also reaches boxes nested
                    ' inside child containers.
                    For Each ctl In TableLayoutPanel_ViralLoad.Controls
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit For
                            End If
                        End If
                    Next
                    rs.MoveNext()
                Loop
                rs.Close()
            End If

            Dim sVLPregnant As String = "ViralLoadTestingTotal_Pregnant_Aggregate"
            Loopcounter = 0
            ' Uses the same matching as the total query, with rows from the pregnant-women variant
            ' of the stored query, again filled at the quarter end.
            sSQL = QueryIndicator_Parameter(sVLPregnant).Replace("""" & " & EndDate & " & """", PeriodEndMonth)
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                Do Until rs.EOF
                    For Each ctl In TableLayoutPanel_ViralLoad.Controls
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit For
                            End If
                        End If
                    Next
                    rs.MoveNext()
                Loop
                rs.Close()
            End If

            Dim sVLBFeed As String = "ViralLoadTestingTotal_BFeed_Aggregate"
            Loopcounter = 0
            ' Breastfeeding rows follow the same pattern. After this third query rs is closed, and
            ' the panel holds the three results combined.
            sSQL = QueryIndicator_Parameter(sVLBFeed).Replace("""" & " & EndDate & " & """", PeriodEndMonth)
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                Do Until rs.EOF
                    For Each ctl In TableLayoutPanel_ViralLoad.Controls
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit For
                            End If
                        End If
                    Next
                    rs.MoveNext()
                Loop
                rs.Close()
            End If
            MsgBox("HVL Done")

            '************************TX_TB**********************************************
            Select Case ComboQuater.Text
                ' For TX_TB the window is the six months ending at the quarter end: Jan-Mar gives
                ' 01/Oct of the previous year to 31/Mar, and Apr-Jun gives 01/Jan to 30/Jun. The
                ' TB queries below compute the same six months inside the SQL directly from
                ' PeriodEndMonth.
                Case "Jan-Mar"
                    StartDateLastMonthPeriod = "01/Oct/" & Val(ComboYear.Text) - 1 & ""
                    EndDateLastMonthPeriod = "31/Mar/" & Val(ComboYear.Text) & ""
                Case "Apr-Jun"
                    StartDateLastMonthPeriod = "01/Jan/" & Val(ComboYear.Text) - 0 & ""
                    EndDateLastMonthPeriod = "30/Jun/" & Val(ComboYear.Text) & ""
                Case "Jul-Sep"
                    StartDateLastMonthPeriod = "01/Apr/" & Val(ComboYear.Text) & ""
                    EndDateLastMonthPeriod = "30/Sep/" & Val(ComboYear.Text) & ""
                Case "Oct-Dec"
                    StartDateLastMonthPeriod = "01/Jul/" & Val(ComboYear.Text) & ""
                    EndDateLastMonthPeriod = "31/Dec/" & Val(ComboYear.Text) & ""
                Case "Oct-Sep"
                    StartDateLastMonthPeriod = "01/Apr/" & Val(ComboYear.Text) & ""
                    EndDateLastMonthPeriod = "30/Sep/" & Val(ComboYear.Text) & ""
                Case Else
                    MsgBox("You have not yet selected the reporting period", MsgBoxStyle.Exclamation, "Missing period")
                    Exit Sub
            End Select

            ' Derives each patient's ART start as the earliest visit whose ARVStatusCode is not 1
            ' or 5, replaced by the start date at another clinic when that is earlier, with TI
            ' then 'Yes'. With no other-clinic row the comparison is Null and IIf takes its false
            ' branch, keeping the first visit. New_Already_ART counts month boundaries to the
            ' quarter end: a start in Nov before a 31 Mar end gives 4, so NewART; more than 5
            ' gives AlreadyART. Age counts year boundaries between birth and start.
            sSQLSource = "SELECT AgeAtStartART.PatientID, AgeAtStartART.Age, AgeAtStartART.FirstVisitDate AS DateStartART, IIf(DateDiff('m',[FirstVisitDate],#" & PeriodEndMonth & "#)>5,'AlreadyART','NewART') AS New_Already_ART
        FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate]) AS Age, FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART"
            ' Adds the start date and the new-or-already label to each patient of the
            ' current-on-treatment query TX_CURR_DATE. The LEFT JOIN keeps current patients with
            ' no qualifying ART visit, whose New_Already_ART is Null. The age band comes from the
            ' AgeGroup_65Plus column that query returns.
            sattr = "SELECT qCurrBaseSub.PatientID, qCurrBaseSub.LastVisitDate,AgeGroup_65Plus as AgeGroup, DateStartART.DateStartART, DateStartART.New_Already_ART
            FROM (" & TX_CURR_DATE & ")  AS qCurrBaseSub LEFT JOIN (" & sSQLSource & ") AS DateStartART ON qCurrBaseSub.PatientID = DateStartART.PatientID"

            'TB Screen
            sPREGNANT = "SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.TBScreeningIDSameDayScreening
        FROM tblVisits
        WHERE (((tblVisits.VisitDate)>=DateSerial(Year(DateAdd('m',-5,#" & PeriodEndMonth & "#)),Month(DateAdd('m',-5,#" & PeriodEndMonth & "#)),1) And (tblVisits.VisitDate)<=DateSerial(Year(DateAdd('m',0,#" & PeriodEndMonth & "#)),Month(DateAdd('m',0,#" & PeriodEndMonth & "#))+1,0)) AND ((tblVisits.TBScreeningIDSameDayScreening) IN ('SC -ve','TB Susp','TB Pres','TB SC +ve','TB SC -ve')))"

            ' Here sPREGNANT holds screening visits. Its window runs from the first day of the
            ' month five months before PeriodEndMonth to DateSerial with the month plus one and
            ' day 0, which is the last day of the end month; for 31/Mar that is 1 Oct of the
            ' previous year to 31 Mar. This query keeps each patient's latest screening date in
            ' that window.
            sBFeed = " SELECT TBScreen.PatientID, Max(TBScreen.VisitDate) AS MaxOfVisitDate
        FROM (" & sPREGNANT & ") AS TBScreen
        GROUP BY TBScreen.PatientID "

            ' Joining back on patient and latest date recovers the screening row itself. Two
            ' screening rows on the same latest date both survive.
            Dim sTX_TB As String = " SELECT TBScreen.*
        FROM (" & sPREGNANT & ") AS TBScreen INNER JOIN  (" & sBFeed & ") AS TBScreen1 ON (TBScreen.VisitDate = TBScreen1.MaxOfVisitDate) AND (TBScreen.PatientID = TBScreen1.PatientID) "

            'TB Suspects
            sPREGNANT = " SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.TBScreeningIDSameDayScreening
        FROM tblVisits
        WHERE (((tblVisits.VisitDate)>=DateSerial(Year(DateAdd('m',-5,#" & PeriodEndMonth & "#)),Month(DateAdd('m',-5,#" & PeriodEndMonth & "#)),1) And (tblVisits.VisitDate)<=DateSerial(Year(DateAdd('m',0,#" & PeriodEndMonth & "#)),Month(DateAdd('m',0,#" & PeriodEndMonth & "#))+1,0)) AND ((tblVisits.TBScreeningIDSameDayScreening) In ('TB Susp','TB Pres','TB SC +ve'))) "


            ' The suspect codes are a subset of the screening codes. This query keeps one row per
            ' patient with the latest suspect-type visit in the same six months, and sTBSuspects
            ' holds exactly that text.
            sBFeed = " SELECT TBSuspect.PatientID, Max(TBSuspect.VisitDate) AS SuspectDate
        FROM (" & sPREGNANT & ") AS TBSuspect
        GROUP BY TBSuspect.PatientID "
            Dim sTBSuspects As String = sBFeed

            'No. Screened
            Dim sNScreen As String = "SELECT TBScreen2.PatientID, IIf([SuspectDate] Is Null,'Den_ScreenNeg_' & [New_Already_ART] & '_' & [AgeGroup],'Den_ScreenPos_' & [New_Already_ART] & '_' & [AgeGroup]) AS ScreenStatus
        FROM (" & sattr & ") AS  TX_CURR_Monthly2 INNER JOIN ( (" & sTX_TB & ") AS TBScreen2 LEFT JOIN (" & sTBSuspects & ") AS  TBSuspect1 ON TBScreen2.PatientID = TBSuspect1.PatientID) ON TX_CURR_Monthly2.PatientID = TBScreen2.PatientID "

            'New on TB Treatment
            Dim sTX_StartTB As String = " SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.TBRXID
        FROM tblVisits
        WHERE (((tblVisits.VisitDate)>=DateSerial(Year(DateAdd('m',-5,#" & PeriodEndMonth & "#)),Month(DateAdd('m',-5,#" & PeriodEndMonth & "#)),1) And (tblVisits.VisitDate)<=DateSerial(Year(DateAdd('m',0,#" & PeriodEndMonth & "#)),Month(DateAdd('m',0,#" & PeriodEndMonth & "#))+1,0)) AND (((tblVisits.TBRXID)='START TB'))) "

            ' Reduces START TB visits in the six-month window to one row per patient with the
            ' latest start date.
            sBFeed = " SELECT TBRx.PatientID, Max(TBRx.VisitDate) AS MaxOfVisitDate
        FROM (" & sTX_StartTB & ") AS  TBRx
        GROUP BY TBRx.PatientID
        "

            ' Only patients in the current-on-treatment list are counted, each labelled Num_NewTB_
            ' plus the ART label and the age band. The & operator in this SQL dialect treats a
            ' Null operand as empty, so a missing New_Already_ART leaves a gap in the label
            ' instead of making it Null.
            Dim sTB_Status As String = " SELECT TBRx1.PatientID, 'Num_NewTB_' & [New_Already_ART] & '_' & [AgeGroup] AS AgeGroup2
        FROM (" & sattr & ") AS TX_CURR_Monthly2 INNER JOIN (" & sBFeed & ") AS TBRx1 ON TX_CURR_Monthly2.PatientID = TBRx1.PatientID "

            Dim sNewTB As String = " SELECT TBRx2.AgeGroup2 AS AgeGroup, Count(TBRx2.PatientID) AS Total
        FROM (" & sTB_Status & ") AS  TBRx2
        GROUP BY TBRx2.AgeGroup2
        "
            'TB Lam done not on this line list for now

            'Samples for TB Screening for those Not on TB Rx and Not TB Prev
            Dim sDENO3 As String = " SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.TBScreeningID, IIf([TBScreeningID] In ('SS+','SS-'),'Den_Smear_Test',IIf([TBScreeningID] In ('GX-ve','GX+ve'),'Den_mWRD_Test',IIf([TBScreeningID] In ('CXR+','CXR-','TB LAM +ve','TB LAM -ve'),'Den_Additional_Test',''))) AS AgeGroup
        FROM tblVisits
        WHERE (((tblVisits.VisitDate)>=DateSerial(Year(DateAdd('m',-5,#" & PeriodEndMonth & "#)),Month(DateAdd('m',-5,#" & PeriodEndMonth & "#)),1) And (tblVisits.VisitDate)<=DateSerial(Year(DateAdd('m',0,#" & PeriodEndMonth & "#)),Month(DateAdd('m',0,#" & PeriodEndMonth & "#))+1,0)) AND ((tblVisits.TBScreeningID) In ('SS+','SS-','GX-ve','GX+ve','CXR+','CXR-','TB LAM -ve','TB LAM +ve'))) "

            ' Grouping by patient and test category keeps one row per patient per category. A
            ' patient with both an SS+ and a GX+ve visit therefore counts once under
            ' Den_Smear_Test and once under Den_mWRD_Test.
            sBFeed = "SELECT Sample.PatientID, Sample.AgeGroup
        FROM (" & sDENO3 & ") AS  Sample
        GROUP BY Sample.PatientID, Sample.AgeGroup "
            ' Counts sample categories for current patients only. The empty category cannot occur,
            ' because the WHERE clause limits TBScreeningID to exactly the eight codes the IIf
            ' maps.
            Dim sSample As String = " SELECT Sample1.AgeGroup, Count(Sample1.PatientID) AS Total
        FROM (" & sattr & ") AS TX_CURR_Monthly2 INNER JOIN (" & sBFeed & ") AS Sample1 ON TX_CURR_Monthly2.PatientID = Sample1.PatientID
        GROUP BY Sample1.AgeGroup
        "

            'Those Positive on TB Microscopy
            Dim sAllPositive As String = " SELECT tblVisits.PatientID, tblVisits.VisitDate, iif(tblVisits.TBScreeningID='GX+ve','Den_GExpert_Positive',iif(tblVisits.TBScreeningID='CXR+','Den_xray_suggestive',iif(tblVisits.TBScreeningID='TB LAM +ve','Den_xray_suggestive',iif(tblVisits.TBScreeningID='SS+','Den_Smear_Positive','')))) as TBPosCategory
        FROM tblVisits
        WHERE (((tblVisits.VisitDate)>=DateSerial(Year(DateAdd('m',-5,#" & PeriodEndMonth & "#)),Month(DateAdd('m',-5,#" & PeriodEndMonth & "#)),1) And (tblVisits.VisitDate)<=DateSerial(Year(DateAdd('m',0,#" & PeriodEndMonth & "#)),Month(DateAdd('m',0,#" & PeriodEndMonth & "#))+1,0)) AND ((tblVisits.TBScreeningID) In ('SS+','GX+ve','CXR+','TB LAM +ve'))) "

            ' Finds each patient's latest positive visit date in the six-month window. The next
            ' line joins back on patient and date to fetch that visit's category, so only the most
            ' recent positive result is counted.
            sBFeed = " SELECT SamplePositive.PatientID, Max(SamplePositive.VisitDate) AS MaxOfVisitDate
        FROM (" & sAllPositive & ") AS SamplePositive
        GROUP BY SamplePositive.PatientID
        "
            ' CXR+ and TB LAM +ve both map to Den_xray_suggestive, so their patients share one
            ' count. Two positives on the same latest date give two rows.
            sBFeed = "Select A.PatientID, A.TBPosCategory FROM (" & sAllPositive & ") AS A inner join (" & sBFeed & ") AS B ON A.PatientID=B.PatientID and A.VisitDate=B.MaxOfVisitDate  "
            Dim sMicroScopy As String = " SELECT TBPosCategory AS AgeGroup, Count(SamplePositive1.PatientID) AS Total
        FROM (" & sattr & ") AS TX_CURR_Monthly2 INNER JOIN (" & sBFeed & ") AS SamplePositive1 ON TX_CURR_Monthly2.PatientID = SamplePositive1.PatientID
        GROUP BY TBPosCategory"

            ' Stacks four grouped results into one AgeGroup/Total recordset: screening status, new
            ' TB treatment, sample categories and positive categories. Their label prefixes
            ' differ, so UNION's removal of duplicate rows never merges counts from different
            ' parts.
            sSQL = "SELECT TBScreen_Final.ScreenStatus AS AgeGroup, Count(TBScreen_Final.PatientID) AS Total
       FROM (" & sNScreen & ") AS TBScreen_Final
        GROUP BY TBScreen_Final.ScreenStatus 
        UNION
         SELECT TBRx2.AgeGroup2 AS AgeGroup, Count(TBRx2.PatientID) AS Total
        FROM (" & sTB_Status & ") AS  TBRx2
        GROUP BY TBRx2.AgeGroup2
        UNION 
        " & sSample & "
        UNION 
        " & sMicroScopy & ""
            '**************************************************************************************************************
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                ' The TX_TB panel is filled with the same tab-order search. ShowResults runs once
                ' per row with POS_TX_TB and the period id.
                Call ClearControls(TableLayoutPanel_TX_TB)

                Do Until rs.EOF
                    ctl = TableLayoutPanel_TX_TB
                    Dim intID1 = CInt(ComboYear.SelectedValue & ComboQuater.SelectedValue)
                    Call ShowResults(txtFacilityID, intID1, POS_TX_TB)
                    Dim drv As DataRowView
                    Dim dtb As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_TX_TB.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()
            End If
            MsgBox("TX_TB Done")

            '***************************************************************************************
            'TB_PREV

            '***************************************************************************************
            Select Case ComboQuater.Text
                ' PeriodEndMonth is untouched by this switch, so the TB_PREV queries below still
                ' embed the quarter end set by the first switch.
                Case "Jan-Mar"
                    Testdate = "01/Oct/" & Val(ComboYear.Text) - 1 & ""
                    PeriodStartMonth = "31/Mar/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Apr/" & Val(ComboYear.Text) - 1 & ""
                    Dim Prevdatestring = "30/Sep/" & Val(ComboYear.Text) - 1 & ""
                Case "Apr-Jun"
                    Testdate = "01/Oct/" & Val(ComboYear.Text) - 1 & ""
                    PeriodStartMonth = "30/Jun/" & Val(ComboYear.Text) & ""
                Case "Jul-Sep"
                    Testdate = "01/Apr/" & Val(ComboYear.Text) & ""
                    PeriodStartMonth = "30/Sep/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Oct/" & Val(ComboYear.Text) - 1 & ""
                    Dim Prevdatestring = "31/Mar/" & Val(ComboYear.Text) & ""
                Case "Oct-Dec"
                    Testdate = "01/Oct/" & Val(ComboYear.Text) & ""
                    PeriodStartMonth = "31/Dec/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Apr/" & Val(ComboYear.Text) & ""
                    Dim Prevdatestring = "30/Jun/" & Val(ComboYear.Text) & ""
                Case "Oct-Sep"
                    Testdate = "01/Apr/" & Val(ComboYear.Text) & ""
                    PeriodStartMonth = "30/Sep/" & Val(ComboYear.Text) & ""
                    Dim PrevStartDate3 = "01/Oct/" & Val(ComboYear.Text) - 1 & ""
                    Dim Prevdatestring = "31/Mar/" & Val(ComboYear.Text) & ""
                Case Else
                    MsgBox("You have not yet selected the reporting period", MsgBoxStyle.Exclamation, "Missing period")
                    Exit Sub
            End Select

            ' Uses the same start-date derivation as the TX_TB source, but with an 11-month
            ' cut-off and labels that carry an _IPT suffix. A start in Apr of the previous year
            ' before a 31 Mar end is 11 month boundaries away, so NewART_IPT; a start in Mar is 12
            ' away, so AlreadyART_IPT.
            sSQLSource = "SELECT AgeAtStartART.PatientID, AgeAtStartART.Age, AgeAtStartART.FirstVisitDate AS DateStartART, IIf(DateDiff('m',[FirstVisitDate],#" & PeriodEndMonth & "#)>11,'AlreadyART_IPT','NewART_IPT') AS New_Already_ART
        FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate]) AS Age, FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART"
            ' Switch builds the band from the age in the current list and SexID: for a child under
            ' 15 it is NewART_IPT_, then the SexID value, then LT15, and an age of exactly 15 goes
            ' to GT15. A Null age matches neither condition, so Switch returns Null.
            sattr = "SELECT qCurrBaseSub.PatientID, qCurrBaseSub.LastVisitDate, Switch(qCurrBaseSub.[Age]<15,[New_Already_ART] & '_' & [SexID] & 'LT15',qCurrBaseSub.[Age]>=15,[New_Already_ART] & '_' & [SexID] & 'GT15') AS AgeGroup, DateStartART.DateStartART, DateStartART.New_Already_ART
            FROM (" & TX_CURR_DATE & ")  AS qCurrBaseSub LEFT JOIN (" & sSQLSource & ") AS DateStartART ON qCurrBaseSub.PatientID = DateStartART.PatientID"

            ' Preventive therapy starts come from an older six-month window, from the first day of
            ' the month 11 months before the quarter end to the last day of the month 6 months
            ' before it. For 31/Mar that is 1 Apr to 30 Sep of the previous year, so each start
            ' has had at least six months to complete by the quarter end.
            Dim sTB_Start As String = " SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.TBRXIPTID
        FROM tblVisits
        WHERE (((tblVisits.VisitDate)>=DateSerial(Year(DateAdd('m',-11,#" & PeriodEndMonth & "#)),Month(DateAdd('m',-11,#" & PeriodEndMonth & "#)),1) And (tblVisits.VisitDate)<=DateSerial(Year(DateAdd('m',-6,#" & PeriodEndMonth & "#)),Month(DateAdd('m',-6,#" & PeriodEndMonth & "#))+1,0)) AND ((tblVisits.TBRXIPTID) IN ('START IPT','START INH','START 3HP')))"
            ' Only current patients count. Grouping by patient and band keeps the latest start per
            ' patient, so a patient who started twice in the window counts once.
            Dim sTX_Start As String = " SELECT IPTStart.PatientID, Max(IPTStart.VisitDate) AS IPTStartDate, TX_CURR_Monthly2.AgeGroup
        FROM (" & sattr & ") AS TX_CURR_Monthly2 INNER JOIN (" & sTB_Start & ") AS IPTStart ON TX_CURR_Monthly2.PatientID = IPTStart.PatientID
        GROUP BY IPTStart.PatientID, TX_CURR_Monthly2.AgeGroup"

            ' Denominator labels are Den_ plus the band, for example Den_NewART_IPT_ followed by
            ' the SexID value and LT15.
            Dim sNum_Start As String = " SELECT 'Den_' & [AgeGroup] AS AgeGroup1, Count(IPTStart1.PatientID) AS Total
        FROM (" & sTX_Start & ") AS IPTStart1
        GROUP BY 'Den_' & [AgeGroup]"

            ' Completion visits are not limited by date, so any CPLT IPT visit in the file
            ' qualifies. The next query keeps each patient's latest one.
            Dim sTB_Complete As String = " SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.TBRXIPTID FROM tblVisits WHERE (((tblVisits.TBRXIPTID)='CPLT IPT'))"
            Dim sTX_Complete As String = " SELECT IPTComplete.PatientID, Max(IPTComplete.VisitDate) AS IPTCompleteDate, 'IPT_Complete' AS AgeGroup
        FROM (" & sTB_Complete & ") AS IPTComplete
        GROUP BY IPTComplete.PatientID, 'IPT_Complete'"
            ' Pairs each counted start with the patient's latest completion and keeps the pair
            ' only when the completion falls on or after the start. A same-day completion gives 0
            ' and counts; one recorded 10 days before the start gives -10 and is dropped. The band
            ' comes from the start side.
            Dim Combined As String = "SELECT IPTStart1.AgeGroup, IPTComplete1.PatientID, IPTStart1.IPTStartDate, IPTComplete1.IPTCompleteDate, DateDiff('d',[IPTStartDate],[IPTCompleteDate]) AS IPTPeriod
        FROM (" & sTX_Start & ") AS IPTStart1 INNER JOIN (" & sTX_Complete & ") AS IPTComplete1 ON IPTStart1.PatientID = IPTComplete1.PatientID
        WHERE (((DateDiff('d',[IPTStartDate],[IPTCompleteDate]))>=0))"

            ' Numerator labels are Num_ plus the same band. Completions are only counted for
            ' patients in the start list, so every Num_ row in the result has a Den_ row with the
            ' same suffix.
            Dim sNum_Complete As String = " SELECT 'Num_' & [AgeGroup] AS AgeGroup1, Count(IPTComplete2.PatientID) AS Total
        FROM (" & Combined & ") AS IPTComplete2
        GROUP BY 'Num_' & [AgeGroup]"


            ' The union exposes its label as AgeGroup1, the column the fill loop below reads.
            sSQL = "Select * from (" & sNum_Start & ") AS IPTStart2
        UNION
        Select * from (" & sNum_Complete & ") AS IPTComplete3
        "
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                Call ClearControls(TableLayoutPanel_TB_PREV)

                Do Until rs.EOF
                    ctl = TableLayoutPanel_TB_PREV
                    Dim intID2 = CInt(ComboYear.SelectedValue & ComboQuater.SelectedValue)
                    Call ShowResults(txtFacilityID, intID2, POS_TB_PREV)
                    Dim drv As DataRowView
                    Dim dtb As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_TB_PREV.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup1").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()
            End If
            MsgBox("TB_PREV Done")


            '************************************New version for MER 2.5****************************************

            '**************************************TX_ML*******************************
            sSQL = sSQLattr

            ' TX_ML runs sSQLattr, which was built from NET_LOSS before the file dialog. It
            ' therefore uses the previous quarter end computed at the top, not the later window
            ' values. Its rows match boxes by AgeGroup.
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                Call ClearControls(TableLayoutPanel_TX_ML)

                Do Until rs.EOF
                    ctl = TableLayoutPanel_TX_ML
                    Dim intID = CInt(ComboYear.SelectedValue & ComboQuater.SelectedValue)
                    Dim drv As DataRowView
                    Dim dtb As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_TX_ML.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()
            End If
            MsgBox("TX_ML Done")

            '**************************************TX_RTT*******************************
            sSQL = sSQLRTT
            ' Counts NET_GAIN rows per TX_NEW_RTT value and exposes that value as AgeGroup1 for
            ' the box match.
            sSQL = "SELECT sSQL1.TX_NEW_RTT as AgeGroup1, Count(sSQL1.PatientID) AS Total FROM (" & sSQL & ") AS sSQL1 GROUP BY sSQL1.TX_NEW_RTT"
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                ' Only this first TX_RTT query clears the panel. The IndicatorName and 12-month
                ' queries that follow add their labels into it.
                Call ClearControls(TableLayoutPanel_TX_RTT)

                Do Until rs.EOF
                    ctl = TableLayoutPanel_TX_RTT
                    Dim drv As DataRowView
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_TX_RTT.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup1").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()
            End If
            sSQL = sSQLRTT
            ' Makes a second pass over the same NET_GAIN rows, limited to TX_RTT = 'Yes' and
            ' labelled by IndicatorName.
            sSQL = "SELECT sSQL1.IndicatorName as AgeGroup1, Count(sSQL1.PatientID) AS Total FROM (" & sSQL & ") AS sSQL1 where TX_RTT='Yes' GROUP BY sSQL1.IndicatorName"
            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()


                Do Until rs.EOF
                    ctl = TableLayoutPanel_TX_RTT
                    Dim drv As DataRowView
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_TX_RTT.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup1").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()
            End If

            sSQL = sSQLRTT
            ' Returns one TX_RTT_12Plus row that counts returners whose interruption lasted 12
            ' months or longer. Grouping by a constant yields no row at all when none qualify, so
            ' that box receives nothing from this query.
            sSQL = "SELECT 'TX_RTT_12Plus' as AgeGroup1, Count(sSQL1.PatientID) AS Total FROM (" & sSQL & ") AS sSQL1 where TX_RTT='Yes' and TX_Interuption_Months>=12 GROUP BY 'TX_RTT_12Plus'
"

            If ConnectRS1(Conn, rs, sSQL, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()


                Do Until rs.EOF
                    ctl = TableLayoutPanel_TX_RTT
                    Dim drv As DataRowView
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_TX_RTT.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup1").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()
            End If

            MsgBox("TX_RTT Done")

            'loading aggregate hvl data
            Select Case ComboQuater.Text
                ' From here the period is the whole quarter: PeriodStartMonth moves to its first
                ' day, so Jan-Mar becomes 01/Jan to 31/Mar for the analysis queries that fill
                ' StartDate placeholders.
                Case "Jan-Mar"
                    PeriodStartMonth = "01/Jan/" & Val(ComboYear.Text) & ""
                    PeriodEndMonth = "31/Mar/" & Val(ComboYear.Text) & ""
                Case "Apr-Jun"
                    PeriodStartMonth = "01/Apr/" & Val(ComboYear.Text) & ""
                    PeriodEndMonth = "30/Jun/" & Val(ComboYear.Text) & ""
                Case "Jul-Sep"
                    PeriodStartMonth = "01/Jul/" & Val(ComboYear.Text) & ""
                    PeriodEndMonth = "30/Sep/" & Val(ComboYear.Text) & ""
                Case "Oct-Dec"
                    PeriodStartMonth = "01/Oct/" & Val(ComboYear.Text) & ""
                    PeriodEndMonth = "31/Dec/" & Val(ComboYear.Text) & ""
                Case Else
                    MsgBox("You have not yet selected the reporting period", MsgBoxStyle.Exclamation, "Missing period")
                    Exit Sub
            End Select

            'read analysis report
            Dim sSQlAnalysis As String
            Loopcounter = 0
            sSQlAnalysis = QueryIndicator_Parameter("Analysis-Report")
            sSQlAnalysis = sSQlAnalysis.Replace("""" & " & EndDate & " & """", PeriodEndMonth)
            sSQlAnalysis = sSQlAnalysis.Replace("""" & " & StartDate & " & """", PeriodStartMonth)
            sSQlAnalysis = sSQlAnalysis.Replace("tblExportPatients", "tblPatients")
            sSQlAnalysis = sSQlAnalysis.Replace("AgeGroup11", "AgeGroup1")


            Loopcounter = 0
            Dim sSQLTPT As String
            ' The TPT aggregate takes both dates and the tblPatients table name. Any AgeGroup11 in
            ' its text becomes AgeGroup1, the field name the loop below reads. Its rows go into
            ' TableLayoutPanel_HVL, which is cleared first.
            sSQLTPT = QueryIndicator_Parameter("TX_CURR_TPT_Aggregate")
            sSQLTPT = sSQLTPT.Replace("""" & " & EndDate & " & """", PeriodEndMonth)
            sSQLTPT = sSQLTPT.Replace("""" & " & StartDate & " & """", PeriodStartMonth)
            sSQLTPT = sSQLTPT.Replace("tblExportPatients", "tblPatients")
            sSQLTPT = sSQLTPT.Replace("AgeGroup11", "AgeGroup1")


            If ConnectRS1(Conn, rs, sSQLTPT, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                Call ClearControls(TableLayoutPanel_HVL)

                Do Until rs.EOF
                    ctl = TableLayoutPanel_HVL
                    Dim intID = CInt(ComboYear.SelectedValue & ComboQuater.SelectedValue)
                    Call ShowResults(txtFacilityID, intID, POS_Quarterly)
                    Dim drv As DataRowView
                    Dim dtb As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_HVL.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup1").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()

            End If

            Loopcounter = 0
            Dim sSQLVl As String
            ' Viral load analysis rows are matched by AgeGroup2 and written into the same HVL
            ' panel without clearing it again, so both result sets share that panel.
            sSQLVl = QueryIndicator_Parameter("ViralLoad_Aggregate")
            sSQLVl = sSQLVl.Replace("""" & " & EndDate & " & """", PeriodEndMonth)
            sSQLVl = sSQLVl.Replace("""" & " & StartDate & " & """", PeriodStartMonth)
            sSQLVl = sSQLVl.Replace("tblExportPatients", "tblPatients")
            sSQLVl = sSQLVl.Replace("AgeGroup11", "AgeGroup1")


            If ConnectRS1(Conn, rs, sSQLVl, True) Then
                If rs.RecordCount > 0 Then rs.MoveFirst()

                Do Until rs.EOF
                    ctl = TableLayoutPanel_HVL
                    Dim intID = CInt(ComboYear.SelectedValue & ComboQuater.SelectedValue)
                    Call ShowResults(txtFacilityID, intID, POS_Quarterly)
                    Dim drv As DataRowView
                    Dim dtb As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_HVL.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup2").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()

            End If

            MsgBox("Analysis Done")

            '**************************************************************************
            If ConnectRS1(Conn, rs, sSQLHTN, True) Then
                ' HTN uses sSQLHTN, which was built before the dialog with the quarter end.
                ' ShowResults runs once per row with POS_TX_HTN.
                If rs.RecordCount > 0 Then rs.MoveFirst()

                Call ClearControls(TableLayoutPanel_TX_HTN)

                Do Until rs.EOF
                    ctl = TableLayoutPanel_TX_HTN
                    Dim intID = CInt(ComboYear.SelectedValue & ComboQuater.SelectedValue)
                    Call ShowResults(txtFacilityID, intID, POS_TX_HTN)
                    Dim drv As DataRowView
                    Dim dtb As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
                    While Not ctl Is Nothing
                        ctl = Me.TableLayoutPanel_TX_HTN.GetNextControl(ctl, True)

                        If ctl Is Nothing Then Exit While
                        If TypeOf (ctl) Is TextBox And ctl.TabStop = True Then
                            If ctl.Name = rs.Fields("AgeGroup").Value Then
                                ctl.Text = rs.Fields("Total").Value
                                Exit While
                            End If
                        End If
                    End While
                    rs.MoveNext()
                Loop
                rs.Close()
                ' This message sits inside the If, so it appears only when the HTN query opened,
                ' unlike the other sections' messages.
                MsgBox("HTN Done")
            End If

            '*******************************************************************

            SaveData(TableLayoutPanel_TX_NEW_CURR, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear, "TX_NEW/CURR")
            ' SaveData runs for each panel in turn, starting with the TX_NEW/CURR save just before
            ' this one. Each call gets the panel, its position value, the facility box, both
            ' period combos and a caption. The saves run only after every section above has
            ' finished, and only if no Exit Sub was reached.
            SaveData(TableLayoutPanel_ViralLoad, POS_VL, txtFacilityID, ComboQuater, ComboYear, "Viral Load")
            SaveData(TableLayoutPanel_TX_TB, POS_TX_TB, txtFacilityID, ComboQuater, ComboYear, "TX_TB")
            SaveData(TableLayoutPanel_TB_PREV, POS_TB_PREV, txtFacilityID, ComboQuater, ComboYear, "TB_PREV")
            SaveData(TableLayoutPanel_TX_ML, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear, "TX_ML")
            SaveData(TableLayoutPanel_TX_RTT, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear, "TX_RTT")
            ' Both analysis panels pass the literal 27 where the other saves pass a named POS_
            ' value.
            SaveData(TableLayoutPanel_HVL, 27, txtFacilityID, ComboQuater, ComboYear, "HVL Analysis")
            SaveData(TableLayoutPanel_TPT, 27, txtFacilityID, ComboQuater, ComboYear, "TPT Analysis")
            SaveData(TableLayoutPanel_TX_HTN, POS_TX_HTN, txtFacilityID, ComboQuater, ComboYear, "TX_HTN")
            ' The chosen file stays open until every save has run.
            Conn.Close()

        End If


    End Sub
End Class
