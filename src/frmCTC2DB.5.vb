Imports System.Data.SqlClient

Partial Public Class frmCTC2DB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the SQL Server connection string anew on each call from ModConnection.Server, so a
    ''' change to that server name affects the next Delete or Delete1 call. It uses SQL Server
    ''' authentication instead of the Windows login. It encrypts the link but does not check the
    ''' server certificate. It waits up to 300 seconds to open. That timeout covers opening only,
    ''' and each SqlCommand keeps its own command timeout.
    ''' </summary>
    Private Function GetConnectionString() As String
        Return "Data Source=" & ModConnection.Server & ";" &
               "Initial Catalog=CTC2DataAnalysis; Integrated Security=False; " &
               "Encrypt=yes;TrustServerCertificate=True; uid ='sa';password = '<password>';Connection Timeout=300"

    End Function
    ''' <summary>
    ''' Microsoft.Jet.OLEDB.4.0 exists only as a 32-bit provider, so the process has to run as x86
    ''' to open these files.
    ''' </summary>
    Private Function GetSorceConnectionString() As String
        ' DBpath2 is read when the function runs, so the string points at whichever path was last
        ' assigned to DBpath2.
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBpath2 & ";Persist Security Info=True;" &
                "Jet OLEDB:Database Password= <password>"
    End Function
    ''' <summary>
    ''' Returns exactly the same text as GetSorceConnectionString, built from DBpath2 at call time.
    ''' </summary>
    Private Function GetSorceConnectionString1() As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBpath2 & ";Persist Security Info=True;" &
                "Jet OLEDB:Database Password= <password>"
    End Function


    ''' <summary>
    ''' Each table is emptied through its own connection with no transaction. An error stops the
    ''' remaining deletes and skips the message, and the tables already emptied stay empty.
    ''' </summary>
    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        Delete("tblPatients")
        Delete("tblVisits")
        Delete("tblStatus")
        Delete("tblTests")
        Delete("tblStartARTanotherClinic")
        Delete("tblAppointments")
        Delete("tblARVAdherenceReasons")
        Delete("tblARVReasons")
        Delete("tblEducation")
        Delete("tblEligibility")
        Delete("tblExposedInfantMedication")
        Delete("tblExposedInfantProblems")
        Delete("tblExposedInfants")
        Delete("tblExposedInfantTests")
        Delete("tblExposedInfantVisits")
        Delete("tblFamilyInfo")
        Delete("tblOtherMedication")
        Delete("tblPatientClassifications")
        ' tblPatientClassifications is named three times. The second and third calls run after the
        ' first has already removed every row, so they delete nothing more but still each open a
        ' connection.
        Delete("tblPatientClassifications")
        Delete("tblPregnancies")
        Delete("tblProblems")
        Delete("tblReferralsTo")
        Delete("tblAIDSdefiningEvents")
        Delete("tblPatientClassifications")
        Delete("tblExportHTC")
        ' Reached only when every Delete call above returned without an exception. The message
        ' gives no row counts.
        MsgBox("Data deleted")


    End Sub
    ''' <summary>
    ''' The DELETE has no WHERE clause, so every row of the table goes. The SQL runs when
    ''' ExecuteReader is called, and the Using block closes the connection along with the reader.
    ''' </summary>
    Private Sub Delete(tablename As String)
        ' A fresh connection string and connection for each call means no connection or
        ' transaction is shared between tables, so each DELETE commits as soon as it runs.
        Dim con As String = GetConnectionString()

        Using sourceConnection As New SqlConnection(con)

            sourceConnection.Open()

            ' The table name is joined into the SQL text because SQL Server parameters can stand
            ' only for values, not for table names. Every call to Delete in cmdDelete_Click passes
            ' a fixed literal.
            Dim commandRowCount As New SqlCommand("Delete FROM " + tablename + ";",
                                             sourceConnection)


            ' commandSourceData refers to the same SqlCommand object, so the DELETE is executed
            ' once, through this name.
            Dim commandSourceData As SqlCommand = commandRowCount
            ' The reader is never read. Its RecordsAffected property would hold the number of rows
            ' deleted.
            Dim reader As SqlDataReader = commandSourceData.ExecuteReader()
        End Using
    End Sub
    ''' <summary>
    ''' Only rows whose HFRCode equals CTCID are removed. A Nothing CTCID is sent as an empty
    ''' string, not as NULL.
    ''' </summary>
    Private Sub Delete1(tablename As String)
        ' Like Delete, it opens its own connection for each call, so each filtered delete commits
        ' on its own.
        Dim con As String = GetConnectionString()

        Using sourceConnection As New SqlConnection(con)

            sourceConnection.Open()

            ' The table name is concatenated, while the facility code goes through a parameter, so
            ' the code value needs no quoting.
            Dim commandRowCount As New SqlCommand("Delete FROM " + tablename + "   where HFRCode=@HFRCode;",
                                             sourceConnection)
            ' AddWithValue infers the type from the .NET value, so the String is sent as nvarchar.
            ' A NULL never equals an empty string, so a Nothing CTCID removes only rows whose
            ' HFRCode is empty. Rows with a NULL HFRCode stay.
            commandRowCount.Parameters.AddWithValue("@HFRCode", If(CTCID, ""))


            Dim commandSourceData As SqlCommand = commandRowCount
            Dim reader As SqlDataReader = commandSourceData.ExecuteReader()
        End Using
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' All work for this button lives in SearchSubDirectories. The handler passes nothing and
        ' checks no result.
        SearchSubDirectories()
    End Sub
    ''' <summary>
    ''' Walks the ticked entries of ListFiles one at a time. For each one it points DBpath2 at the
    ''' file, opens it through ConnectDatabase2 and reads the facility HFRCode from tblconfig. It
    ''' then runs the current-on-treatment query for the StartDate1 to EndDate2 window. The
    ''' resulting rows are opened and closed without being copied anywhere, and the single conDB
    ''' connection is reused for every file.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim conDB As New ADODB.Connection
        Dim PatientStartRecordset As ADODB.Recordset
        Dim db, Sq1, Db1, DateStart, DateEnd As String
        Dim HFRcode As String
        Dim nCounter As Integer
        ' Declared As Object, so Checked and Text are resolved by late binding at run time. An
        ' item lacking either member fails only when it is reached.
        Dim objListItem As Object
        Dim rs As ADODB.Recordset
        nCounter = 0
        For Each objListItem In ListFiles.Items
            ' nCounter counts every item visited, ticked or not.
            nCounter = nCounter + 1
            If objListItem.Checked = True Then
                ' DBpath2 is read by the Jet connection-string builders, so it is set for each
                ' ticked file before connecting.
                DBpath2 = objListItem.Text
                db = DBpath2
                ' Each numbered MsgBox is modal and halts the loop until dismissed, which shows
                ' how far processing of the current file has got.
                MsgBox(1)
                ' One file that fails to connect ends the whole run, and the ticked files after it
                ' are not processed.
                If ConnectDatabase2(conDB, db) = False Then
                    MsgBox("Error: Connecting Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If
                Sq1 = "SELECT Format([RegionCode],'00') AS RegionCode1, Format([DistrictCode],'00') AS DistrictCode1, Format([facilitycode],'00') AS FacilityCode1, Format([HealthCentreCode],'00') AS HealthCentreCode1 FROM tblconfig"
                ' Overwrites the assignment above, so only this single-column query is sent to
                ' ConnectRS1.
                Sq1 = "SELECT HFRCode  FROM tblconfig"
                MsgBox(2)

                ' If tblconfig has no rows, HFRcode keeps the value set for an earlier file in
                ' this loop.
                If ConnectRS1(conDB, rs, Sq1, True) Then
                    If rs.RecordCount > 0 Then
                        ' Only the first row's code is taken when tblconfig holds several rows. A
                        ' NULL HFRCode comes back as DBNull, which VB cannot convert to String, so
                        ' this assignment would raise an error.
                        HFRcode = rs.Fields("HFRCode").Value
                    End If
                    ' Close is guarded because ADO raises an error when Close is called on a
                    ' recordset that is not open.
                    If rs.State = ADODB.ObjectStateEnum.adStateOpen Then rs.Close()
                    rs = Nothing
                End If

                ' DateStart and DateEnd go straight into Jet #...# date literals, so they are written
                ' with the month's name (a slashed date is read month first there).
                DateStart = Format(StartDate1.Value, "dd/MMM/yyyy")
                ' Every cut-off in the query below uses DateEnd: age, ART start, latest visit,
                ' latest appointment given and latest status are all taken as at that day.
                ' DateStart appears only in the recent-visit test. Age subtracts one while the
                ' birthday is still ahead, because Int(True) is -1. For example, with a March
                ' birthday and a January DateEnd 25 calendar years later, DateDiff gives 25. The
                ' 'mmdd' of DateEnd sorts first, so the age is 24, which for a male gives
                ' TX_CURR_M20to24.
                DateEnd = Format(EndDate2.Value, "dd/MMM/yyyy")
                ' A patient counts when their first own-clinic visit with ARVStatusCode 2, 3, 4,
                ' 6, 8, 9 or 10 falls on or before DateEnd. ExpectedLTF is 90 days after the
                ' latest DateOfAppointment among the appointments given most recently by DateEnd.
                ' Without an appointment it is 90 days after the last visit plus NumDaysDispensed,
                ' or else after the last visit itself. For example, a last visit on day D with 30
                ' days dispensed gives D plus 120. The patient stays if ExpectedLTF is after
                ' DateEnd or the last visit is on or after DateStart.
                Db1 = "SELECT CurrentART.PatientID, CurrentART.AgeGroup, CurrentART.ExpectedLTF, CurrentART.DateOfAppointment, CurrentART.Status, CurrentART.VisitDate, CurrentART.ARVStatusCode FROM (SELECT CumART.PatientID, Age.AgeGroup, DateAdd('d',90,IIf(Not IsNull([DateofAppointment]),[DateofAppointment],IIf(Not IsNull([NumDaysDispensed]),DateAdd('d',[NumDaysDispensed],[MostRecentVisitDateBeforeToDateNumDaysDispensed.VisitDate]),[MostRecentVisitDateBeforeToDateNumDaysDispensed.VisitDate]))) AS ExpectedLTF, Appointment3.DateOfAppointment, Status_Final.Status, MostRecentVisitDateBeforeToDateNumDaysDispensed.VisitDate, MostRecentVisitDateBeforeToDateNumDaysDispensed.ARVStatusCode FROM ((((SELECT AgeAtStartART.PatientID, AgeAtStartART.Age, AgeAtStartART.FirstVisitDate, AgeAtStartART.Sex, AgeAtStartART.TI FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age, FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) In (2,3,4,6,8,9,10))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART WHERE (((AgeAtStartART.FirstVisitDate1)<=#" & DateEnd & "#)))  AS CumART LEFT JOIN (SELECT CurrentAge.PatientID, CurrentAge.Age, CurrentAge.Sex, IIf([Age]<1 And [Sex]='Male','TX_CURR_MLT1',IIf([Age]<1 And [Sex]='Female','TX_CURR_FLT1',IIf([Age]<5 And [Sex]='Male','TX_CURR_M1to4',IIf([Age]<5 And [Sex]='Female','TX_CURR_F1to4',IIf([Age]<10 And [Sex]='Male','TX_CURR_M5to9',IIf([Age]<10 And [Sex]='Female','TX_CURR_F5to9',IIf([Age]<15 And [Sex]='Male','TX_CURR_M10to14',IIf([Age]<15 And [Sex]='Female','TX_CURR_F10to14',IIf([Age]<20 And [Sex]='Male','TX_CURR_M15to19',IIf([Age]<20 And [Sex]='Female','TX_CURR_F15to19',IIf([Age]<25 And [Sex]='Male','TX_CURR_M20to24',IIf([Age]<25 And [Sex]='Female','TX_CURR_F20to24',Null)))))))))))) AS AgeGroup1, IIf([Age]<25,Null,IIf([Age]<30 And [Sex]='Male','TX_CURR_M25to29',IIf([Age]<30 And [Sex]='Female','TX_CURR_F25to29',IIf([Age]<35 And [Sex]='Male','TX_CURR_M30to34',IIf([Age]<35 And [Sex]='Female','TX_CURR_F30to34',IIf([Age]<40 And [Sex]='Male','TX_CURR_M35to39',IIf([Age]<40 And [Sex]='Female','TX_CURR_F35to39',IIf([Age]<45 And [Sex]='Male','TX_CURR_M40to44',IIf([Age]<45 And [Sex]='Female','TX_CURR_F40to44',IIf([Age]<50 And [Sex]='Male','TX_CURR_M45to49',IIf([Age]<50 And [Sex]='Female','TX_CURR_F45to49',IIf([Age]>=50 And [Sex]='Male','TX_CURR_M50Plus',IIf([Age]>=50 And [Sex]='Female','TX_CURR_F50Plus',Null))))))))))))) AS AgeGroup2, IIf([AgeGroup1] Is Null,[AgeGroup2],[AgeGroup1]) AS AgeGroup FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],#" & DateEnd & "#)+Int(Format(#" & DateEnd & "#,'mmdd')<Format([DateOfBirth],'mmdd')) AS Age, tblPatients.Sex FROM tblPatients)  AS CurrentAge)  AS Age ON CumART.PatientID = Age.PatientID) LEFT JOIN (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.NumDaysDispensed, tblVisits.ARVStatusCode FROM (SELECT RecentVisit.PatientID, Max(RecentVisit.VisitDate) AS MaxOfVisitDate FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate FROM tblVisits WHERE (((tblVisits.VisitDate)<=#" & DateEnd & "#)))  AS RecentVisit GROUP BY RecentVisit.PatientID)  AS MostRecentVisit INNER JOIN tblVisits ON (MostRecentVisit.PatientID = tblVisits.PatientID) AND (MostRecentVisit.MaxOfVisitDate = tblVisits.VisitDate))  AS MostRecentVisitDateBeforeToDateNumDaysDispensed ON CumART.PatientID = MostRecentVisitDateBeforeToDateNumDaysDispensed.PatientID) LEFT JOIN (SELECT Appointment.PatientID, Max(Appointment.DateOfAppointment) AS DateOfAppointment FROM (SELECT tblAppointments.PatientID, tblAppointments.DateOfAppointment, tblAppointments.DateAppointmentGiven FROM tblAppointments WHERE (((tblAppointments.DateAppointmentGiven)<=#" & DateEnd & "#)))  AS Appointment INNER JOIN (SELECT Appointment.PatientID, Max(Appointment.DateAppointmentGiven) AS MaxOfDateAppointmentGiven FROM (SELECT tblAppointments.PatientID, tblAppointments.DateOfAppointment, tblAppointments.DateAppointmentGiven FROM tblAppointments WHERE (((tblAppointments.DateAppointmentGiven)<=#" & DateEnd & "#)))  AS Appointment GROUP BY Appointment.PatientID)  AS Appointment2 ON (Appointment.PatientID = Appointment2.PatientID) AND (Appointment.DateAppointmentGiven = Appointment2.MaxOfDateAppointmentGiven) GROUP BY Appointment.PatientID)  AS Appointment3 ON CumART.PatientID = Appointment3.PatientID) LEFT JOIN (SELECT tblStatus.PatientID, tblStatus.StatusDate, First(tblStatus.Status) AS Status,DiedFinal.Status1, IIf(Not [Status1] Is Null,[Status1],[Status]) AS StatusF FROM ((SELECT Status1.PatientID, Max(Status1.StatusDate) AS MaxOfStatusDate FROM (SELECT tblStatus.PatientID, tblStatus.StatusDate FROM tblStatus WHERE (((tblStatus.StatusDate)<=#" & DateEnd & "#)))  AS Status1 GROUP BY Status1.PatientID)  AS Status2 INNER JOIN tblStatus ON (Status2.MaxOfStatusDate = tblStatus.StatusDate) AND (Status2.PatientID = tblStatus.PatientID)) LEFT JOIN (SELECT Status0.PatientID, Status0.Status AS Status1 FROM (SELECT tblStatus.PatientID, tblStatus.StatusDate, tblStatus.Status FROM tblStatus INNER JOIN (SELECT tblStatus.PatientID, tblStatus.StatusDate FROM tblStatus WHERE (((tblStatus.StatusDate)<=#" & DateEnd & "#)))  AS Status1 ON (tblStatus.PatientID = Status1.PatientID) AND (tblStatus.StatusDate = Status1.StatusDate) WHERE(((tblStatus.Status)='Died')))  AS Status0 GROUP BY Status0.PatientID, Status0.Status)  AS DiedFinal ON Status2.PatientID = DiedFinal.PatientID GROUP BY tblStatus.PatientID, tblStatus.StatusDate, DiedFinal.Status1, IIf(Not [Status1] Is Null,[Status1],[Status]))  AS Status_Final ON CumART.PatientID = Status_Final.PatientID WHERE (((DateAdd('d',90,IIf(Not IsNull([DateofAppointment]),[DateofAppointment],IIf(Not IsNull([NumDaysDispensed]),DateAdd('d',[NumDaysDispensed],[MostRecentVisitDateBeforeToDateNumDaysDispensed.VisitDate]),[MostRecentVisitDateBeforeToDateNumDaysDispensed.VisitDate]))))>#" & DateEnd & "#) AND ((Status_Final.StatusF) In ('Attending this clinic','Missing appointments'))) OR (((Status_Final.StatusF) In ('Attending this clinic','Missing appointments')) AND ((MostRecentVisitDateBeforeToDateNumDaysDispensed.VisitDate)>=#" & DateStart & "#)))  AS CurrentART WHERE (((CurrentART.ARVStatusCode)<>5)) GROUP BY CurrentART.PatientID, CurrentART.AgeGroup, CurrentART.ExpectedLTF, CurrentART.DateOfAppointment, CurrentART.Status, CurrentART.VisitDate, CurrentART.ARVStatusCode;"
                MsgBox(3)
                ' The final status must also be 'Attending this clinic' or 'Missing appointments'.
                ' That status is the latest tblStatus row by DateEnd, unless some row by then says
                ' 'Died', which overrides it. The outer ARVStatusCode<>5 test also drops a latest
                ' visit whose code is NULL, because NULL<>5 is not true.
                If ConnectRS1(conDB, PatientStartRecordset, Db1, True) = True Then
                    ' MoveFirst is only called when rows exist, because ADO raises an error on
                    ' MoveFirst over an empty recordset.
                    If PatientStartRecordset.RecordCount > 0 Then
                        PatientStartRecordset.MoveFirst()
                    End If
                    ' Closing here releases the rows before the next file, and no field of
                    ' PatientStartRecordset is read.
                    If PatientStartRecordset.State = ADODB.ObjectStateEnum.adStateOpen Then PatientStartRecordset.Close()
                    PatientStartRecordset = Nothing
                End If
                ' The shared conDB is closed after each ticked file, even when a query failed, so
                ' it is not left open when ConnectDatabase2 is called with the next path.
                If conDB.State = ADODB.ObjectStateEnum.adStateOpen Then conDB.Close()
            End If
        Next
    End Sub

End Class
