' Binds Windows Forms combo boxes to tables held in shared datasets (Dataset_Facilities,
' Dataset_PatientLevel, DataSet_DataReview, Dataset_Query and DataSetTables), and checks whether a
' facility may edit a given reporting period. Most fill routines follow one pattern: a fresh
' BindingSource points at one table, a DataView filter narrows its rows, the combo box is bound to
' it, and ValueMember and DisplayMember choose the columns behind SelectedValue and the visible
' text. Several routines are meant to be chained, with each filter reading what was chosen in the
' previous box: region to district to facility, or program to indicator to disaggregation. The
' edit-period functions compare a comma-separated EditPeriod column with a number built from the
' year and quarter selections, and leave the split list in the shared AccessPeriod field. The
' datasets and filter lists are module-level state and must already hold the named tables when
' these routines run.
#Region "Imports"
Imports System.Data.SqlClient
Imports System.Reflection
#End Region

Module ModSetup
    ''' <summary>
    ''' Shared results written by the routines below: FillComboboxFacilityALL_CTCID sets Facilityid,
    ''' FillComboboxPOSCriteria sets POSList, and each edit-period check sets AccessPeriod. Callers
    ''' should read a field right after the call that sets it, because any later call overwrites it.
    ''' </summary>
    Public Facilityid As String, POSList As String, AccessPeriod() As String, AccessPeriod1() As String

    ''' <summary>
    ''' Lists the regions whose RegionCode appears in FilterRegions. The district and facility fills
    ''' below take the code chosen here.
    ''' </summary>
    Public Sub FillComboboxRegion(ByVal Combobox1 As ComboBox)

        ' A new BindingSource on each call gives this combo box its own filter and current
        ' position. Filtering it therefore does not narrow or move other controls bound to the
        ' same table.
        Dim rsBindingSource1 As New BindingSource

        With rsBindingSource1

            .DataSource = Dataset_Facilities
            .DataMember = "tblRegion"
            ' FilterRegions is spliced in as the body of an IN list, so it must already be a
            ' comma-separated list written in DataView expression syntax.
            .Filter = "RegionCode In (" & FilterRegions & ")"

        End With

        Combobox1.DataSource = rsBindingSource1

        With Combobox1

            .ValueMember = "RegionCode"
            .DisplayMember = "RegName"
            ' Clearing Text after binding stops the first bound row from being shown as if the
            ' user had picked it.
            .Text = Nothing

        End With

    End Sub

    ''' <summary>
    ''' Second link of the region chain; it must run after a region code is known.
    ''' </summary>
    Public Sub FillComboboxDistrict(ByVal Combobox2 As ComboBox, ByVal RegionCode As String)

        Dim rsBindingSource2 As New BindingSource

        With rsBindingSource2

            .DataSource = Dataset_Facilities
            .DataMember = "tblDistrict"
            ' A district must both belong to the given region and appear in FilterDistricts. With
            ' RegionCode "3" the expression starts RegionCode ='3' AND DistrictCode In (, so the
            ' region code is compared as quoted text.
            .Filter = "RegionCode ='" & RegionCode & "' AND DistrictCode In (" & FilterDistricts & ")"

        End With

        Combobox2.DataSource = rsBindingSource2

        With Combobox2

            .ValueMember = "DistrictCode"
            .DisplayMember = "DisName"
            .Text = Nothing

        End With

    End Sub

    ''' <summary>
    ''' Lists every row of tblTracingOutcome with no filter. SelectedValue is the row's ID.
    ''' </summary>
    Public Sub FillComboTracingOutcome(ByVal Combobox2 As ComboBox)
        Dim comboTracingQuery = Dataset_PatientLevel.Tables("tblTracingOutcome")
        Dim rsBindingSource25 As New BindingSource

        With rsBindingSource25

            .DataSource = Dataset_PatientLevel
            .DataMember = "tblTracingOutcome"

        End With

        Combobox2.DataSource = rsBindingSource25

        With Combobox2

            .ValueMember = "ID"
            .DisplayMember = "TracingOutcome"
            .Text = Nothing

        End With

    End Sub

    ''' <summary>
    ''' One of two FillComboboxFacility overloads. This one takes three String arguments, binds
    ''' every facility in DistrictCode and uses FacID as the value. The overload whose third
    ''' argument is an Integer reads tblFacilitiesPOS instead.
    ''' </summary>
    Public Sub FillComboboxFacility(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "'"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "FacID"
            .DisplayMember = "FacName"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Uses the same district filter as FillComboboxFacility, but SelectedValue is URSID and the
    ''' visible text comes from the Facility column. URSID is the key that
    ''' FillComboboxFacilityALL_CTCID and EditPeriod1 match against.
    ''' </summary>
    Public Sub FillComboboxFacilityALL(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "'"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Binds the same rows again, but the value is the ctccode column, so SelectedValue yields that
    ''' code directly instead of URSID.
    ''' </summary>
    Public Sub FillComboboxFacilityALL1(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "'"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "ctccode"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFacilityALL_MTUHA(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            ' Keeps facilities in the district where PMTCT or EID equals 1. The parentheses
            ' matter: without them And would bind tighter, and EID=1 rows from every district
            ' would pass.
            .Filter = "DistrictCode='" & DistrictCode & "' And (PMTCT=1 or EID=1)"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Overload chosen when the third argument is an Integer. Rows come from tblFacilitiesPOS and
    ''' must match both the district and POS1; DistrictCode "12" with ProgramPOS 4 gives
    ''' DistrictCode='12' And (POS1=4).
    ''' </summary>
    Public Sub FillComboboxFacility(ByVal Combobox1 As ComboBox, ByVal DistrictCode As String, ByVal ProgramPOS As Integer)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilitiesPOS"
            .Filter = "DistrictCode='" & DistrictCode & "' And (POS1=" & ProgramPOS & ")"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists every defaulting reason, valued by ID.
    ''' </summary>
    Public Sub FillComboboxDefaultingReason(ByVal Combobox1 As ComboBox)

        Dim rsBindingSource31 As New BindingSource

        With rsBindingSource31

            .DataSource = Dataset_Facilities
            .DataMember = "tblDefaultingReason"

        End With

        Combobox1.DataSource = rsBindingSource31

        With Combobox1

            .ValueMember = "ID"
            .DisplayMember = "ReasonDefaulting"
            .Text = Nothing

        End With

    End Sub

    ''' <summary>
    ''' Lists facilities in the district flagged PeerEducators=1. A null flag does not equal 1, so
    ''' unflagged rows drop out. The _HTC, _LAB, _PSG, _MC, _CCS, _PHDP, _PEP, _KP, _PalliativeCare
    ''' and _BeMONC routines repeat this shape, each with its own flag column.
    ''' </summary>
    Public Sub FillComboboxFacilityALL_APSC(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And PeerEducators=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFacilityALL_HTC(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And HTC=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists the patients whose FacilityID equals the text box contents. Every listed row shares
    ''' that FacilityID as its value, so SelectedValue is the same for all entries and only the
    ''' displayed PatientID tells them apart.
    ''' </summary>
    Public Sub FillComboboxPatientid(ByVal Combobox1 As ComboBox, ByVal txtfacilityid As TextBox)

        Dim rsBindingSourcePatientid As New BindingSource

        With rsBindingSourcePatientid

            .DataSource = Dataset_PatientLevel
            .DataMember = "tblPatients"
            .Filter = "FacilityID='" & txtfacilityid.Text & "'"

        End With

        Combobox1.DataSource = rsBindingSourcePatientid

        With Combobox1

            .ValueMember = "FacilityID"
            .DisplayMember = "PatientID"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Picks the filter from the type chosen in frmCTC's ComboCTCType. "Main CTC" keeps
    ''' care-and-treatment facilities with no OptionB value, "Option B+" keeps OptionB=1, and any
    ''' other text, including empty text, lists the whole district.
    ''' </summary>
    Public Sub FillComboboxFacilityALL_CTC(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            ' frmCTC is read directly, so the result depends on that form's current selection and
            ' not on any argument. Each branch binds and sets members identically; only the filter
            ' differs.
            If frmCTC.ComboCTCType.Text = "Main CTC" Then
                ' The test is OptionB is null rather than OptionB=0, so a facility with any
                ' OptionB value, even 0, is left out of the Main CTC list.
                .Filter = "DistrictCode='" & DistrictCode & "' And CareANDTreatment=1 And OptionB is null"
                Combobox1.DataSource = rsBindingSourceFacility
                Combobox1.ValueMember = "URSID"
                Combobox1.DisplayMember = "Facility"
            ElseIf frmCTC.ComboCTCType.Text = "Option B+" Then
                .Filter = "DistrictCode='" & DistrictCode & "' And OptionB=1"
                Combobox1.DataSource = rsBindingSourceFacility
                Combobox1.ValueMember = "URSID"
                Combobox1.DisplayMember = "Facility"
            Else
                .Filter = "DistrictCode='" & DistrictCode & "'"
                Combobox1.DataSource = rsBindingSourceFacility
                Combobox1.ValueMember = "URSID"
                Combobox1.DisplayMember = "Facility"
            End If

        End With

        With Combobox1

            .Text = Nothing

        End With

        Dim dt = Dataset_Facilities.Tables("tblFacilities")
    End Sub

    ''' <summary>
    ''' Applies the same filter as the Main CTC branch of FillComboboxFacilityALL_CTC without
    ''' reading frmCTC, so it works whatever that form shows.
    ''' </summary>
    Public Sub FillComboboxFacilityALL_CTC_SAPR(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And CareANDTreatment=1 And OptionB is null"
            Combobox1.DataSource = rsBindingSourceFacility
            Combobox1.ValueMember = "URSID"
            Combobox1.DisplayMember = "Facility"

        End With

        With Combobox1

            .Text = Nothing

        End With

        Dim dt = Dataset_Facilities.Tables("tblFacilities")
    End Sub

    ''' <summary>
    ''' Finds the facility whose URSID equals the numeric value of the text box and stores its
    ''' CTCCode in the shared Facilityid field. No control is bound.
    ''' </summary>
    Public Sub FillComboboxFacilityALL_CTCID(ByVal FacilityCode As TextBox)

        Dim dt = Dataset_Facilities.Tables("tblFacilities")
        Dim rows1() As DataRow
        ' Val turns empty or non-numeric text into 0, so such input searches for URSID = 0 instead
        ' of raising an error; "00123" becomes 123.
        rows1 = dt.Select("URSID = " & Val(FacilityCode.Text) & "")
        Dim row2 As DataRow
        ' Reset first so that a failed lookup leaves Facilityid as Nothing rather than the
        ' previous facility's code. If several rows match, the last one's code wins.
        Facilityid = Nothing
        For Each row2 In rows1
            If Not IsDBNull("CTCCode") Then
                ' A DBNull CTCCode becomes an empty string through ToString, which is different
                ' from the Nothing left when no row matches.
                Facilityid = row2("CTCCode").ToString
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reads the SubPOS list stored on the tblPOS_Def row of the selected program. When that list
    ''' is long enough, ComboPOS is rebound to the tblPOS_Def rows whose POSID is in it.
    ''' </summary>
    Public Sub FillComboboxPOSCriteria(ByVal comboProgramID As ComboBox, ByVal ComboPOS As ComboBox)
        Dim dt = Dataset_Facilities.Tables("tblPOS_Def")
        'Program criteria
        Dim rows1() As DataRow
        ' Before any choice, SelectedValue is Nothing and Val yields 0, so the lookup becomes
        ' POSID=0.
        rows1 = dt.Select("POSID=" & Val(comboProgramID.SelectedValue) & "")
        Dim row2 As DataRow
        For Each row2 In rows1
            If Not IsDBNull("SubPOS") Then
                ' SubPOS is used as the body of an IN list, so "3,5,8" gives POSID IN (3,5,8).
                ' POSList keeps the text for callers even when it is too short to bind.
                POSList = row2("SubPOS").ToString

                ' Only text longer than one character triggers rebinding. A single-digit list such
                ' as "7", or an empty value, leaves ComboPOS unchanged.
                If Len(POSList) > 1 Then
                    Dim rsBindingSourceFacility As New BindingSource

                    With rsBindingSourceFacility

                        .DataSource = Dataset_Facilities
                        .DataMember = "tblPOS_Def"
                        .Filter = "POSID IN (" & POSList & ")"

                    End With

                    ComboPOS.DataSource = rsBindingSourceFacility

                    With ComboPOS

                        .ValueMember = "POSID"
                        .DisplayMember = "Report"
                        .Text = Nothing

                    End With
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reloads the facility's tblHTC_POS rows for formPOS from the database into
    ''' Dataset_Facilities, then reports whether the chosen year and quarter appear in their
    ''' EditPeriod lists.
    ''' </summary>
    Public Function EditPeriodPOS(ByVal FacilityCode As TextBox, ByVal quarter As ComboBox, ByVal year As ComboBox, ByVal formPOS As Integer) As Boolean

        ' The result starts as True, so when the query returns no rows the period counts as
        ' editable.
        EditPeriodPOS = True
        ' The loop confirms the table exists before clearing it, because indexing Tables by a
        ' missing name returns Nothing. Clearing stops rows from a previously chosen facility from
        ' mixing with the new result.
        For Each dt As DataTable In Dataset_Facilities.Tables
            If dt.TableName = "tblHTC_POS" Then
                Dataset_Facilities.Tables("tblHTC_POS").Clear()
                Exit For
            End If
        Next

        ' Val reduces the text box to a number and formPOS is an Integer, so both parts of the
        ' WHERE clause are numeric; text such as "abc" queries URS_ID IN (0).
        Dim SQLFacilities As String = "Select * FROM tblHTC_POS WHERE URS_ID IN (" & Val(FacilityCode.Text) & ") and POS1 IN (" & formPOS & ")"
        Dim DAFacilities As New SqlDataAdapter(SQLFacilities, HSESDB)
        ' FillSchema gives the table the source's columns and key before Fill runs, so Fill merges
        ' rows by key instead of appending duplicates.
        DAFacilities.FillSchema(Dataset_Facilities, SchemaType.Source, "tblHTC_POS")
        DAFacilities.Fill(Dataset_Facilities, "tblHTC_POS")
        ' The command builder, conflict option and batch size come into play only when the
        ' adapter's Update is called.
        Dim cbfacilities As New SqlCommandBuilder(DAFacilities)
        cbfacilities.ConflictOption = ConflictOption.OverwriteChanges
        DAFacilities.UpdateBatchSize = 100
        Dim dt1 = Dataset_Facilities.Tables("tblHTC_POS")
        Dim row As DataRow
        For Each row In dt1.Select
            If Not IsDBNull(row("EditPeriod")) Then
                AccessPeriod = Split(CStr(row("EditPeriod")), ",")
                ' Each EditPeriod entry is compared numerically with the year and quarter values
                ' joined as text. Year 12 and quarter 4 give "124", which is 124, not 16. A match
                ' returns True at once; a mismatch leaves False.
                For I As Integer = 0 To AccessPeriod.Count - 1
                    ' An entry CDbl cannot parse, such as the empty piece after a trailing comma,
                    ' raises an exception.
                    If CDbl(AccessPeriod.ElementAt(I)) = Val(year.SelectedValue & quarter.SelectedValue) Then
                        EditPeriodPOS = True
                        Exit Function
                    Else
                        EditPeriodPOS = False
                    End If
                Next
            Else
                ' A row with no EditPeriod denies editing unless a later row matches.
                EditPeriodPOS = False
            End If
        Next

    End Function

    ''' <summary>
    ''' Runs the same period check as EditPeriodPOS, but against the facility's row in the already
    ''' loaded tblFacilities, with no database query.
    ''' </summary>
    Public Function EditPeriod1(ByVal FacilityCode As TextBox, ByVal quarter As ComboBox, ByVal year As ComboBox) As Boolean

        ' If no facility row matches, the result stays True.
        EditPeriod1 = True
        Dim dt = Dataset_Facilities.Tables("tblFacilities")
        Dim row As DataRow
        Dim rows1() As DataRow
        rows1 = dt.Select("URSID = " & Val(FacilityCode.Text) & "")
        For Each row In rows1
            If Not IsDBNull(row("EditPeriod")) Then
                AccessPeriod = Split(CStr(row("EditPeriod")), ",")
                For I As Integer = 0 To AccessPeriod.Count - 1
                    If CDbl(AccessPeriod.ElementAt(I)) = Val(year.SelectedValue & quarter.SelectedValue) Then
                        EditPeriod1 = True
                        Exit Function
                    Else
                        EditPeriod1 = False
                    End If
                Next
            Else
                EditPeriod1 = False
            End If
        Next

    End Function

    ''' <summary>
    ''' Overload for callers that already hold the URSID and the combined period number. For
    ''' example, EditPeriod1(15, 124) is True when facility 15's EditPeriod list contains 124.
    ''' </summary>
    Public Function EditPeriod1(ByVal URSID As Integer, ByVal Period As Integer) As Boolean

        EditPeriod1 = True
        Dim dt = Dataset_Facilities.Tables("tblFacilities")
        Dim row As DataRow
        Dim rows1() As DataRow
        rows1 = dt.Select("URSID = " & URSID & "")
        For Each row In rows1
            If Not IsDBNull(row("EditPeriod")) Then
                AccessPeriod = Split(CStr(row("EditPeriod")), ",")
                For I As Integer = 0 To AccessPeriod.Count - 1
                    ' Entries are compared as Double, so "124.0" in the list also matches 124.
                    If CDbl(AccessPeriod.ElementAt(I)) = Period Then
                        EditPeriod1 = True
                        Exit Function
                    Else
                        EditPeriod1 = False
                    End If
                Next
            Else
                EditPeriod1 = False
            End If
        Next

    End Function

    Public Sub FillComboboxFacilityALL_LAB(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And Lab=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFacilityALL_PSG(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And PSG=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub
    Public Sub FillComboboxFacilityALL_MC(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And MC=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFacilityALL_CCS(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And CCS=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub
    Public Sub FillComboboxFacilityALL_PHDP(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And PHDP=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFacilityALL_PEP(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And PEP=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFacilityALL_KP(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And KP=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFacilityALL_PalliativeCare(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceFacility As New BindingSource

        With rsBindingSourceFacility

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And PalliativeCare=1"

        End With

        Combobox1.DataSource = rsBindingSourceFacility

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFacilityALL_BeMONC(ByVal Combobox1 As ComboBox, ByVal RegionCode As String, ByVal DistrictCode As String)

        Dim rsBindingSourceBeMONC As New BindingSource

        With rsBindingSourceBeMONC

            .DataSource = Dataset_Facilities
            .DataMember = "tblFacilities"
            .Filter = "DistrictCode='" & DistrictCode & "' And Bemonc=1"

        End With

        Combobox1.DataSource = rsBindingSourceBeMONC

        With Combobox1

            .ValueMember = "URSID"
            .DisplayMember = "Facility"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists the POS entries recorded for one facility in tblHTC_POS, read from DataSetTables
    ''' rather than Dataset_Facilities. SelectedValue is the POS1 code.
    ''' </summary>
    Public Sub FillComboboxPOS(ByVal Combobox1 As ComboBox, ByVal URSCode As Integer)

        Dim rsBindingSourcePOS As New BindingSource

        With rsBindingSourcePOS

            .DataSource = DataSetTables
            .DataMember = "tblHTC_POS"
            .Filter = "URS_ID =" & URSCode & ""

        End With

        Combobox1.DataSource = rsBindingSourcePOS

        With Combobox1

            .ValueMember = "POS1"
            .DisplayMember = "Report"
            .Text = Nothing

        End With
    End Sub
    Public Sub FillComboboxPOS_SiteCensus(ByVal Combobox1 As ComboBox, ByVal URSCode As Integer, ByVal comboProgram As Integer)

        Dim rsBindingSourcePOS As New BindingSource

        With rsBindingSourcePOS

            .DataSource = DataSetTables
            .DataMember = "tblHTC_POS"
            ' Narrows the FillComboboxPOS list to rows whose POS2 equals comboProgram; URSCode 15
            ' with comboProgram 2 gives URS_ID =15 and POS2=2.
            .Filter = "URS_ID =" & URSCode & " and POS2=" & comboProgram & ""

        End With

        Combobox1.DataSource = rsBindingSourcePOS

        With Combobox1

            .ValueMember = "POS1"
            .DisplayMember = "Report"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists the tblHTC_POSName rows for one FilterID, valued by ID.
    ''' </summary>
    Public Sub FillComboboxPOS_All(ByVal Combobox1 As ComboBox, ByVal FilterID As Integer)

        Dim rsBindingSourcePOS As New BindingSource

        With rsBindingSourcePOS

            .DataSource = Dataset_Facilities
            .DataMember = "tblHTC_POSName"
            .Filter = "FilterID=" & FilterID & ""

        End With

        Combobox1.DataSource = rsBindingSourcePOS

        With Combobox1

            .ValueMember = "ID"
            .DisplayMember = "Report"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists every POS definition with no filter; SelectedValue is POSID.
    ''' </summary>
    Public Sub FillComboboxPOS_AllNew(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourcePOS As New BindingSource

        With rsBindingSourcePOS

            .DataSource = Dataset_Facilities
            .DataMember = "tblPOS_Def"

        End With

        Combobox1.DataSource = rsBindingSourcePOS

        With Combobox1

            .ValueMember = "POSID"
            .DisplayMember = "Report"
            .Text = Nothing

        End With
    End Sub


    ''' <summary>
    ''' Lists only the tblPOS_Def rows with ProgramId 1 and shows ProgramName. Its POSID values are
    ''' the kind FillComboboxPOSCriteria looks up to find a SubPOS list.
    ''' </summary>
    Public Sub FillComboboxPOS_AllProgram(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourcePOS As New BindingSource

        With rsBindingSourcePOS

            .DataSource = Dataset_Facilities
            .DataMember = "tblPOS_Def"
            .Filter = "ProgramId =1"

        End With

        Combobox1.DataSource = rsBindingSourcePOS

        With Combobox1

            .ValueMember = "POSID"
            .DisplayMember = "ProgramName"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxPeriodYear(ByVal Combobox1 As ComboBox)

        Dim rsBindingSource5 As New BindingSource

        With rsBindingSource5

            .DataSource = Dataset_Facilities
            .DataMember = "tblPeriodYear"
            ' Offers only years up to the year of the shared ReportDate. If ReportDate falls in
            ' year Y, the filter becomes YearName <= Y, so later years never appear.
            .Filter = "YearName <= " & Year(ReportDate) & ""

        End With

        Combobox1.DataSource = rsBindingSource5

        With Combobox1

            .ValueMember = "YearID"
            .DisplayMember = "YearName"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists quarterly periods only; the sibling routines below differ just in which Frequency
    ''' values they accept.
    ''' </summary>
    Public Sub FillComboboxPeriodQuarterly(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourcePeriod As New BindingSource

        With rsBindingSourcePeriod

            .DataSource = Dataset_Facilities
            .DataMember = "tblPeriods"
            .Filter = "Frequency = 'Quarterly'"

        End With

        Combobox1.DataSource = rsBindingSourcePeriod

        With Combobox1

            .ValueMember = "PeriodID"
            .DisplayMember = "PeriodName"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxPeriodMonthly(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourcePeriod As New BindingSource

        With rsBindingSourcePeriod

            .DataSource = Dataset_Facilities
            .DataMember = "tblPeriods"
            .Filter = "Frequency = 'Monthly'"

        End With

        Combobox1.DataSource = rsBindingSourcePeriod

        With Combobox1

            .ValueMember = "PeriodID"
            .DisplayMember = "PeriodName"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxPeriodMonthlySAPR(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourcePeriod As New BindingSource

        With rsBindingSourcePeriod

            .DataSource = Dataset_Facilities
            .DataMember = "tblPeriods"
            ' Combines monthly, semi-annual and quarterly periods in one list.
            ' FillComboboxPeriod_SAPR_APR swaps monthly for annual periods.
            .Filter = "Frequency = 'Monthly' or Frequency = 'SemiAnnual' or Frequency = 'Quarterly'"

        End With

        Combobox1.DataSource = rsBindingSourcePeriod

        With Combobox1

            .ValueMember = "PeriodID"
            .DisplayMember = "PeriodName"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxPeriod_SAPR_APR(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourcePeriod As New BindingSource

        With rsBindingSourcePeriod

            .DataSource = Dataset_Facilities
            .DataMember = "tblPeriods"
            .Filter = "Frequency = 'Annually' or Frequency = 'SemiAnnual' or Frequency = 'Quarterly'"

        End With

        Combobox1.DataSource = rsBindingSourcePeriod

        With Combobox1

            .ValueMember = "PeriodID"
            .DisplayMember = "PeriodName"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxFollowupMonth(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourceFollowupMonth As New BindingSource

        With rsBindingSourceFollowupMonth

            .DataSource = Dataset_Facilities
            .DataMember = "tblPeriodCohort"
            ' FollowupID 100 is the split point. IDs up to and including 100 go to this list and
            ' higher IDs go to FillComboboxARTMaturity, so no row appears in both.
            .Filter = "FollowupID <= 100"

        End With

        Combobox1.DataSource = rsBindingSourceFollowupMonth

        With Combobox1

            .ValueMember = "FollowupID"
            .DisplayMember = "FollowupMonth"
            .Text = Nothing

        End With
    End Sub

    Public Sub FillComboboxARTMaturity(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourceFollowupMonth As New BindingSource

        With rsBindingSourceFollowupMonth

            .DataSource = Dataset_Facilities
            .DataMember = "tblPeriodCohort"
            .Filter = "FollowupID > 100"

        End With

        Combobox1.DataSource = rsBindingSourceFollowupMonth

        With Combobox1

            .ValueMember = "FollowupID"
            .DisplayMember = "FollowupMonth"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' No ValueMember is set, so dependent boxes read the chosen program through its Text, as
    ''' FillComboboxIndicator does.
    ''' </summary>
    Public Sub FillComboboxProgram(ByVal Combobox1 As ComboBox)

        Dim rsBindingSource As New BindingSource

        With rsBindingSource

            .DataSource = DataSet_DataReview
            .DataMember = "tblTargetProgram"

        End With

        Combobox1.DataSource = rsBindingSource

        With Combobox1

            .DisplayMember = "Program"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Second link of the target chain: lists the indicators whose Program equals the text shown in
    ''' the program box. It must run after that box has a selection; an empty box gives Program =''.
    ''' </summary>
    Public Sub FillComboboxIndicator(ByVal Combobox1 As ComboBox, ByVal Program As ComboBox)

        Dim rsBindingSource As New BindingSource

        With rsBindingSource

            .DataSource = DataSet_DataReview
            .DataMember = "tblTargetIndicator"
            .Filter = "Program ='" & Program.Text & "'"

        End With

        Combobox1.DataSource = rsBindingSource

        With Combobox1

            .DisplayMember = "IndicatorNameCaption"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Third link: lists the disaggregations for the indicator whose caption Indicator shows.
    ''' SelectedValue is the IndicatorID.
    ''' </summary>
    Public Sub FillComboboxDisagregate(ByVal Combobox1 As ComboBox, ByVal Indicator As ComboBox)

        Dim rsBindingSource As New BindingSource

        With rsBindingSource

            .DataSource = DataSet_DataReview
            .DataMember = "tblTargetIndicatorID"
            .Filter = "IndicatorNameCaption ='" & Indicator.Text & "'"

        End With

        Combobox1.DataSource = rsBindingSource

        With Combobox1

            .ValueMember = "IndicatorID"
            .DisplayMember = "IndicatorIDescription"
            .Text = Nothing

        End With
    End Sub
    ''' <summary>
    ''' Builds a two-row table in memory instead of reading a dataset. Columns added by name only
    ''' are String columns, so the IDs are stored as "75" and "76" and SelectedValue returns text,
    ''' not integers.
    ''' </summary>
    Public Sub FillComboIPDOPD(ByVal Combobox1 As ComboBox)

        Dim dt As New DataTable("OPDIPD")
        dt.Columns.Add("ID")
        dt.Columns.Add("Name")
        dt.Rows.Add(New Object() {75, "IPD"})
        dt.Rows.Add(New Object() {76, "OPD"})
        ' The table is wrapped in a DataSet so the BindingSource can address it through
        ' DataMember, like the other fills.
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Dim rsBindingSource As New BindingSource

        With rsBindingSource
            .DataSource = ds
            .DataMember = "OPDIPD"
        End With

        Combobox1.DataSource = rsBindingSource
        With Combobox1

            .ValueMember = "ID"
            .DisplayMember = "Name"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Offers exactly one entry whose value and text are both PeriodReport, so the box can show
    ''' only the period the caller supplies.
    ''' </summary>
    Public Sub FillComboCovidPeriod(ByVal Combobox1 As ComboBox, ByVal PeriodReport As String)
        Dim dt As New DataTable("PeriodQuarter")
        dt.Columns.Add("ID")
        dt.Columns.Add("Name")
        dt.Rows.Add(New Object() {PeriodReport, PeriodReport})
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Dim rsBindingSource As New BindingSource

        With rsBindingSource
            .DataSource = ds
            .DataMember = "PeriodQuarter"
        End With

        Combobox1.DataSource = rsBindingSource
        With Combobox1

            .ValueMember = "ID"
            .DisplayMember = "Name"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' First link of the data review chain, read by FillComboboxDataReviewIndicators through Text
    ''' because no ValueMember is set.
    ''' </summary>
    Public Sub FillComboboxDataReviewProgram(ByVal Combobox1 As ComboBox)

        Dim rsBindingSource As New BindingSource

        With rsBindingSource

            .DataSource = DataSet_DataReview
            .DataMember = "tblDataReviewProgram"

        End With

        Combobox1.DataSource = rsBindingSource

        With Combobox1

            .DisplayMember = "Program"
            .Text = Nothing

        End With
    End Sub
    Public Sub FillComboboxDataReviewIndicators(ByVal Combobox1 As ComboBox, ByVal Program As ComboBox)

        Dim rsBindingSource As New BindingSource

        With rsBindingSource

            .DataSource = DataSet_DataReview
            .DataMember = "tblDataReviewIndicators"
            ' Filters on the program box's visible text, so it matches only after a program has
            ' been chosen there.
            .Filter = "Program ='" & Program.Text & "'"

        End With

        Combobox1.DataSource = rsBindingSource

        With Combobox1

            .ValueMember = "IndicatorID"
            .DisplayMember = "Description"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists all staff in tblUserTAF. StaffID is the value FillTAFID filters by.
    ''' </summary>
    Public Sub FillComboStaff(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourceStaff As New BindingSource

        With rsBindingSourceStaff

            .DataSource = Dataset_Facilities
            .DataMember = "tblUserTAF"

        End With

        Combobox1.DataSource = rsBindingSourceStaff

        With Combobox1

            .ValueMember = "StaffID"
            .DisplayMember = "FullName"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists supervisors from tblUserSupervisor, also valued by StaffID.
    ''' </summary>
    Public Sub FillComboSupervisor(ByVal Combobox1 As ComboBox)

        Dim rsBindingSourceSupervisor As New BindingSource

        With rsBindingSourceSupervisor

            .DataSource = Dataset_Facilities
            .DataMember = "tblUserSupervisor"

        End With

        Combobox1.DataSource = rsBindingSourceSupervisor

        With Combobox1

            .ValueMember = "StaffID"
            .DisplayMember = "FullName"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' The binding is built after AddNewTAF returns, so the list reflects tblTAFID as it stands at
    ''' that point. StaffName is an Integer matched against StaffID, so 42 gives StaffID=42; both
    ''' value and text are TAFID.
    ''' </summary>
    Public Sub FillTAFID(ByVal Combobox1 As ComboBox, ByVal StaffName As Integer)

        AddNewTAF()

        Dim rsBindingSourceTAFID As New BindingSource

        With rsBindingSourceTAFID

            .DataSource = Dataset_Facilities
            .DataMember = "tblTAFID"
            .Filter = "StaffID=" & StaffName & ""

        End With

        Combobox1.DataSource = rsBindingSourceTAFID

        With Combobox1

            .ValueMember = "TAFID"
            .DisplayMember = "TAFID"
            .Text = Nothing

        End With
    End Sub

    '----------------------------------------------------------------FILTER COMBOBOX QUERY------------------------------------------------------------------------------------------------

    Public Sub FillComboboxCategory(ByVal Combobox1 As ComboBox)
        ' Binds to the distinct Category values of tblQueryRef rather than to the table itself, so
        ' each category appears once, in the order it is first met in the rows.
        Dim dt = Dataset_Query.Tables("tblQueryRef")

        ''Category
        Dim distinctCategory = (From dRow In dt.Rows Select dRow("Category")).Distinct()
        ''Category 

        Dim rsBindingSource As New BindingSource

        With rsBindingSource

            .DataSource = (From dRow In dt.Rows Select dRow("Category")).Distinct().ToList()

        End With

        Combobox1.DataSource = rsBindingSource

        With Combobox1

            .DisplayMember = "Category"
            .Text = Nothing

        End With
    End Sub

    ''' <summary>
    ''' Lists the tblQueryRef rows in the category shown in Combobox1 that also have ID=1. Here
    ''' QueryID is the visible text and Description is what SelectedValue returns.
    ''' </summary>
    Public Sub FillComboboxIndicator1(ByVal Combobox1 As ComboBox, ByVal Combobox2 As ComboBox)

        Dim rsBindingSourceIndicator1 As New BindingSource

        With rsBindingSourceIndicator1

            .DataSource = Dataset_Query
            .DataMember = "tblQueryRef"
            .Filter = "Category= '" & Combobox1.Text & "' and ID=1"

        End With

        Combobox2.DataSource = rsBindingSourceIndicator1

        With Combobox2

            .ValueMember = "Description"
            .DisplayMember = "QueryID"
            .Text = Nothing

        End With
    End Sub


End Module
