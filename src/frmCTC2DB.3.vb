' Copies rows from each checked database in ListFiles into same-named tables of the primary
' database at DBPathFileName, with one procedure per table: visits, status, patients, tests and
' ARV reasons. Every procedure takes the same path. It opens both connections through
' ConnectDatabase, reads the facility codes from the secondary tblconfig through ConnectRS1, and
' reads the source rows. It then appends each row to the primary table opened with ConnectRS,
' stamped with Region, District and Facility codes built from tblconfig. The procedures share the
' form-level ConnPrimary and ConnSecondary connections and the Label5 progress label.
Imports System.Data.OleDb 'To Access MSACCESS
Imports System.Data.SqlClient 'To Access SQL SERVER
Imports MySql.Data.MySqlClient 'To ACCESS MySQL
Imports ADODB
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Partial Public Class frmCTC2DB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Imports visit rows from every checked database. Rows are only appended, and nothing checks
    ''' whether the primary table already holds them, so running it twice on the same database adds
    ''' the same visits again. A connection failure on any item ends the whole run at once, without
    ''' the closing message, while rows already written for earlier items stay in the primary table.
    ''' </summary>
    Private Sub RunTblVisits()
        ' Counts every list item, checked or not, so Label5 shows the item's position in the list;
        ' with only the first and third items checked it reads 1, then 3.
        Dim MyCounter As Integer = 0
        Dim recSource As ADODB.Recordset

        For Each item In ListFiles.Items
            Dim SQLREAD As String
            Dim CurrentDB As String
            Dim SQL1 As String
            Dim SQLC As String

            Dim rs As Recordset, rs1 As Recordset
            MyCounter += 1

            If item.Checked = True Then
                CurrentDB = item.Text
                ' The primary database is reconnected for each checked item before the secondary
                ' one is opened on the path held in the item's text.
                If ConnectDatabase(ConnPrimary, DBPathFileName) = False Then
                    MsgBox("Error: Connecting primary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                If ConnectDatabase(ConnSecondary, CurrentDB) = False Then
                    MsgBox("Error: Connecting Secondary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                ' Format with '00' pads each code to at least two digits so the joined codes below
                ' keep fixed widths: RegionCode 3, DistrictCode 12, facilitycode 5 and
                ' HealthCentreCode 1 give 03, 12, 05 and 01. A code above 99 keeps all its digits
                ' and lengthens the joined code.
                SQL1 = "SELECT Format([RegionCode],'00') AS RegionCode1, Format([DistrictCode],'00') AS DistrictCode1, Format([facilitycode],'00') AS FacilityCode1, Format([HealthCentreCode],'00') AS HealthCentreCode1 FROM tblconfig"
                ' rs1 is never moved, so every copied row takes its codes from whichever config
                ' row the recordset is on after opening.
                ConnectRS1(ConnSecondary, rs1, SQL1, True)

                SQLREAD = "SELECT PatientID, Visitdate, ARVStatusCode, WhoStage, NutritionalStatusID, NutritionalSupplementID, TBRXIPTID, NowPregnant,ARVAdherenceCode from tblVisits"
                ConnectRS1(ConnSecondary, recSource, SQLREAD, True)

                ' openRecordSet with select statement
                SQLC = "SELECT * from tblVisits"
                ' RecordCount must be above zero; an empty table skips the copy and leaves Label5
                ' unchanged for this item. ADODB reports -1 when the cursor cannot count rows,
                ' which also skips the copy.
                If recSource.RecordCount > 0 Then
                    recSource.MoveFirst()
                    ' The primary table is opened with SELECT * so AddNew can fill columns by
                    ' name; if ConnectRS returns False the source rows are skipped but Label5 is
                    ' still updated.
                    If ConnectRS(ConnPrimary, rs, SQLC, True) Then
                        While recSource.EOF = False
                            rs.AddNew()
                            ' District and Facility extend the region code with the next codes:
                            ' with the example above, Region is 03, District 0312 and Facility
                            ' 03120501, so each facility code begins with its district and region
                            ' codes.
                            rs.Fields("Region").Value = rs1.Fields("RegionCode1").Value
                            rs.Fields("District").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value
                            rs.Fields("Facility").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value & rs1.Fields("FacilityCode1").Value & rs1.Fields("HealthCentreCode1").Value
                            rs.Fields("PatientID").Value = recSource.Fields("PatientID").Value
                            rs.Fields("VisitDate").Value = recSource.Fields("Visitdate").Value
                            rs.Fields("ARVStatusCode").Value = recSource.Fields("ARVStatusCode").Value
                            rs.Fields("WhoStage").Value = recSource.Fields("WhoStage").Value
                            rs.Fields("NutritionalStatusID").Value = recSource.Fields("NutritionalStatusID").Value
                            rs.Fields("NutritionalSupplementID").Value = recSource.Fields("NutritionalSupplementID").Value
                            rs.Fields("TBRXIPTID").Value = recSource.Fields("TBRXIPTID").Value
                            rs.Fields("NowPregnant").Value = recSource.Fields("NowPregnant").Value
                            rs.Fields("ARVAdherenceCode").Value = recSource.Fields("ARVAdherenceCode").Value
                            ' Update writes this single row at once; a failure part-way leaves the
                            ' rows written before it in the primary table.
                            rs.Update()
                            ' Advancing here is what lets the loop reach EOF; without it the same
                            ' source row would be appended forever.
                            recSource.MoveNext()
                        End While
                    End If
                    ' Refresh repaints the label at once, since the loop runs on the form's thread
                    ' without yielding to the message loop.
                    Label5.Text = MyCounter
                    Label5.Refresh()
                End If
            End If
        Next
        ' Shown after the loop finishes, including when no item was checked or every checked table
        ' was empty.
        MsgBox("tblVisits Done")
    End Sub

    ''' <summary>
    ''' Imports status rows in the same way as RunTblVisits, copying PatientID, Statusdate and
    ''' Status for each source row, with the same early exit on a failed connection.
    ''' </summary>
    Private Sub RunTblStatus()
        Dim MyCounter As Integer = 0
        Dim recSource As ADODB.Recordset

        For Each item In ListFiles.Items
            Dim SQLREAD As String
            Dim CurrentDB As String
            Dim SQL1 As String
            Dim SQLC As String

            Dim rs As Recordset, rs1 As Recordset
            MyCounter += 1

            If item.Checked = True Then
                CurrentDB = item.Text
                If ConnectDatabase(ConnPrimary, DBPathFileName) = False Then
                    MsgBox("Error: Connecting primary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                If ConnectDatabase(ConnSecondary, CurrentDB) = False Then
                    MsgBox("Error: Connecting Secondary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                SQL1 = "SELECT Format([RegionCode],'00') AS RegionCode1, Format([DistrictCode],'00') AS DistrictCode1, Format([facilitycode],'00') AS FacilityCode1, Format([HealthCentreCode],'00') AS HealthCentreCode1 FROM tblconfig"
                ' The config codes are read again for each database, so rows from different
                ' checked files carry that file's own Region, District and Facility.
                ConnectRS1(ConnSecondary, rs1, SQL1, True)

                SQLREAD = "SELECT PatientID, Statusdate, Status from tblStatus"
                ConnectRS1(ConnSecondary, recSource, SQLREAD, True)

                ' openRecordSet with select statement
                SQLC = "SELECT * from tblStatus"
                ' The copy runs only when the source status table holds rows.
                If recSource.RecordCount > 0 Then
                    recSource.MoveFirst()
                    If ConnectRS(ConnPrimary, rs, SQLC, True) Then
                        While recSource.EOF = False
                            rs.AddNew()
                            rs.Fields("Region").Value = rs1.Fields("RegionCode1").Value
                            rs.Fields("District").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value
                            rs.Fields("Facility").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value & rs1.Fields("FacilityCode1").Value & rs1.Fields("HealthCentreCode1").Value
                            rs.Fields("PatientID").Value = recSource.Fields("PatientID").Value
                            ' ADODB finds fields by name without regard to case, so "statusdate"
                            ' matches the Statusdate column selected above.
                            rs.Fields("StatusDate").Value = recSource.Fields("statusdate").Value
                            rs.Fields("Status").Value = recSource.Fields("Status").Value
                            rs.Update()
                            recSource.MoveNext()
                        End While
                    End If
                    Label5.Text = MyCounter
                    Label5.Refresh()
                End If
            End If
        Next
        MsgBox("tblStatus Done")
    End Sub

    ''' <summary>
    ''' Imports patient rows, one primary row per source row. Since rows from every checked database
    ''' land in the same tblPatients, the Facility column is what records which database each
    ''' PatientID came from.
    ''' </summary>
    Private Sub RunTblPatient()
        Dim MyCounter As Integer = 0
        Dim recSource As ADODB.Recordset

        For Each item In ListFiles.Items
            Dim SQLREAD As String
            Dim CurrentDB As String
            Dim SQL1 As String
            Dim SQLC As String

            Dim rs As Recordset, rs1 As Recordset
            MyCounter += 1

            If item.Checked = True Then
                CurrentDB = item.Text
                If ConnectDatabase(ConnPrimary, DBPathFileName) = False Then
                    MsgBox("Error: Connecting primary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                If ConnectDatabase(ConnSecondary, CurrentDB) = False Then
                    MsgBox("Error: Connecting Secondary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                SQL1 = "SELECT Format([RegionCode],'00') AS RegionCode1, Format([DistrictCode],'00') AS DistrictCode1, Format([facilitycode],'00') AS FacilityCode1, Format([HealthCentreCode],'00') AS HealthCentreCode1 FROM tblconfig"
                ConnectRS1(ConnSecondary, rs1, SQL1, True)

                ' Only these six columns are read; any other columns of the primary tblPatients
                ' are left unset by AddNew here.
                SQLREAD = "SELECT PatientID, DateOfBirth, Sex, ReferredFromID, MaritalStatus, TransferInId from tblPatients"
                ConnectRS1(ConnSecondary, recSource, SQLREAD, True)

                ' openRecordSet with select statement
                SQLC = "SELECT * from tblPatients"
                ' An empty source tblPatients skips both the copy and the Label5 update for this
                ' item.
                If recSource.RecordCount > 0 Then
                    recSource.MoveFirst()
                    If ConnectRS(ConnPrimary, rs, SQLC, True) Then
                        While recSource.EOF = False
                            rs.AddNew()
                            rs.Fields("Region").Value = rs1.Fields("RegionCode1").Value
                            rs.Fields("District").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value
                            ' Facility joins all four two-digit codes, so with RegionCode 1,
                            ' DistrictCode 2, facilitycode 3 and HealthCentreCode 4 it becomes
                            ' 01020304.
                            rs.Fields("Facility").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value & rs1.Fields("FacilityCode1").Value & rs1.Fields("HealthCentreCode1").Value
                            rs.Fields("PatientID").Value = recSource.Fields("PatientID").Value
                            rs.Fields("DateOfBirth").Value = recSource.Fields("DateOfBirth").Value
                            rs.Fields("Sex").Value = recSource.Fields("Sex").Value
                            rs.Fields("ReferredFromID").Value = recSource.Fields("ReferredFromID").Value
                            rs.Fields("MaritalStatus").Value = recSource.Fields("MaritalStatus").Value
                            rs.Fields("TransferInId").Value = recSource.Fields("TransferInId").Value
                            ' Each patient row is committed on its own, so an error stops the copy
                            ' with the earlier rows already stored.
                            rs.Update()
                            recSource.MoveNext()
                        End While
                    End If
                    Label5.Text = MyCounter
                    Label5.Refresh()
                End If
            End If
        Next
        MsgBox("tblPatients Done")
    End Sub

    ''' <summary>
    ''' Imports test rows with their type, test and result dates and numeric result, following the
    ''' same connect, read and append steps as the other procedures.
    ''' </summary>
    Private Sub RunTblTests()
        Dim MyCounter As Integer = 0
        Dim recSource As ADODB.Recordset

        For Each item In ListFiles.Items
            Dim SQLREAD As String
            Dim CurrentDB As String
            Dim SQL1 As String
            Dim SQLC As String

            Dim rs As Recordset, rs1 As Recordset
            MyCounter += 1

            If item.Checked = True Then
                CurrentDB = item.Text
                If ConnectDatabase(ConnPrimary, DBPathFileName) = False Then
                    MsgBox("Error: Connecting primary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                If ConnectDatabase(ConnSecondary, CurrentDB) = False Then
                    MsgBox("Error: Connecting Secondary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                SQL1 = "SELECT Format([RegionCode],'00') AS RegionCode1, Format([DistrictCode],'00') AS DistrictCode1, Format([facilitycode],'00') AS FacilityCode1, Format([HealthCentreCode],'00') AS HealthCentreCode1 FROM tblconfig"
                ConnectRS1(ConnSecondary, rs1, SQL1, True)

                SQLREAD = "SELECT PatientID, TestTypeID, TestDate, ResultDate, ResultNumeric from tblTests"
                ' The source recordset is replaced for each database, so recSource always holds
                ' the rows of the item being processed.
                ConnectRS1(ConnSecondary, recSource, SQLREAD, True)

                ' openRecordSet with select statement
                SQLC = "SELECT * from tblTests"
                If recSource.RecordCount > 0 Then
                    recSource.MoveFirst()
                    ' Rows are added only when the primary tblTests opens; ConnectRS1 results
                    ' above are not checked in the same way.
                    If ConnectRS(ConnPrimary, rs, SQLC, True) Then
                        While recSource.EOF = False
                            rs.AddNew()
                            rs.Fields("Region").Value = rs1.Fields("RegionCode1").Value
                            rs.Fields("District").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value
                            rs.Fields("Facility").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value & rs1.Fields("FacilityCode1").Value & rs1.Fields("HealthCentreCode1").Value
                            rs.Fields("PatientID").Value = recSource.Fields("PatientID").Value
                            rs.Fields("TestTypeID").Value = recSource.Fields("TestTypeID").Value
                            rs.Fields("TestDate").Value = recSource.Fields("TestDate").Value
                            rs.Fields("ResultDate").Value = recSource.Fields("ResultDate").Value
                            ' ResultNumeric is copied as it stands, including Null, so the primary
                            ' column must accept whatever the source holds.
                            rs.Fields("ResultNumeric").Value = recSource.Fields("ResultNumeric").Value
                            rs.Update()
                            recSource.MoveNext()
                        End While
                    End If
                    ' Label5 keeps the position of the last non-empty database once the loop ends.
                    Label5.Text = MyCounter
                    Label5.Refresh()
                End If
            End If
        Next
        MsgBox("TblTests Done")
    End Sub

    ''' <summary>
    ''' Imports ARV reason rows, copying PatientID, Visitdate and ARVReasonCode under the same
    ''' facility codes as the other tables.
    ''' </summary>
    Private Sub RunTblARVReason()
        Dim MyCounter As Integer = 0
        Dim recSource As ADODB.Recordset

        For Each item In ListFiles.Items
            Dim SQLREAD As String
            Dim CurrentDB As String
            Dim SQL1 As String
            Dim SQLC As String

            Dim rs As Recordset, rs1 As Recordset
            MyCounter += 1

            If item.Checked = True Then
                CurrentDB = item.Text
                If ConnectDatabase(ConnPrimary, DBPathFileName) = False Then
                    MsgBox("Error: Connecting primary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                If ConnectDatabase(ConnSecondary, CurrentDB) = False Then
                    MsgBox("Error: Connecting Secondary Database", vbExclamation, "Wrong database")
                    Exit Sub
                End If

                SQL1 = "SELECT Format([RegionCode],'00') AS RegionCode1, Format([DistrictCode],'00') AS DistrictCode1, Format([facilitycode],'00') AS FacilityCode1, Format([HealthCentreCode],'00') AS HealthCentreCode1 FROM tblconfig"
                ConnectRS1(ConnSecondary, rs1, SQL1, True)

                ' Every column is read although only three of them are copied below.
                SQLREAD = "SELECT * from tblARVReasons"
                ConnectRS1(ConnSecondary, recSource, SQLREAD, True)

                ' openRecordSet with select statement
                SQLC = "SELECT * from tblARVReasons"
                If recSource.RecordCount > 0 Then
                    recSource.MoveFirst()
                    If ConnectRS(ConnPrimary, rs, SQLC, True) Then
                        While recSource.EOF = False
                            rs.AddNew()
                            rs.Fields("Region").Value = rs1.Fields("RegionCode1").Value
                            rs.Fields("District").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value
                            rs.Fields("Facility").Value = rs1.Fields("RegionCode1").Value & rs1.Fields("DistrictCode1").Value & rs1.Fields("FacilityCode1").Value & rs1.Fields("HealthCentreCode1").Value
                            rs.Fields("PatientID").Value = recSource.Fields("PatientID").Value
                            ' The source column is read as Visitdate and written to VisitDate; the
                            ' lookup ignores case, so both name the same column.
                            rs.Fields("VisitDate").Value = recSource.Fields("Visitdate").Value
                            rs.Fields("ARVReasonCode").Value = recSource.Fields("ARVReasonCode").Value
                            rs.Update()
                            recSource.MoveNext()
                        End While
                    End If
                    Label5.Text = MyCounter
                    Label5.Refresh()
                End If
            End If
        Next
        ' Appears once after all list items are processed, not once per database.
        MsgBox("tblARVReasons Done")
    End Sub


End Class
