Imports System.Data.SqlClient

''' <summary>
''' Patient tracing on frmTracking: the facility's patients who missed an appointment in the chosen
''' month, read from the CTC2 tables of CTC2DataAnalysis, and one tracing record per patient and
''' month in its tblTracing.
''' </summary>
Module ModTracking

    ''' <summary>
    ''' Rebuilds the list from scratch, because ListView.Clear removes the columns as well as the
    ''' items. The six headers are always added. Rows are added only when a facility is chosen and
    ''' the year and month combos form a date.
    ''' </summary>
    Public Sub FillListView(ByVal ListView1 As ListView)
        ListView1.Clear()
        ListView1.View = View.Details
        ' Column 4 must hold the patient ID: ListView1_Click reads SubItems(4).
        For Each Title In {"No", "Sex", "Date of birth", "Appointment", "PatientID", "Last visit"}
            ListView1.Columns.Add(Title, 120, HorizontalAlignment.Left)
        Next
        ' frmTracking_Load clears Dataset_PatientLevel, so the outcome list is read again here.
        If Not Dataset_PatientLevel.Tables.Contains("tblTracingOutcome") OrElse Dataset_PatientLevel.Tables("tblTracingOutcome").Rows.Count = 0 Then
            ' The outcome lookup is read only when the table is absent or empty, so later calls
            ' reuse the rows already in Dataset_PatientLevel.
            Dim daOutcome As New SqlDataAdapter("SELECT ID, TracingOutcome FROM tblTracingOutcome ORDER BY ID", HSESDB_PatientLevel)
            daOutcome.Fill(Dataset_PatientLevel, "tblTracingOutcome")
        End If
        ' Leaving here keeps the headers but shows no rows. TracingMonth must give text that
        ' IsDate accepts before CDate runs on it below.
        If frmTracking.txtFacilityID.Text = Nothing Or Not IsDate(TracingMonth(frmTracking.ComboYear, frmTracking.ComboQuater)) Then Exit Sub

        Dim StartDate As Date = CDate(TracingMonth(frmTracking.ComboYear, frmTracking.ComboQuater))
        ' The query below takes the module's Facilityid rather than the text box, and it runs
        ' after this call on the facility box. SaveDataTracing keeps the same order before it
        ' writes Facilityid.
        FillComboboxFacilityALL_CTCID(frmTracking.txtFacilityID)
        ' A row is one missed appointment: dated in the month, not cancelled (0 or NULL), and with
        ' no visit on or after its date. A patient who missed two appointments in the month is
        ' therefore listed twice. LastVisitDate is the latest visit of all, so it falls before the
        ' appointment, or it is blank when the patient has no visits.
        Dim da As New SqlDataAdapter("SELECT P.Sex, P.DateOfBirth, A.DateOfAppointment, P.PatientID, " &
            "(SELECT MAX(L.VisitDate) FROM tblVisits L WHERE L.PatientID = P.PatientID) AS LastVisitDate " &
            "FROM tblPatients P INNER JOIN tblAppointments A ON A.PatientID = P.PatientID " &
            "WHERE P.FormNumber = @FacilityID AND A.DateOfAppointment >= @StartDate AND A.DateOfAppointment < @EndDate AND (A.Cancelled = 0 OR A.Cancelled IS NULL) " &
            "AND NOT EXISTS (SELECT V.PatientID FROM tblVisits V WHERE V.PatientID = P.PatientID AND V.VisitDate >= A.DateOfAppointment) " &
            "ORDER BY A.DateOfAppointment", HSESDB_PatientLevel)
        da.SelectCommand.Parameters.AddWithValue("@FacilityID", Facilityid)
        da.SelectCommand.Parameters.AddWithValue("@StartDate", StartDate)
        ' The end bound is exclusive and set one month after the first of the month. The whole
        ' last day is therefore kept, whatever the time in DateOfAppointment.
        da.SelectCommand.Parameters.AddWithValue("@EndDate", StartDate.AddMonths(1))
        Dim dt As New DataTable
        da.Fill(dt)
        For Each row As DataRow In dt.Rows
            ' The No column is a running count that starts at 1. The SubItems that follow must
            ' keep their order, because column 4 is read back as the patient ID.
            Dim item As ListViewItem = ListView1.Items.Add(ListView1.Items.Count + 1)
            item.SubItems.Add(row("Sex").ToString)
            item.SubItems.Add(DateText(row("DateOfBirth")))
            item.SubItems.Add(DateText(row("DateOfAppointment")))
            item.SubItems.Add(row("PatientID").ToString)
            item.SubItems.Add(DateText(row("LastVisitDate")))
        Next
    End Sub

    ''' <summary>
    ''' Shows the patient's last visit and last status from the CTC2 tables, then the tracing record
    ''' saved for the month, if any.
    ''' </summary>
    Public Sub ViewDataTracing(ByVal FacID As TextBox, ByVal ReportYear As ComboBox, ByVal ReportMonth As ComboBox, ByVal PatientID As MaskedTextBox)
        With frmTracking
            ' ExecuteScalar gives DBNull for MAX over no visits and Nothing when no row comes
            ' back; ShowDate blanks the picker in both cases.
            ShowDate(.LastVisitDate, TracingCommand("SELECT MAX(VisitDate) FROM tblVisits WHERE PatientID = @PatientID", PatientID, ReportYear, ReportMonth).ExecuteScalar())
            ' The first row is the status with the latest StatusDate. Convert.ToString turns
            ' Nothing or DBNull into an empty string.
            .LastStatus.Text = Convert.ToString(TracingCommand("SELECT Status FROM tblStatus WHERE PatientID = @PatientID ORDER BY StatusDate DESC", PatientID, ReportYear, ReportMonth).ExecuteScalar())
            ' The tracing fields are cleared first, so a patient with no saved record for the
            ' month shows blank fields rather than the previous patient's.
            ShowDate(.TracingDate, DBNull.Value)
            ' A bound list clears only on the second -1 (the first moves it to its first row).
            .TracingOutcome.SelectedIndex = -1
            .TracingOutcome.SelectedIndex = -1
            .ReasonDefault.SelectedIndex = -1
            .ReasonDefault.SelectedIndex = -1
            Dim da As New SqlDataAdapter(TracingCommand("SELECT * FROM tblTracing WHERE PatientID = @PatientID AND ReportYear = @ReportYear AND ReportMonth = @ReportMonth", PatientID, ReportYear, ReportMonth))
            Dim dt As New DataTable
            da.Fill(dt)
            ' A saved record replaces the CTC2 last visit and status shown above. SaveDataTracing
            ' deletes before it inserts, so its own saves leave one row per patient, year and
            ' month.
            For Each row As DataRow In dt.Rows
                ShowDate(.LastVisitDate, row("LastVisitDate"))
                .LastStatus.Text = row("LastStatus").ToString
                ShowDate(.TracingDate, row("TracingDate"))
                ' A NULL ID leaves the list cleared by the double -1 above.
                If Not IsDBNull(row("TracingOutcomeID")) Then .TracingOutcome.SelectedValue = row("TracingOutcomeID")
                .CausesOfdeath.Text = row("CauseOfDeath").ToString
                If Not IsDBNull(row("ReasonDefaultingID")) Then .ReasonDefault.SelectedValue = row("ReasonDefaultingID")
            Next
        End With
    End Sub

    Public Sub SaveDataTracing()
        With frmTracking
            ' The masked patient ID must hold at least 17 characters before anything is written.
            If .txtFacilityID.Text = Nothing Or .ComboQuater.Text = Nothing Or .ComboYear.Text = Nothing Or Len(.PatientID.Text) < 17 Then
                MsgBox("Select the facility, month, year and patient first", MsgBoxStyle.Information, "Tracing")
                Exit Sub
            ElseIf .TracingDate.Checked = False Or .TracingOutcome.Text = Nothing Then
                MsgBox("Fill in the date of tracing and the tracing outcome", MsgBoxStyle.Information, "Tracing")
                Exit Sub
            End If
            FillComboboxFacilityALL_CTCID(.txtFacilityID)
            ' Deleting and then inserting makes Save a replace: one record per patient, year text
            ' and month text.
            TracingCommand("DELETE FROM tblTracing WHERE PatientID = @PatientID AND ReportYear = @ReportYear AND ReportMonth = @ReportMonth", .PatientID, .ComboYear, .ComboQuater).ExecuteNonQuery()
            Dim cmd As SqlCommand = TracingCommand("INSERT INTO tblTracing (FacilityID, ReportYear, ReportMonth, PatientID, LastVisitDate, LastStatus, TracingDate, TracingOutcomeID, CauseOfDeath, ReasonDefaultingID) " &
                "VALUES (@FacilityID, @ReportYear, @ReportMonth, @PatientID, @LastVisitDate, @LastStatus, @TracingDate, @TracingOutcomeID, @CauseOfDeath, @ReasonDefaultingID)", .PatientID, .ComboYear, .ComboQuater)
            ' Appending "" turns a Nothing Facilityid into an empty string, so the parameter
            ' always has a value.
            cmd.Parameters.AddWithValue("@FacilityID", Facilityid & "")
            ' An unchecked last-visit picker is stored as NULL. The tracing date needs no such
            ' test, because the check above requires it to be ticked.
            cmd.Parameters.AddWithValue("@LastVisitDate", If(.LastVisitDate.Checked, CObj(.LastVisitDate.Value.Date), DBNull.Value))
            cmd.Parameters.AddWithValue("@LastStatus", .LastStatus.Text)
            cmd.Parameters.AddWithValue("@TracingDate", .TracingDate.Value.Date)
            cmd.Parameters.AddWithValue("@TracingOutcomeID", .TracingOutcome.SelectedValue)
            cmd.Parameters.AddWithValue("@CauseOfDeath", .CausesOfdeath.Text)
            ' With no reason chosen, SelectedValue is Nothing and the binary If sends DBNull
            ' instead.
            cmd.Parameters.AddWithValue("@ReasonDefaultingID", If(.ReasonDefault.SelectedValue, DBNull.Value))
            cmd.ExecuteNonQuery()
            MsgBox("Tracing record saved successfully", MsgBoxStyle.Information, "Save record")
        End With
    End Sub

    Public Sub DeleteDataTracing()
        With frmTracking
            ' Unlike Save, Delete does not ask for a facility, since the record's key is patient,
            ' year and month only.
            If .ComboQuater.Text = Nothing Or .ComboYear.Text = Nothing Or Len(.PatientID.Text) < 17 Then
                MsgBox("Select the month, year and patient first", MsgBoxStyle.Information, "Tracing")
            ElseIf MsgBox("Delete the tracing record of " & .PatientID.Text & " for " & .ComboQuater.Text & " " & .ComboYear.Text & "?", MsgBoxStyle.YesNo, "Delete record") = MsgBoxResult.Yes Then
                TracingCommand("DELETE FROM tblTracing WHERE PatientID = @PatientID AND ReportYear = @ReportYear AND ReportMonth = @ReportMonth", .PatientID, .ComboYear, .ComboQuater).ExecuteNonQuery()
                ' Reloading shows the CTC2 values again, with the tracing fields blank.
                ViewDataTracing(.txtFacilityID, .ComboYear, .ComboQuater, .PatientID)
                MsgBox("Tracing record deleted successfully", MsgBoxStyle.Information, "Delete record")
            End If
        End With
    End Sub

    Private Function TracingCommand(ByVal SQL As String, ByVal PatientID As MaskedTextBox, ByVal ReportYear As ComboBox, ByVal ReportMonth As ComboBox) As SqlCommand
        If HSESDB_PatientLevel.State <> ConnectionState.Open Then HSESDB_PatientLevel.Open()
        Dim cmd As New SqlCommand(SQL, HSESDB_PatientLevel)
        cmd.Parameters.AddWithValue("@PatientID", PatientID.Text)
        cmd.Parameters.AddWithValue("@ReportYear", ReportYear.Text)
        cmd.Parameters.AddWithValue("@ReportMonth", ReportMonth.Text)
        Return cmd
    End Function

    ' The month combo holds period names whose last three letters are the month, e.g. "Jan".
    Private Function TracingMonth(ByVal ReportYear As ComboBox, ByVal ReportMonth As ComboBox) As String
        ' For example, a period whose text ends in "Mar" gives "01/Mar/" followed by the year
        ' text.
        Return "01/" & Right(ReportMonth.Text, 3) & "/" & ReportYear.Text
    End Function

    Private Function DateText(ByVal Value As Object) As String
        Return If(IsDBNull(Value), "", Format(Value, "dd/MMM/yyyy"))
    End Function

    ' An unchecked picker shows blank, like frmTracking's ValueChanged handlers do.
    Private Sub ShowDate(ByVal Picker As DateTimePicker, ByVal Value As Object)
        ' Checked is set before Value, so only a real date is assigned to the picker.
        Picker.Checked = Not (IsDBNull(Value) Or Value Is Nothing)
        If Picker.Checked Then Picker.Value = Value
        Picker.CustomFormat = If(Picker.Checked, "dd/MMM/yyyy", " ")
    End Sub

End Module
