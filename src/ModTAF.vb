Imports System.Data.SqlClient
Module ModTAF
    ''' <summary>
    ''' Holds the highest numeric suffix among existing TAF IDs. Only GetTAFID writes it and AddTAF
    ''' reads it right after that call, so the two uses must stay together.
    ''' </summary>
    Dim TAFCount As Integer
    ''' <summary>
    ''' Every routine in the module shares this DataSet and clears it before loading, so rows from
    ''' an earlier form action never reach Rows.Find or a later Update.
    ''' </summary>
    Dim Dataset_TAF As New DataSet
    Public PrintTAFoption As String
    ''' <summary>
    ''' Reads the current highest TAF number into TAFCount. AddTAF adds one to it to build the next
    ''' ID.
    ''' </summary>
    Public Sub GetTAFID()
        ' SUBSTRING from position 5 skips the four characters "TAF-", so "TAF-00042" yields 42.
        ' ISNULL turns an empty table into 0, which makes the first generated ID TAF-00001. A tail
        ' that is not a whole number makes the CAST fail.
        Dim TAFAskSql As String = "SELECT ISNULL(MAX(CAST(SUBSTRING(TAFID, 5, 10) AS INT)), 0) AS TAFCount from tblTAF WHERE TAFID LIKE 'TAF-%'"
        Dim TAFAdapter = New SqlDataAdapter(TAFAskSql, HSESDB)
        TAFAdapter.Fill(Dataset_TAF, "TAFID")
        Dim TAFCMD = New SqlCommandBuilder(TAFAdapter)
        ' An aggregate without GROUP BY returns exactly one row, so Rows(0) exists even when
        ' tblTAF is empty.
        TAFCount = CType(Dataset_TAF.Tables("TAFID").Rows(0).Item(0), Integer)
        ' Fill appends rows to a table without a key, so without this clear a second call would
        ' leave the old count in Rows(0).
        Dataset_TAF.Tables("TAFID").Clear()
    End Sub
    'Add/edit TAF
    Public Sub AddTAF()
        ' The checks run in order and stop at the first failure with a message and no database
        ' work. The traveller must be filled in and must match the logged-in user's full name, and
        ' all three approvers must be chosen.
        If frmTAF.NameofTraveller.Text = Nothing Then
            MsgBox("Fill in name of traveller")
        ElseIf CurrentUser.FullName <> frmTAF.NameofTraveller.Text Then
            MsgBox("You are not allowed to enter TAF for another staff")
        ElseIf frmTAF.ISName.Text = Nothing Then
            MsgBox("Fill in your immediate supervisor")
        ElseIf frmTAF.DPName.Text = Nothing Then
            MsgBox("Fill in your Techical/Director of program")
        ElseIf frmTAF.EDName.Text = Nothing Then
            MsgBox("Fill in your Executive Director")
        Else
            Dataset_TAF.Clear()
            ' Filtering on the traveller's StaffID as well as TAFID means a TAF ID belonging to
            ' someone else is not found, which sends control to the insert branch.
            Dim TAFAskSql As String = "SELECT * from tblTAF where StaffID=" & Val(frmTAF.NameofTraveller.SelectedValue) & " and TAFID=@TAFID"
            Dim TAFAdapter = New SqlDataAdapter(TAFAskSql, HSESDB)
            TAFAdapter.SelectCommand.Parameters.AddWithValue("@TAFID", frmTAF.TAFID.Text)
            ' FillSchema copies the table's primary key into the DataTable, and Rows.Find below
            ' depends on that key.
            TAFAdapter.FillSchema(Dataset_TAF, SchemaType.Source, "tblTAF")
            TAFAdapter.Fill(Dataset_TAF, "tblTAF")
            ' The command builder derives the INSERT and UPDATE used by TAFAdapter.Update from
            ' this SELECT and the key, so it must exist before Update runs.
            Dim TAFCMD = New SqlCommandBuilder(TAFAdapter)
            Dim DTTAF As DataTable = Dataset_TAF.Tables("tblTAF")
            ' A blank or unknown TAFID on the form finds nothing and leads to the insert branch.
            Dim DRTAF As DataRow = DTTAF.Rows.Find(New Object() {frmTAF.TAFID.Text})
            If DRTAF Is Nothing Then
                DRTAF = DTTAF.NewRow
                ' GetTAFID fills and clears its own "TAFID" table in the same DataSet, leaving the
                ' loaded tblTAF rows untouched.
                GetTAFID()
                ' The format pads the number to five digits, so a count of 41 gives "TAF-00042".
                ' Numbers above 99999 simply grow longer.
                DRTAF.Item("TAFID") = "TAF-" & Format(TAFCount + 1, "0000#")
                DRTAF.Item("StaffID") = frmTAF.NameofTraveller.SelectedValue
                DRTAF.Item("SignOfTraveller") = frmTAF.SignOfTraveller.Text
                ' On insert an unchecked date picker leaves the column unset, so it stays DBNull
                ' in the new row.
                If frmTAF.SignOfTravellerDate.Checked = True Then
                    DRTAF.Item("SignOfTravellerDate") = frmTAF.SignOfTravellerDate.Text
                End If
                DRTAF.Item("TravellPurpose") = frmTAF.TravellPurpose.Text
                If frmTAF.DepatureDate.Checked = True Then
                    DRTAF.Item("DepatureDate") = frmTAF.DepatureDate.Text
                End If
                If frmTAF.ReturnDate.Checked = True Then
                    DRTAF.Item("ReturnDate") = frmTAF.ReturnDate.Text
                End If

                DRTAF.Item("DepatureCity") = frmTAF.DepatureCity.Text
                DRTAF.Item("DestinationCity") = frmTAF.DestinationCity.Text
                DRTAF.Item("OnTravellExplain") = frmTAF.OntravellExplain.Text
                ' Val reads the leading number of the text and ignores the rest. "250.50 USD"
                ' gives 250.5, and blank or non-numeric text gives 0.
                DRTAF.Item("OnTravellAmount") = Val(frmTAF.OntravellAmount.Text)
                DRTAF.Item("TaxExplain") = frmTAF.TaxExplain.Text
                DRTAF.Item("TaxAmount") = Val(frmTAF.TaxAmount.Text)
                DRTAF.Item("AccommodationExplain") = frmTAF.AccommodationExplain.Text
                DRTAF.Item("AccommodationAmount") = Val(frmTAF.AccommodationAmount.Text)
                DRTAF.Item("PerDiemExplain") = frmTAF.PerDiemExplain.Text
                DRTAF.Item("PerDiemAmount") = Val(frmTAF.PerDiemAmount.Text)
                DRTAF.Item("OtherExplain") = frmTAF.OtherExplain.Text
                DRTAF.Item("OtherAmount") = Val(frmTAF.OtherAmount.Text)
                DRTAF.Item("Other2") = frmTAF.Other2.Text
                DRTAF.Item("Other2Amount") = Val(frmTAF.Other2Amount.Text)
                ' The approver columns store the combo boxes' SelectedValue, not their displayed
                ' text, and ViewTAF restores them through SelectedValue.
                DRTAF.Item("ISName") = frmTAF.ISName.SelectedValue
                DRTAF.Item("ISSign") = frmTAF.ISSign.Text
                If frmTAF.ISDate.Checked = True Then
                    DRTAF.Item("ISDate") = frmTAF.ISDate.Text
                End If
                DRTAF.Item("DPName") = frmTAF.DPName.SelectedValue
                DRTAF.Item("DPSign") = frmTAF.DPSign.Text
                If frmTAF.DPDate.Checked = True Then
                    DRTAF.Item("DPDate") = frmTAF.DPDate.Text
                End If
                DRTAF.Item("EDName") = frmTAF.EDName.SelectedValue
                DRTAF.Item("EDSign") = frmTAF.EDSign.Text
                If frmTAF.EDDate.Checked = True Then
                    DRTAF.Item("EDDate") = frmTAF.EDDate.Text
                End If
                ' Facilities is a shared variable holding the site list in the form used inside an
                ' IN(...) filter, such as "3,7". ViewTAF sets it when a record is loaded.
                DRTAF.Item("SitesToVisit") = Facilities
                DTTAF.Rows.Add(DRTAF)

                ' blank row for facility
                Dim DTTFacilities As DataTable = Dataset_Facilities.Tables("tblTAFID")
                ' This adds the new ID to the in-memory TAF ID list in Dataset_Facilities so it
                ' can be picked without reloading. The Update below does not write this table, and
                ' the ID expression must match the tblTAF row's.
                DRTAF = DTTFacilities.NewRow
                DRTAF.Item("TAFID") = "TAF-" & Format(TAFCount + 1, "0000#")
                DRTAF.Item("StaffID") = frmTAF.NameofTraveller.SelectedValue
                DTTFacilities.Rows.Add(DRTAF)
                MsgBox("TAF record added successfully", 64, "Add TAF")
            Else
                ' BeginEdit defers change events and constraint checks until EndEdit, so the row
                ' is validated once after all columns are set.
                DRTAF.BeginEdit()
                DRTAF.Item("StaffID") = frmTAF.NameofTraveller.SelectedValue
                DRTAF.Item("SignOfTraveller") = frmTAF.SignOfTraveller.Text
                If frmTAF.SignOfTravellerDate.Checked = True Then
                    DRTAF.Item("SignOfTravellerDate") = frmTAF.SignOfTravellerDate.Text
                Else
                    ' Unlike insert, edit writes DBNull for an unchecked picker, so clearing a
                    ' date on the form erases the stored date.
                    DRTAF.Item("SignOfTravellerDate") = DBNull.Value
                End If
                DRTAF.Item("TravellPurpose") = frmTAF.TravellPurpose.Text
                If frmTAF.DepatureDate.Checked = True Then
                    DRTAF.Item("DepatureDate") = frmTAF.DepatureDate.Text
                Else
                    DRTAF.Item("DepatureDate") = DBNull.Value
                End If
                If frmTAF.ReturnDate.Checked = True Then
                    DRTAF.Item("ReturnDate") = frmTAF.ReturnDate.Text
                Else
                    DRTAF.Item("ReturnDate") = DBNull.Value
                End If

                DRTAF.Item("DepatureCity") = frmTAF.DepatureCity.Text
                DRTAF.Item("DestinationCity") = frmTAF.DestinationCity.Text
                DRTAF.Item("OnTravellExplain") = frmTAF.OntravellExplain.Text
                DRTAF.Item("OnTravellAmount") = Val(frmTAF.OntravellAmount.Text)
                DRTAF.Item("TaxExplain") = frmTAF.TaxExplain.Text
                DRTAF.Item("TaxAmount") = Val(frmTAF.TaxAmount.Text)
                DRTAF.Item("AccommodationExplain") = frmTAF.AccommodationExplain.Text
                DRTAF.Item("AccommodationAmount") = Val(frmTAF.AccommodationAmount.Text)
                DRTAF.Item("PerDiemExplain") = frmTAF.PerDiemExplain.Text
                DRTAF.Item("PerDiemAmount") = Val(frmTAF.PerDiemAmount.Text)
                DRTAF.Item("OtherExplain") = frmTAF.OtherExplain.Text
                DRTAF.Item("OtherAmount") = Val(frmTAF.OtherAmount.Text)
                DRTAF.Item("Other2") = frmTAF.Other2.Text
                DRTAF.Item("Other2Amount") = Val(frmTAF.Other2Amount.Text)
                DRTAF.Item("ISName") = frmTAF.ISName.SelectedValue
                DRTAF.Item("ISSign") = frmTAF.ISSign.Text
                If frmTAF.ISDate.Checked = True Then
                    DRTAF.Item("ISDate") = frmTAF.ISDate.Text
                Else
                    DRTAF.Item("ISDate") = DBNull.Value
                End If
                DRTAF.Item("DPName") = frmTAF.DPName.SelectedValue
                DRTAF.Item("DPSign") = frmTAF.DPSign.Text
                If frmTAF.DPDate.Checked = True Then
                    DRTAF.Item("DPDate") = frmTAF.DPDate.Text
                Else
                    DRTAF.Item("DPDate") = DBNull.Value
                End If
                DRTAF.Item("EDName") = frmTAF.EDName.SelectedValue
                DRTAF.Item("EDSign") = frmTAF.EDSign.Text
                If frmTAF.EDDate.Checked = True Then
                    DRTAF.Item("EDDate") = frmTAF.EDDate.Text
                Else
                    DRTAF.Item("EDDate") = DBNull.Value
                End If
                DRTAF.Item("SitesToVisit") = Facilities
                DRTAF.EndEdit()
                MsgBox("TAF record edited successfully", 64, "Edit TAF")
            End If
            ' One Update serves both branches: the row state, Added or Modified, decides whether
            ' the builder's INSERT or UPDATE runs.
            TAFAdapter.Update(Dataset_TAF, "tblTAF")
            ' Copying the row's ID back matters after an insert, so the form shows the generated
            ' ID. ViewTAF then reloads the record by this ID.
            frmTAF.TAFID.Text = DRTAF.Item("TAFID")
            ViewTAF(frmTAF.NameofTraveller.SelectedValue, frmTAF.TAFID.Text)
        End If
    End Sub
    ' Approve TAF
    Public Sub ApproveTAF()
        Dataset_TAF.Clear()
        Dim TAFAskSql As String = "SELECT * from tblTAF"
        Dim TAFAdapter = New SqlDataAdapter(TAFAskSql, HSESDB)
        TAFAdapter.FillSchema(Dataset_TAF, SchemaType.Source, "tblTAF")
        TAFAdapter.Fill(Dataset_TAF, "tblTAF")
        Dim TAFCMD = New SqlCommandBuilder(TAFAdapter)
        Dim DTTAF As DataTable = Dataset_TAF.Tables("tblTAF")
        Dim DRTAF As DataRow = DTTAF.Rows.Find(New Object() {frmTAF.TAFID.Text})
        ' When no row matches, no message is shown and the Update below has no changed rows to
        ' send.
        If DRTAF IsNot Nothing Then
            DRTAF.BeginEdit()
            If frmTAF.ISDate.Checked = True Then
                DRTAF.Item("ISDate") = frmTAF.ISDate.Text
            Else
                DRTAF.Item("ISDate") = DBNull.Value
            End If
            If frmTAF.DPDate.Checked = True Then
                DRTAF.Item("DPDate") = frmTAF.DPDate.Text
            Else
                DRTAF.Item("DPDate") = DBNull.Value
            End If
            If frmTAF.EDDate.Checked = True Then
                DRTAF.Item("EDDate") = frmTAF.EDDate.Text
            Else
                DRTAF.Item("EDDate") = DBNull.Value
            End If
            DRTAF.EndEdit()
            MsgBox("TAF successfully approved", 64, "Approve")
        End If

        TAFAdapter.Update(Dataset_TAF, "tblTAF")
    End Sub
    ''' <summary>
    ''' Clears the form, then loads one TAF matched on both traveller and ID and fills the controls
    ''' from it. Nothing is filled when no row matches.
    ''' </summary>
    Public Sub ViewTAF(ByVal NameofTraveller As Integer, ByVal TAFID As String)
        ClearTAF()
        Dataset_TAF.Clear()
        Dim TAFAskSql As String = "SELECT * from tblTAF where StaffID=" & NameofTraveller & " and TAFID=@TAFID"
        Dim TAFAdapter = New SqlDataAdapter(TAFAskSql, HSESDB)
        TAFAdapter.SelectCommand.Parameters.AddWithValue("@TAFID", TAFID)
        ' FillSchema supplies the key Rows.Find needs. No command builder is made because this
        ' routine only reads.
        TAFAdapter.FillSchema(Dataset_TAF, SchemaType.Source, "tblTAF")
        TAFAdapter.Fill(Dataset_TAF, "tblTAF")
        Dim DTTAF As DataTable = Dataset_TAF.Tables("tblTAF")
        Dim DRTAF, DRFacilityName As DataRow
        Dim FacilityNames As String
        Dim i As Integer = 0
        If frmTAF.TAFID.Text IsNot Nothing Then
            ' The lookup uses the form's TAFID text rather than the TAFID argument. AddTAF sets
            ' the form text to the same value before calling.
            DRTAF = DTTAF.Rows.Find(New Object() {frmTAF.TAFID.Text})
            If DRTAF IsNot Nothing Then
                ' Only the dates and SitesToVisit are tested for DBNull. The other columns go
                ' straight into controls, so they need values, which AddTAF writes on every save.
                frmTAF.SignOfTraveller.Text = DRTAF.Item("SignOfTraveller")
                If Not IsDBNull(DRTAF.Item("SignOfTravellerDate")) Then
                    ' Checking the picker before setting Value shows the date as set. A DBNull
                    ' date leaves the picker as ClearTAF left it.
                    frmTAF.SignOfTravellerDate.Checked = True
                    frmTAF.SignOfTravellerDate.Value = DRTAF.Item("SignOfTravellerDate")
                End If
                frmTAF.TravellPurpose.Text = DRTAF.Item("TravellPurpose")
                If Not IsDBNull(DRTAF.Item("DepatureDate")) Then
                    frmTAF.DepatureDate.Checked = True
                    frmTAF.DepatureDate.Value = DRTAF.Item("DepatureDate")
                End If
                If Not IsDBNull(DRTAF.Item("ReturnDate")) Then
                    frmTAF.ReturnDate.Checked = True
                    frmTAF.ReturnDate.Value = DRTAF.Item("ReturnDate")
                End If

                frmTAF.DepatureCity.Text = DRTAF.Item("DepatureCity")
                frmTAF.DestinationCity.Text = DRTAF.Item("DestinationCity")
                frmTAF.OntravellExplain.Text = DRTAF.Item("OnTravellExplain")
                frmTAF.OntravellAmount.Text = DRTAF.Item("OnTravellAmount")
                frmTAF.TaxExplain.Text = DRTAF.Item("TaxExplain")
                frmTAF.TaxAmount.Text = DRTAF.Item("TaxAmount")
                frmTAF.AccommodationExplain.Text = DRTAF.Item("AccommodationExplain")
                frmTAF.AccommodationAmount.Text = DRTAF.Item("AccommodationAmount")
                frmTAF.PerDiemExplain.Text = DRTAF.Item("PerDiemExplain")
                frmTAF.PerDiemAmount.Text = DRTAF.Item("PerDiemAmount")
                frmTAF.OtherExplain.Text = DRTAF.Item("OtherExplain")
                frmTAF.OtherAmount.Text = DRTAF.Item("OtherAmount")
                frmTAF.Other2.Text = DRTAF.Item("Other2")
                frmTAF.Other2Amount.Text = DRTAF.Item("Other2Amount")
                frmTAF.ISName.SelectedValue = DRTAF.Item("ISName")
                frmTAF.ISSign.Text = DRTAF.Item("ISSign")
                If Not IsDBNull(DRTAF.Item("ISDate")) Then
                    frmTAF.ISDate.Checked = True
                    frmTAF.ISDate.Value = DRTAF.Item("ISDate")
                End If
                frmTAF.DPName.SelectedValue = DRTAF.Item("DPName")
                frmTAF.DPSign.Text = DRTAF.Item("DPSign")
                If Not IsDBNull(DRTAF.Item("DPDate")) Then
                    frmTAF.DPDate.Checked = True
                    frmTAF.DPDate.Value = DRTAF.Item("DPDate")
                End If
                frmTAF.EDName.SelectedValue = DRTAF.Item("EDName")
                frmTAF.EDSign.Text = DRTAF.Item("EDSign")
                If Not IsDBNull(DRTAF.Item("EDDate")) Then
                    frmTAF.EDDate.Checked = True
                    frmTAF.EDDate.Value = DRTAF.Item("EDDate")
                End If
                If Not IsDBNull(DRTAF.Item("SitesToVisit")) Then
                    ' SitesToVisit is spliced into a DataTable filter, so "3,7" becomes "URSID
                    ' IN(3,7)" and selects the matching facility rows.
                    Dim DrFacility As DataRow() = Dataset_Facilities.Tables("tblFacilities").Select("URSID IN(" & DRTAF.Item("SitesToVisit") & ")")
                    ' Storing the list back in Facilities lets a following AddTAF save keep the
                    ' same sites.
                    Facilities = DRTAF.Item("SitesToVisit")
                    For Each DRFacilityName In DrFacility
                        i = i + 1
                        ' The first name is taken as is and later ones get ", " in front, giving
                        ' "A, B". If nothing matches, FacilityNames stays Nothing and the box ends
                        ' up empty.
                        If i = 1 Then
                            FacilityNames = DRFacilityName.Item("Facility")
                        Else
                            FacilityNames = FacilityNames & ", " & DRFacilityName.Item("Facility")
                        End If
                    Next
                    frmTAF.SitesToVisit.Text = FacilityNames
                End If

            End If
        End If
    End Sub
    Public Sub DeletetblTAF()


    End Sub
    ''' <summary>
    ''' Blanks the TAF fields on the form, including the approver combos through Text. ViewTAF calls
    ''' it first so a previous record's values don't remain where the new record leaves fields
    ''' unset.
    ''' </summary>
    Public Sub ClearTAF()
        frmTAF.SignOfTraveller.Text = Nothing
        frmTAF.SignOfTravellerDate.Text = Nothing
        frmTAF.TravellPurpose.Text = Nothing
        frmTAF.DepatureDate.Text = Nothing
        frmTAF.ReturnDate.Text = Nothing
        frmTAF.DepatureCity.Text = Nothing
        frmTAF.DestinationCity.Text = Nothing
        frmTAF.OntravellExplain.Text = Nothing
        frmTAF.OntravellAmount.Text = Nothing
        frmTAF.TaxExplain.Text = Nothing
        frmTAF.TaxAmount.Text = Nothing
        frmTAF.AccommodationExplain.Text = Nothing
        frmTAF.AccommodationAmount.Text = Nothing
        frmTAF.PerDiemExplain.Text = Nothing
        frmTAF.PerDiemAmount.Text = Nothing
        frmTAF.OtherExplain.Text = Nothing
        frmTAF.OtherAmount.Text = Nothing
        frmTAF.Other2.Text = Nothing
        frmTAF.Other2Amount.Text = Nothing
        frmTAF.ISName.Text = Nothing
        frmTAF.ISSign.Text = Nothing
        frmTAF.ISDate.Text = Nothing
        frmTAF.DPName.Text = Nothing
        frmTAF.DPSign.Text = Nothing
        frmTAF.DPDate.Text = Nothing
        frmTAF.EDName.Text = Nothing
        frmTAF.EDSign.Text = Nothing
        frmTAF.EDDate.Text = Nothing
        frmTAF.SitesToVisit.Text = Nothing
    End Sub
    ' Trip report
    Public Sub AddTripReport()
        ' The user check comes before the blank checks, so an empty staff name fails here with the
        ' "another staff" message unless the logged-in name is also empty.
        If CurrentUser.FullName <> frmTAF.ComboStaffName.Text Then
            MsgBox("You are not allowed to enter trip report for another staff")
        ElseIf frmTAF.txtFacilityID.Text = Nothing Then
            MsgBox("Fill in the facility")
        ElseIf frmTAF.ComboStaffName.Text = Nothing Then
            MsgBox("Fill in Staff name")
        ElseIf frmTAF.ComboTAFID.Text = Nothing Then
            MsgBox("Fill in TAF ID")
        ElseIf frmTAF.ComboProgram.Text = Nothing Then
            MsgBox("Fill in your Program")
        ElseIf frmTAF.txtActivity.Text = Nothing Then
            MsgBox("Fill in activity")
        Else
            Dataset_TAF.Clear()
            Dim TAFAskSql As String = "SELECT * from tblTAFReport"
            Dim TAFAdapter = New SqlDataAdapter(TAFAskSql, HSESDB)
            TAFAdapter.FillSchema(Dataset_TAF, SchemaType.Source, "tblTAFReport")
            TAFAdapter.Fill(Dataset_TAF, "tblTAFReport")
            Dim TAFCMD = New SqlCommandBuilder(TAFAdapter)
            Dim DTTAFReport As DataTable = Dataset_TAF.Tables("tblTAFReport")
            ' Find takes values in the order of the table's two key columns, given here as
            ' facility and TAF ID. FillSchema above supplies that key.
            Dim DRTAFReport As DataRow = DTTAFReport.Rows.Find(New Object() {frmTAF.ComboFacility.SelectedValue, frmTAF.ComboTAFID.Text})
            If DRTAFReport Is Nothing Then
                DRTAFReport = DTTAFReport.NewRow

                DRTAFReport.Item("URSID") = frmTAF.ComboFacility.SelectedValue
                DRTAFReport.Item("TAFID") = frmTAF.ComboTAFID.Text
                DRTAFReport.Item("Program") = frmTAF.ComboProgram.Text
                ' ActivityID and StaffID are shared ID lists in IN(...) form. ViewTripReport sets
                ' them when a report is loaded.
                DRTAFReport.Item("Activity") = ActivityID
                If frmTAF.StartDate.Checked = True Then
                    DRTAFReport.Item("StartDate") = frmTAF.StartDate.Text
                End If
                If frmTAF.EndDate.Checked = True Then
                    DRTAFReport.Item("EndDate") = frmTAF.EndDate.Text
                End If
                DRTAFReport.Item("StaffID") = frmTAF.ComboStaffName.SelectedValue
                ' AccompaniedBy stores the whole StaffID list, which ViewTripReport later expands
                ' into names.
                DRTAFReport.Item("AccompaniedBy") = StaffID
                DRTAFReport.Item("OtherExplain") = frmTAF.OtherExplainn.Text
                DTTAFReport.Rows.Add(DRTAFReport)
                MsgBox("Trip report added successfully", 64, "Add Trip report")
            Else
                DRTAFReport.BeginEdit()
                ' The key columns are rewritten with the same values used in the Find, so the row
                ' keeps its key.
                DRTAFReport.Item("URSID") = frmTAF.ComboFacility.SelectedValue
                DRTAFReport.Item("TAFID") = frmTAF.ComboTAFID.Text
                DRTAFReport.Item("Program") = frmTAF.ComboProgram.Text
                DRTAFReport.Item("Activity") = ActivityID
                If frmTAF.StartDate.Checked = True Then
                    DRTAFReport.Item("StartDate") = frmTAF.StartDate.Text
                Else
                    DRTAFReport.Item("StartDate") = DBNull.Value
                End If
                If frmTAF.EndDate.Checked = True Then
                    DRTAFReport.Item("EndDate") = frmTAF.EndDate.Text
                Else
                    DRTAFReport.Item("EndDate") = DBNull.Value
                End If
                DRTAFReport.Item("StaffID") = frmTAF.ComboStaffName.SelectedValue
                DRTAFReport.Item("AccompaniedBy") = StaffID
                DRTAFReport.Item("OtherExplain") = frmTAF.OtherExplainn.Text
                DRTAFReport.EndEdit()
                MsgBox("Trip report edited successfully", 64, "Edit Trip report")
            End If
            ' The row state picks the INSERT or UPDATE generated by the command builder made
            ' above.
            TAFAdapter.Update(Dataset_TAF, "tblTAFReport")
            ' Reloads the report from the database into the form, using the same combo values as
            ' the save.
            ViewTripReport()
        End If
    End Sub
    ''' <summary>
    ''' Clears the trip report fields, then loads the report for the selected facility and TAF ID
    ''' and expands the stored activity and companion ID lists into names.
    ''' </summary>
    Public Sub ViewTripReport()
        ClearTripReport()
        Dataset_TAF.Clear()
        Dim TAFAskSql As String = "SELECT * from tblTAFReport where URSID=" & Val(frmTAF.ComboFacility.SelectedValue) & " and TAFID=@TAFID"
        Dim TAFAdapter = New SqlDataAdapter(TAFAskSql, HSESDB)
        TAFAdapter.SelectCommand.Parameters.AddWithValue("@TAFID", frmTAF.ComboTAFID.Text)
        ' The DataSet table is named tblTripReport although the query reads tblTAFReport. Only
        ' this routine uses that name, and nothing is written back from it.
        TAFAdapter.FillSchema(Dataset_TAF, SchemaType.Source, "tblTripReport")
        TAFAdapter.Fill(Dataset_TAF, "tblTripReport")
        Dim DTTripReport As DataTable = Dataset_TAF.Tables("tblTripReport")
        Dim DRTAFReport, DRStaffName As DataRow
        Dim StaffNames As String
        Dim i As Integer = 0
        ' Comparing a string with Nothing through <> treats Nothing as "", so an empty TAF ID
        ' skips the lookup. And evaluates both sides.
        If frmTAF.ComboFacility.Text IsNot Nothing And frmTAF.ComboTAFID.Text <> Nothing Then
            DRTAFReport = DTTripReport.Rows.Find(New Object() {frmTAF.ComboFacility.SelectedValue, frmTAF.ComboTAFID.Text})
            If DRTAFReport IsNot Nothing Then
                frmTAF.ComboProgram.Text = DRTAFReport.Item("Program")
                If Not IsDBNull(DRTAFReport.Item("Activity")) Then
                    ' An Activity value of "2,5" filters tblActivity with "ID IN (2,5)", and the
                    ' matching names are joined with ", ".
                    Dim DrActivity As DataRow() = Dataset_Facilities.Tables("tblActivity").Select("ID IN (" & DRTAFReport.Item("Activity") & ")")
                    ' ActivityID is kept so a following AddTripReport saves the same list.
                    ActivityID = DRTAFReport.Item("Activity")
                    For Each DRStaffName In DrActivity
                        i = i + 1
                        If i = 1 Then
                            ActivityName = DRStaffName.Item("Activity")
                        Else
                            ActivityName = ActivityName & ", " & DRStaffName.Item("Activity")
                        End If
                    Next
                    frmTAF.txtActivity.Text = ActivityName
                End If
                ' Only Value is set, and the Checked state of StartDate and EndDate is left as it
                ' was.
                If Not IsDBNull(DRTAFReport.Item("StartDate")) Then
                    frmTAF.StartDate.Value = DRTAFReport.Item("StartDate")
                End If
                If Not IsDBNull(DRTAFReport.Item("EndDate")) Then
                    frmTAF.EndDate.Value = DRTAFReport.Item("EndDate")
                End If
                frmTAF.ComboStaffName.SelectedValue = DRTAFReport.Item("StaffID")
                frmTAF.OtherExplainn.Text = DRTAFReport.Item("OtherExplain")
                If Not IsDBNull(DRTAFReport.Item("AccompaniedBy")) Then
                    Dim DRStaff As DataRow() = Dataset_Facilities.Tables("tblAccompaniedBy").Select("StaffID IN(" & DRTAFReport.Item("AccompaniedBy") & ")")
                    StaffID = DRTAFReport.Item("AccompaniedBy")
                    ' The activity loop already advanced the counter. Without this reset the first
                    ' name would be appended to Nothing, giving ", Name".
                    i = 0
                    For Each DRStaffName In DRStaff
                        i = i + 1
                        If i = 1 Then
                            StaffNames = DRStaffName.Item("FullName")
                        Else
                            StaffNames = StaffNames & ", " & DRStaffName.Item("FullName")
                        End If
                    Next
                    frmTAF.AccompaniedBy.Text = StaffNames
                End If
            End If
        End If
    End Sub
    Public Sub DeletetblTripReport()


    End Sub
    ''' <summary>
    ''' Blanks the trip report fields and three TAF fields on the same form. The facility, TAF ID
    ''' and staff combos are left alone so ViewTripReport can still read them.
    ''' </summary>
    Public Sub ClearTripReport()
        frmTAF.SignOfTraveller.Text = Nothing
        frmTAF.SignOfTravellerDate.Text = Nothing
        frmTAF.TravellPurpose.Text = Nothing
        frmTAF.ComboProgram.Text = Nothing
        frmTAF.txtActivity.Text = Nothing
        frmTAF.StartDate.Text = Nothing
        frmTAF.EndDate.Text = Nothing
        frmTAF.AccompaniedBy.Text = Nothing
        frmTAF.OtherExplainn.Text = Nothing
    End Sub

    ''' <summary>
    ''' Places one "New-TAF" placeholder row for the current staff member in the in-memory TAF ID
    ''' list. Find on the key makes repeated calls add it only once.
    ''' </summary>
    Public Sub AddNewTAF()
        Dim DTNewTAF As DataTable = Dataset_Facilities.Tables("tblTAFID")
        Dim DRNewTAF As DataRow
        Dim DCNewTAF(0) As DataColumn
        DCNewTAF(0) = DTNewTAF.Columns("TAFID")
        ' Rows.Find needs a primary key, so TAFID is made the key on each call. Setting it
        ' requires unique TAFID values, and afterwards any added row, such as the one AddTAF
        ' inserts, must carry a TAFID not yet in the table.
        DTNewTAF.PrimaryKey = DCNewTAF
        DRNewTAF = DTNewTAF.Rows.Find(New Object() {"New-TAF"})
        If DRNewTAF Is Nothing Then
            DRNewTAF = DTNewTAF.NewRow
            DRNewTAF.Item("TAFID") = "New-TAF"
            DRNewTAF.Item("StaffID") = IDofStaff
            DTNewTAF.Rows.Add(DRNewTAF)
        End If
    End Sub
End Module
