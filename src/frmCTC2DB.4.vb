' Copies clinic data from each checked Access file in ListFiles into a SQL Server database, and
' finds files to fill that list. RunTblStartARTAnother walks the checked items, sets the shared
' DBpath2 to each item's path, and calls InsertBulkData once per table. InsertBulkData reads the
' facility code from that file's tblconfig into CTCID and calls Delete1 for the target table. It
' then streams the source rows through an OleDb reader into SqlBulkCopy. The Load handler builds
' the list columns that the loop reads, and SearchForFiles gathers matching paths under a root
' folder.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.IO.File
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net.Http

Partial Public Class frmCTC2DB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckCounter counts every item, checked or not, so Label5 shows the list position of the
    ''' item just copied rather than how many were copied.
    ''' </summary>
    Private Sub RunTblStartARTAnother()
        Dim CheckCounter As Integer = 0
        Dim LastSelectedItem As Integer
        For Each itm As Object In ListFiles.Items
            CheckCounter = CheckCounter + 1
            ' DBpath2 is taken from the File Path column set up in the Load handler, and
            ' InsertBulkData connects to it, so it must be set before the first table call.
            If itm.Checked = True Then
                'Add the Row
                DBpath2 = itm.subitems(1).Text 'Add the path
                'Copy values directly in database
                InsertBulkData("tblPatients", "tblPatients", "PatientID, DateOfBirth, Sex, DateOfDeath, DateFirstPositiveHIVTest, PriorExposure, MaritalStatus, ReferredFromID,TransferInID,DateReadyStartART")

                InsertBulkData("tblVisits", "tblVisits", "PatientID,VisitDate,Weight,NowPregnant,FamilyPlanningID,TBScreeningID,TBRXIPTID,ARVStatusCode,ARVCode,NumDaysDispensed,NutritionalStatusID,NutritionalSupplementID,TheHeight,WHOStage,FunctionalStatusCode,ARVAdherenceCode,VisitTypeCode,LocationFacilityCode,AntiTBStartDate,ClientCategory,Complications,EligibilityReasonCode,HepatitisScreening,NoDaysIPTDrugsDispensed,RefillVisitType,RelevantCoMedication,SubVisitTypeCode,TBScreeningIDSameDayScreening")

                InsertBulkData("tblStatus", "tblStatus", "PatientID,StatusDate,Status")

                InsertBulkData("tblTests", "tblTests", "PatientID,TestTypeID,TestDate,ResultDate,ResultNumeric,ResultReturnDate,DateInitiatedEAC,DateHVLTestAfterEAC,ResultNotes,DateCompletedEAC")
                InsertBulkData("tblStartARTanotherClinic", "tblStartARTanotherClinic", "PatientID,DateStartARTAtAnotherClinic,Weight,CD4,CD4Percent,WHOStage,FunctionalStatusCode,TLC,EligibilityReasonCode,ARVCode,ClientCategory,HVL,HVLDate,TBRXIPTID,TBRXIPTIDStatusDate,NoDaysIPTDrugsDispensed")

                InsertBulkData("tblAppointments", "tblAppointments", "PatientID,DateOfAppointment,DateAppointmentGiven,Cancelled")
                InsertBulkData("tblARVAdherenceReasons", "tblARVAdherenceReasons", "PatientID,VisitDate,ARVAdherenceReasonCode")
                InsertBulkData("tblARVReasons", "tblARVReasons", "PatientID,VisitDate,ARVReasonCode")
                InsertBulkData("tblEducation", "tblEducation", "PatientID,VisitDate,TopicID,Comments")
                InsertBulkData("tblEligibility", "tblEligibility", "PatientID,EligibilityReasonCode")
                InsertBulkData("tblExposedInfantMedication", "tblExposedInfantMedication", "ExposedInfantID,VisitDate,Medication,NumDaysDispensed")
                InsertBulkData("tblExposedInfantProblems", "tblExposedInfantProblems", "ExposedInfantID,VisitDate,ProblemAcronym")
                ' The first argument names the table in the source query, and the second names the
                ' bulk copy destination and the Delete1 target, so their spelling may differ.
                InsertBulkData("tblExposedinfants", "tblExposedInfants", "ExposedInfantID,MotherPatientID,Sex,DateOfBirth,InfantStatusCode,InfantStatusDate,ChildPatientID,DateOfDeath")
                InsertBulkData("tblExposedInfantTests", "tblExposedInfantTests", "ExposedInfantID,TestDate,HIVTestTypeID,TestResultID,DateResultsObtained,DateResultsGiven")
                InsertBulkData("tblExposedInfantVisits", "tblExposedInfantVisits", "ExposedInfantID,VisitDate,VisitTypeCode,Weight,FeedingPracticeID,LocationFacilityCode")
                InsertBulkData("tblProblems", "tblProblems", "PatientID,VisitDate,ProblemAcronym")
                InsertBulkData("tblOtherMedication", "tblOtherMedication", "PatientID,VisitDate,Medication")
                InsertBulkData("tblPregnancies", "tblPregnancies", "PatientID,DueDate,Notes,ANCnumber,DateOfBirth,PregnancyOutcomeID,NumberLiveBorn,BirthLocation,LDProphylaxisARVCode")


                Me.Label5.Text = CheckCounter
                Me.Label5.Refresh()
                ' Unchecking marks the item as done, so a second run of the loop skips files
                ' already copied.
                itm.Checked = CheckState.Unchecked
                Me.Refresh()
                Dim index As Integer = If(ListFiles.TopItem Is Nothing, -1, ListFiles.TopItem.Index)
                If index > -1 Then
                    ' The list is reset to the top when it has not moved since the last pass, or
                    ' when it is near the end. For example, a top index of 3 with LastSelectedItem
                    ' 2 scrolls to item 4. LastSelectedItem starts at 0, so a top index of 0 on
                    ' the first pass stays 0 and scrolls to item 1.
                    If index = LastSelectedItem OrElse index = ListFiles.Items.Count - 2 Then
                        index = 0
                    End If
                    LastSelectedItem = index
                    If index + 1 < ListFiles.Items.Count Then
                        ' Interlocked.Increment raises index and returns the new value, so the
                        ' item after the current top becomes the top.
                        ListFiles.TopItem = ListFiles.Items(System.Threading.Interlocked.Increment(index))
                    End If
                End If
                ListFiles.Refresh()

            End If
        Next itm
        MsgBox("Transfer Done")

    End Sub

    ''' <summary>
    ''' Sets default report choices and rebuilds ListFiles with checkboxes. Column 1 holds the path
    ''' that RunTblStartARTAnother reads through subitems(1).
    ''' </summary>
    Private Sub frmCTC2DB_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ComboIndicator.Items.Clear()
        FillComboboxCategory(ComboboxCategory)
        Combo_Frequency.Text = 1
        Combo_Interval.Text = "Quarterly"
        ComboMonthNumber.Text = 3
        ListFiles.Clear()
        ListFiles.View = View.Details
        ListFiles.Columns.Add("FacilityID", 100, HorizontalAlignment.Left)
        ListFiles.Columns.Add("File Path", 1000, HorizontalAlignment.Left)
        ListFiles.Columns.Add("Comments", 100, HorizontalAlignment.Left)
        ListFiles.CheckBoxes = True

    End Sub

    Private Sub InsertBulkData(ByVal tablename As String, ByVal SQLtablename As String, ByVal Fieldnames As String)
        Dim rs As ADODB.Recordset
        Dim SQL, sourceConnstring, destinationConnstring As String
        Dim i As Integer
        Dim CN As ADODB.Connection

        CN = New ADODB.Connection

        ' FormNumber joins characters 1-2, characters 4-5 and the last four characters of
        ' HFRFacilityCode; for example, "12-34-5678" gives "12345678".
        SQL = "Select (Left([HFRFacilityCode],2) & Mid([HFRFacilityCode],4,2) & Right([HFRFacilityCode],4)) as FormNumber from tblconfig"

        ' On failure only this table is skipped, and the caller goes on to the next table.
        If Not ConnectDatabase2(CN, DBpath2) Then
            MsgBox("Error: Connecting Database", MsgBoxStyle.Exclamation, "Wrong database")
            Exit Sub
        End If
        ' CTCID is set from this file before Delete1 runs for the destination table. If the query
        ' fails, neither happens, but the copy below still runs.
        If ConnectRS(CN, rs, SQL, True) Then
            CTCID = rs("FormNumber").Value
            'adding code 16 feb 2022
            Delete1(SQLtablename)
        End If
        ' The ADODB objects are closed before the OleDb connection opens the same source again.
        If rs IsNot Nothing AndAlso rs.State = ADODB.ObjectStateEnum.adStateOpen Then rs.Close()
        If CN.State = ADODB.ObjectStateEnum.adStateOpen Then CN.Close()

        ' NewOldPWD chooses which of two builders supplies the source connection string.
        If ModAccessConnection.NewOldPWD = "New" Then
            sourceConnstring = GetSorceConnectionString()
        Else

            sourceConnstring = GetSorceConnectionString1()
        End If


        destinationConnstring = GetConnectionString()
        Using SourceConnection As OleDbConnection = New OleDbConnection(sourceConnstring)
            SourceConnection.Open()

            ' The comma join with tblconfig prefixes every row with FormNumber. Each source row
            ' repeats once per tblconfig row, and an empty tblconfig yields no rows.
            Dim myCommand As OleDbCommand = New OleDbCommand("Select (Left([HFRFacilityCode],2) & Mid([HFRFacilityCode],4,2) & Right([HFRFacilityCode],4)) as FormNumber, " & Fieldnames & " FROM tblconfig, " & tablename & " ;", SourceConnection)
            Dim reader As OleDbDataReader = myCommand.ExecuteReader()


            Using DestinationConnection As SqlConnection = New SqlConnection(destinationConnstring)
                DestinationConnection.Open()

                Using bulkCopy As SqlBulkCopy = New SqlBulkCopy(DestinationConnection)
                    ' A Nothing table name becomes an empty string.
                    bulkCopy.DestinationTableName = If(SQLtablename, "")
                    ' The timeout is in seconds.
                    bulkCopy.BulkCopyTimeout = 1000

                    ' Columns are mapped by name, so the destination table needs a FormNumber
                    ' column plus every field listed in Fieldnames.
                    For i = 0 To reader.FieldCount - 1
                        bulkCopy.ColumnMappings.Add(reader.GetName(i), reader.GetName(i))
                    Next i

                    bulkCopy.WriteToServer(reader)
                    reader.Close()
                    SourceConnection.Close()
                    DestinationConnection.Close()
                End Using
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Walks directories depth-first with a stack instead of recursion. A folder that throws loses
    ''' its remaining results, but its subfolders are still searched if they were already pushed.
    ''' Results are unsorted, and overlapping filters can add the same path twice.
    ''' </summary>
    Public Function SearchForFiles(ByVal RootFolder As String, ByVal FileFilter() As String) As List(Of String)
        Dim alist As New List(Of String)

        Dim MyDirs As New Stack(Of String)
        MyDirs.Push(RootFolder)
        Do Until MyDirs.Count = 0
            Dim ThisDir As String = MyDirs.Pop
            Try

                Dim ChildDir As String
                For Each ChildDir In IO.Directory.GetDirectories(ThisDir)
                    MyDirs.Push(ChildDir)

                Next
                For Each ResultFile As String In FileFilter
                    alist.AddRange(IO.Directory.GetFiles(ThisDir, ResultFile))
                Next ResultFile
            Catch ex As Exception

            End Try
        Loop
        Return alist
    End Function

End Class
