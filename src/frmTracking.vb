''' <summary>
''' A data-entry screen for patient tracing. Region, district and facility combo boxes cascade: each
''' selection clears the levels below it, copies the selected value into an ID textbox and refills
''' ListView1 through shared fill routines. Quarter and year changes also refresh the list. A
''' patient's tracing record is loaded by ViewDataTracing from the facility ID, year, quarter and
''' patient ID controls, either when a list row is clicked or when a 17-character patient ID is
''' typed with all filters set. The date pickers show blank until they are checked.
''' </summary>
Public Class frmTracking

    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged

        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing
        ' The district list, patient list and lookup combos are filled only when frmLoaded is
        ' True; the clearing above happens regardless.
        If frmLoaded = True Then

            If Len(ComboRegion.Text) > 0 Then
                ' SelectedValue rather than the display text is stored, because the district fill
                ' is keyed by the region's ID.
                txtRegionID.Text = ComboRegion.SelectedValue.ToString

                FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
                FillListView(Me.ListView1)
                FillComboTracingOutcome(Me.TracingOutcome)
                FillComboboxDefaultingReason(Me.ReasonDefault)

            End If
        End If


    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged

        txtFacilityID.Text = ""
        ComboFacility.Text = ""

        txtDistrictID.Text = Nothing
        ' In VB an empty string equals Nothing, so blank district text also skips the fill and
        ' leaves txtDistrictID empty.
        If Not ComboDistrict.Text = Nothing Then

            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            FillComboboxFacility(Me.ComboFacility, txtDistrictID.Text, 31)
            FillListView(Me.ListView1)
        End If

    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged

        txtFacilityID.Text = Nothing
        If Not ComboFacility.Text = Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            FillComboboxFacilityALL_CTCID(txtFacilityID)
            FillListView(Me.ListView1)

        End If

    End Sub

    Private Sub TracingDate_ValueChanged(sender As Object, e As EventArgs) Handles TracingDate.ValueChanged
        If TracingDate.Checked = True Then
            ' A checked picker shows the date. When it is unchecked, a single-space custom format
            ' makes it look empty instead of showing a default date.
            TracingDate.CustomFormat = "dd/MMM/yyyy"
            TracingDate.Format = DateTimePickerFormat.Custom
        Else
            TracingDate.CustomFormat = " "
            TracingDate.Format = DateTimePickerFormat.Custom
        End If


    End Sub

    Private Sub PatientID_LostFocus(sender As Object, e As EventArgs) Handles PatientID.LostFocus

        ' IDs shorter than 17 characters are rejected and focus is sent back. Longer ones pass
        ' here, although PatientID_TextChanged loads data only at exactly 17.
        If Not Len(PatientID.Text) >= 17 Then
            MsgBox("Incorect CTCID")
            PatientID.Select()


            Exit Sub

        End If

    End Sub

    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        FillListView(Me.ListView1)
    End Sub

    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged
        FillListView(Me.ListView1)
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub


    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        ' Column 4 of the clicked row holds the patient ID, and a selected row is assumed. Setting
        ' the text also runs PatientID_TextChanged, which clears the detail fields first.
        PatientID.Text = ListView1.SelectedItems.Item(0).SubItems(4).Text
        ViewDataTracing(txtFacilityID, ComboYear, ComboQuater, PatientID)

    End Sub

    Private Sub LastVisitDate_ValueChanged(sender As Object, e As EventArgs) Handles LastVisitDate.ValueChanged
        If LastVisitDate.Checked = True Then
            LastVisitDate.CustomFormat = "dd/MMM/yyyy"
            LastVisitDate.Format = DateTimePickerFormat.Custom
        Else
            LastVisitDate.CustomFormat = " "
            LastVisitDate.Format = DateTimePickerFormat.Custom
        End If

    End Sub


    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint

    End Sub

    Private Sub frmTracking_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call FillComboTracingOutcome(Me.TracingOutcome)
        Call FillComboboxDefaultingReason(Me.ReasonDefault)
        ' Both pickers start blank, matching their unchecked look in the ValueChanged handlers.
        TracingDate.CustomFormat = " "
        TracingDate.Format = DateTimePickerFormat.Custom
        LastVisitDate.CustomFormat = " "
        LastVisitDate.Format = DateTimePickerFormat.Custom
        LastVisitDate.ResetText()
        LastStatus.ResetText()
        TracingDate.ResetText()
        TracingOutcome.ResetText()
        CausesOfdeath.ResetText()
        ReasonDefault.ResetText()
        Dataset_PatientLevel.Clear()

    End Sub


    Private Sub TracingOutcome_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TracingOutcome.SelectedIndexChanged
        ' Only the first five characters are compared. For example, "Death at home" gives "Death"
        ' and enables the cause field, while any other outcome clears and disables it.
        Dim Mystring As String = Mid(TracingOutcome.Text, 1, 5)
        If Mystring = "Death" Then
            CausesOfdeath.Enabled = True
        Else
            CausesOfdeath.ResetText()
            CausesOfdeath.Enabled = False
        End If

    End Sub

    Private Sub PatientID_TextChanged(sender As Object, e As EventArgs) Handles PatientID.TextChanged

        ' Every edit to the ID clears the previous patient's details, so stale values never stay
        ' beside a new ID.
        LastVisitDate.ResetText()
        LastStatus.ResetText()
        TracingOutcome.ResetText()
        CausesOfdeath.ResetText()
        ReasonDefault.ResetText()

        ' All four filters must be non-empty, and the ID must be exactly 17 characters, before
        ' ViewDataTracing is called.
        If txtFacilityID.Text <> Nothing And ComboQuater.Text <> Nothing And ComboYear.Text <> Nothing And PatientID.Text <> Nothing Then
            If Len(PatientID.Text) = 17 Then
                ViewDataTracing(txtFacilityID, ComboYear, ComboQuater, PatientID)
            End If

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        FillComboTracingOutcome(Me.TracingOutcome)
    End Sub
End Class
