Imports System.Data.SqlClient
Imports System.ComponentModel

Module ModAllPrograms
    Public CD4Base200 As Integer
    Public CD4Followup200 As Integer
    Public CD4Base As Integer
    Public CD4Followup As Integer
    Public frmLoaded As Boolean
    Public ConnectedTo As String

    ''' <summary>
    ''' Each Program_ string names a reporting program and each POS_ integer is the code that these
    ''' routines pass as the POS parameter and store in the POS column of AllDataValue. POS_TX_HTN
    ''' has no Program_ string paired with it here.
    ''' </summary>
    Public Program_CTC As String = "CTC"
    Public POS_Quarterly As Integer = 31

    Public Program_Retention As String = "Retention"
    Public POS_Retention As Integer = 39

    Public Program_Care As String = "Care"
    Public POS_Care As Integer = 40

    Public Program_Cohort As String = "Cohort"

    Public Program_PMTCT As String = "PMTCT"
    Public POS_ANC As Integer = 41
    Public POS_LD As Integer = 42
    Public POS_MC As Integer = 43
    Public POS_VL As Integer = 56

    Public Program_HTC As String = "HTC"
    Public Program_CCS As String = "CCS"
    Public POS_CCS As Integer = 51

    Public Program_Monthly As String = "Monthly"
    Public Program_EAC As String = "EAC"
    Public POS_EAC As Integer = 109
    Public POS_Monthly As Integer = 108

    Public Program_LAB As String = "LAB"
    Public POS_LAB As Integer = 54
    Public POS_PT As Integer = 55

    Public Program_PE As String = "PE"
    Public POS_PE As Integer = 57

    Public Program_Bemonc As String = "BEMONC"
    Public POS_BEM As Integer = 60

    Public Program_KP As String = "KP"
    Public POS_KP As Integer = 63

    Public Program_PSG As String = "PSG"
    Public POS_PSG As Integer = 67

    Public Program_PEP As String = "PEP"
    Public POS_PEP As Integer = 70
    Public Program_MC As String = "MC"
    Public POS_MaleC As Integer = 73
    Public Program_Target As String = "Target"
    Public POS_Target As Integer = 74

    Public Program_Admission As String = "Covid19"
    Public POS_Admission As Integer = 75

    Public Program_TX_TB As String = "TX_TB"
    Public POS_TX_TB As Integer = 91

    Public POS_TX_HTN As Integer = 30

    Public Program_TB_PREV As String = "TB_PREV"
    Public Program_TX_NEW_CURR As String = "TX_NEW_CURR"
    Public POS_TB_PREV As Integer = 92
    ''' <summary>
    ''' NumWorkers counts the calls to Backgroundexcute. Workers holds the BackgroundWorker created
    ''' by the latest call in slot NumWorkers.
    ''' </summary>
    Dim NumWorkers = 0
    Dim Workers As System.ComponentModel.BackgroundWorker()
    ''' <summary>
    ''' This is declared As Object, so calls such as Update and Fill on it bind at run time.
    ''' ShowResults, LoadData and InitializeDataSet_DataValue each replace it with a new
    ''' SqlDataAdapter whose SELECT covers the current filter. Later Update calls and command
    ''' builders use whichever adapter was assigned last.
    ''' </summary>
    Dim DataAdapter_AllDataValue As Object

    ''' <summary>
    ''' Set to True by WorkerCompleted only when the background update finishes without an error.
    ''' Nothing in this module sets it back to False.
    ''' </summary>
    Public completesyc As Boolean = False
    Dim myTransaction As SqlClient.SqlTransaction
    Dim countloop As Integer = 0
    Dim adapter As Integer = 0
    ''' <summary>
    ''' Adapter for the user log table held in Dataset_AllDataValue. InitializeDataSet_DataValue
    ''' creates it, and SaveData, SynchroniseData and DeleteData push pending log rows through it.
    ''' </summary>
    Public DataAdapter_tblLogRecordUser As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Starts a new BackgroundWorker that runs WorkerDoWork, which calls Update on the shared
    ''' AllDataValue adapter off the UI thread, and routes its result to WorkerCompleted. Each call
    ''' creates its own worker and bumps NumWorkers.
    ''' </summary>
    Public Sub Backgroundexcute()


        NumWorkers = NumWorkers + 1
        ' ReDim allocates a fresh array with NumWorkers+1 slots, indexes 0 to NumWorkers. The new
        ' worker is placed in the last slot. For example, the third call gives slots 0 to 3 and
        ' uses slot 3.
        ReDim Workers(NumWorkers)
        Workers(NumWorkers) = New System.ComponentModel.BackgroundWorker
        Workers(NumWorkers).WorkerReportsProgress = True
        Workers(NumWorkers).WorkerSupportsCancellation = True
        AddHandler Workers(NumWorkers).DoWork, AddressOf WorkerDoWork
        AddHandler Workers(NumWorkers).RunWorkerCompleted, AddressOf WorkerCompleted
        ' A newly created worker is never busy, so RunWorkerAsync starts it right away.
        If Not Workers(NumWorkers).IsBusy Then
            Workers(NumWorkers).RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Runs once the worker ends. A non-null e.Error means WorkerDoWork raised an exception, which
    ''' is shown instead of marking the synchronisation as complete.
    ''' </summary>
    Private Sub WorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Error Is Nothing Then
            completesyc = True
        Else
            MsgBox(e.Error.Message)
        End If
    End Sub
    ''' <summary>
    ''' Background body. It pushes every pending change in the AllDataValue table to the database
    ''' through the shared adapter, using whatever commands a SqlCommandBuilder has attached to that
    ''' adapter.
    ''' </summary>
    Private Sub WorkerDoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            DataAdapter_AllDataValue.Update(Dataset_AllDataValue, "AllDataValue")

        Catch ex As Exception
            ' Re-throwing lets BackgroundWorker capture the exception and hand it to
            ' WorkerCompleted as e.Error, instead of it being lost on the worker thread.
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Writes one value per tab-stop TextBox in the panel into the in-memory AllDataValue table.
    ''' Each box's TabIndex serves as the IndicatorID. The method then logs the action, sends both
    ''' tables to the database and redisplays the values. It returns "Add" or "Edit" according to
    ''' the last box processed, or Nothing when nothing was written or the selection check fails.
    ''' </summary>
    Public Function SaveData(ByVal tablePanel As TableLayoutPanel, ByVal POS As Integer, ByVal FacID As TextBox, ByVal Quarter As ComboBox, ByVal ReportYear As ComboBox, ByVal ProgramTitle As String) As String

        ' Exit Function here leaves the return value at its default, Nothing, so callers see no
        ' operation.
        If FacID.Text = "" Or Quarter.Text = "" Or ReportYear.Text = "" Then
            MsgBox("You have not yet selected Facility Location and period", MsgBoxStyle.OkOnly)
            Exit Function
        End If

        Dim operation As String = Nothing
        Try

            ' The builder generates INSERT, UPDATE and DELETE commands for the shared adapter from
            ' its SELECT. OverwriteChanges makes UPDATE and DELETE match rows by primary key only,
            ' so the in-memory value replaces whatever the server holds.
            Dim CmdUpdateAllData As New SqlCommandBuilder(DataAdapter_AllDataValue)
            CmdUpdateAllData.ConflictOption = ConflictOption.OverwriteChanges
            ' With this set, a row that fails during Update gets its RowError filled, and the
            ' remaining rows are still sent instead of the whole Update stopping at the first
            ' failure.
            DataAdapter_AllDataValue.ContinueUpdateOnError = True
            Dim table As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
            ' Batches up to 300 row commands per round trip for both adapters.
            DataAdapter_AllDataValue.UpdateBatchSize = 300
            DataAdapter_tblLogRecordUser.UpdateBatchSize = 300
            ' Walking starts at the panel itself. GetNextControl(ctl, True) returns the next
            ' descendant in tab order, so text boxes nested inside child containers are reached
            ' too. It returns Nothing after the last one, which ends the loop.
            Dim ctl As Control = tablePanel
            While Not ctl Is Nothing
                ctl = tablePanel.GetNextControl(ctl, True)

                If ctl Is Nothing Then Exit While

                '==================== Data to be passed =================================
                If TypeOf ctl Is System.Windows.Forms.TextBox And ctl.TabStop Then
                    ' This repeats the guard at the top for every control, so it is always true
                    ' once that guard has passed.
                    If FacID.Text <> Nothing And Quarter.Text <> Nothing And ReportYear.Text <> Nothing Then

                        ' Find needs the table's primary key, which FillSchema in
                        ' InitializeDataSet_DataValue supplies. The values must follow the key
                        ' column order: facility, period, POS, indicator. The period is the two
                        ' SelectedValues joined as text; for example, year value "12" and quarter
                        ' value "4" give "124".
                        Dim row As DataRow = table.Rows.Find(New Object() {Val(FacID.Text), ReportYear.SelectedValue & Quarter.SelectedValue, POS, ctl.TabIndex})
                        If row Is Nothing Then

                            row = table.NewRow()
                            ' The raw facility text is stored and converted to the column's type
                            ' by the DataRow. The Find lookup above uses Val of the same text.
                            row("URSID") = FacID.Text
                            row("ReportPeriod") = ReportYear.SelectedValue & Quarter.SelectedValue
                            row("POS") = POS
                            row("IndicatorID") = ctl.TabIndex
                            ' Val reads the leading numeric part of the text. An empty box stores
                            ' 0, and "15 cases" stores 15, so every tab-stop box produces a row
                            ' even when left blank.
                            row("Value") = Val(ctl.Text)
                            table.Rows.Add(row)
                            ' This is overwritten on every box, so a save that adds some rows and
                            ' edits others reports whatever happened to the last box in tab order.
                            operation = "Add"
                        Else
                            row.BeginEdit()
                            row("URSID") = FacID.Text
                            row("ReportPeriod") = ReportYear.SelectedValue & Quarter.SelectedValue
                            row("POS") = POS
                            row("IndicatorID") = ctl.TabIndex
                            row("Value") = Val(ctl.Text)
                            row.EndEdit()
                            operation = "Edit"
                        End If
                    End If

                End If
            End While

            Try
                ' SaveLog only adds a log row in memory. The two Update calls then send the data
                ' rows first and the log rows second, so a failure in the data update skips the
                ' log update.
                If operation = "Add" Then
                    SaveLog(POS, FacID, Quarter, ReportYear, "Add")
                    DataAdapter_AllDataValue.Update(Dataset_AllDataValue, "AllDataValue")
                    DataAdapter_tblLogRecordUser.Update(Dataset_AllDataValue, "tblLogRecordUser")
                    MsgBox(ProgramTitle & " record added successfully", MsgBoxStyle.Information, "Add record")
                    ' Only the Add path calls ViewData, which can refetch from the server when
                    ' working online before the values are redisplayed.
                    ViewData(tablePanel, POS, FacID, Quarter, ReportYear)
                ElseIf operation = "Edit" Then
                    SaveLog(POS, FacID, Quarter, ReportYear, "Edit")
                    DataAdapter_AllDataValue.Update(Dataset_AllDataValue, "AllDataValue")
                    DataAdapter_tblLogRecordUser.Update(Dataset_AllDataValue, "tblLogRecordUser")
                    MsgBox(ProgramTitle & " record added successfully", MsgBoxStyle.Information, "Add record")

                Else
                    MsgBox("Error saving report")
                End If
                ' ViewSaveData redraws the boxes from the in-memory table without querying, so the
                ' panel shows what is held locally after the save.
                ViewSaveData(tablePanel, POS, FacID, Quarter, ReportYear)
            Catch ex As DBConcurrencyException
                MsgBox(Err.Description)
            Catch ex As Exception
                MsgBox("An error was thrown while attempting to update the database.")
                MsgBox(Err.Description)
            End Try
        Catch
            MsgBox(Err.Description)
        End Try

        ' Returns the last operation recorded in the loop, or Nothing if the loop never wrote a
        ' row.
        Return operation
    End Function

    ''' <summary>
    ''' Pushes every pending change held in memory for AllDataValue and the log table to the server.
    ''' It then reports how many data rows were pending. It is the path that sends changes left
    ''' behind by DeleteData when the user declines to synchronise immediately.
    ''' </summary>
    Public Function SynchroniseData()
        Dim CmdUpdateAllData As New SqlCommandBuilder(DataAdapter_AllDataValue)
        CmdUpdateAllData.ConflictOption = ConflictOption.OverwriteChanges
        DataAdapter_AllDataValue.ContinueUpdateOnError = True

        Dim table As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
        Dim recNum As Integer
        ' GetChanges returns Nothing when no row is added, modified or deleted, which leaves
        ' recNum at 0. Otherwise the count covers all three kinds, so 2 edits and 1 delete report
        ' 3.
        Dim changedRecords As DataTable = Dataset_AllDataValue _
          .Tables("AllDataValue").GetChanges()
        If Not changedRecords Is Nothing Then _
            recNum = changedRecords.Rows.Count()


        ' Both branches call Update. In the else branch the data update has nothing to send, but
        ' any pending log rows still go to the server.
        If recNum > 0 Then
            DataAdapter_AllDataValue.Update(Dataset_AllDataValue, "AllDataValue")
            DataAdapter_tblLogRecordUser.Update(Dataset_AllDataValue, "tblLogRecordUser")
            MsgBox("You have successfully synchronised your data with the server" & vbNewLine & "A total of (" & recNum & ") rows have been updated", MsgBoxStyle.Information, "Data synchronization")
        Else
            DataAdapter_AllDataValue.Update(Dataset_AllDataValue, "AllDataValue")
            DataAdapter_tblLogRecordUser.Update(Dataset_AllDataValue, "tblLogRecordUser")
            MsgBox("You have no data changed for synchronization", MsgBoxStyle.Information, "Data synchronization")


        End If
    End Function
    ''' <summary>
    ''' Refetches one facility, period and POS from the server into the shared dataset. It replaces
    ''' the shared adapter so that later saves build commands against this narrower query.
    ''' </summary>
    Public Sub ShowResults(ByVal FacID As TextBox, ByVal Period As Integer, ByVal POS As Integer)

        Try


            ' Val turns the facility text into a number before it goes into the IN list, so
            ' non-numeric text becomes 0.
            sSQL_tblAllDataValue = "SELECT * FROM AllDataValue where URSID IN (" & Val(FacID.Text) & ")" & " and ReportPeriod IN (" & Period & ")" & " and POS IN (" & POS & ")"
            DataAdapter_AllDataValue = New SqlDataAdapter(sSQL_tblAllDataValue, ModConnection.HSESDB)
            ' Because the table already has a primary key, Fill merges fetched rows into existing
            ' rows with the same key rather than adding duplicates. Rows from earlier filters
            ' remain in the table.
            DataAdapter_AllDataValue.Fill(Dataset_AllDataValue, "AllDataValue")

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the facility, period and POS lists given as comma-separated text into the shared
    ''' dataset. After this, edits are made in memory and only reach the server through one of the
    ''' Update paths.
    ''' </summary>
    Public Sub LoadData(ByVal Facilities As String, ByVal ReportingPeriod As String, ByVal POSID As String)

        Try


            sSQL_tblAllDataValue = "SELECT * FROM AllDataValue where URSID IN (" & Facilities & ")" & " and ReportPeriod IN (" & ReportingPeriod & ")" & " and POS IN (" & POSID & ")"
            DataAdapter_AllDataValue = New SqlDataAdapter(sSQL_tblAllDataValue, ModConnection.HSESDB)
            DataAdapter_AllDataValue.Fill(Dataset_AllDataValue, "AllDataValue")
            MsgBox("All selected data have successfully loaded to local memory for fast manipulation, Make sure you synchronize any changes back to the server", MsgBoxStyle.Information, "Load Data")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the panel's tab-stop text boxes from the AllDataValue table for the selected facility,
    ''' period and POS. When the parent form's WorkOnline box is checked, it first refetches that
    ''' slice from the server via ShowResults.
    ''' </summary>
    Public Sub ViewData(ByVal tablePanel As TableLayoutPanel, ByVal POS As Integer, ByVal FacID As TextBox, ByVal Quarter As ComboBox, ByVal ReportYear As ComboBox)

        ' POS is an Integer, so comparing it with Nothing compares it with 0. A POS of 0 skips
        ' both the refetch and the display.
        If FacID.Text <> Nothing And Quarter.Text <> Nothing And ReportYear.Text <> Nothing And POS <> Nothing Then
            ' The year's Val result and the quarter value are joined as text and then converted.
            ' For example, Val("12") and "4" give "124" and then 124, the number ShowResults puts
            ' in its IN list.
            Dim ReportingPeriod As Integer = CInt(Val(ReportYear.SelectedValue) & Quarter.SelectedValue)

            If My.Forms.ParentForm.WorkOnline.Checked = True Then
                ShowResults(FacID, ReportingPeriod, POS)
            End If
        End If

        Dim table As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
        Dim ctl As Control = tablePanel
        ' The boxes are emptied first, so indicators with no stored row show blank rather than
        ' keeping a value from the previous selection.
        ClearControls(tablePanel)
        While Not ctl Is Nothing
            ctl = tablePanel.GetNextControl(ctl, True)

            If ctl Is Nothing Then Exit While

            '=================================================================================================================
            If TypeOf ctl Is System.Windows.Forms.TextBox And ctl.TabStop Then
                If FacID.Text <> Nothing And Quarter.Text <> Nothing And ReportYear.Text <> Nothing And POS <> Nothing Then

                    ' Uses the same key order as SaveData. A box whose TabIndex has no row for
                    ' this facility, period and POS is left blank.
                    Dim row As DataRow = table.Rows.Find(New Object() {Val(FacID.Text), Val(ReportYear.SelectedValue) & Quarter.SelectedValue, POS, ctl.TabIndex})
                    If row IsNot Nothing Then
                        ctl.Text = row("Value")
                    End If

                End If

            End If
        End While

    End Sub
    ''' <summary>
    ''' Redisplays the panel from the in-memory AllDataValue table only. SaveData calls it after
    ''' saving so that the boxes reflect the local rows whether or not the session is online.
    ''' </summary>
    Public Sub ViewSaveData(ByVal tablePanel As TableLayoutPanel, ByVal POS As Integer, ByVal FacID As TextBox, ByVal Quarter As ComboBox, ByVal ReportYear As ComboBox)

        If FacID.Text <> Nothing And Quarter.Text <> Nothing And ReportYear.Text <> Nothing And POS <> Nothing Then
            Dim ReportingPeriod As Integer = ReportYear.SelectedValue & Quarter.SelectedValue

        End If

        Dim table As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
        Dim ctl As Control = tablePanel
        ClearControls(tablePanel)
        While Not ctl Is Nothing
            ctl = tablePanel.GetNextControl(ctl, True)

            If ctl Is Nothing Then Exit While

            '=================================================================================================================
            If TypeOf ctl Is System.Windows.Forms.TextBox And ctl.TabStop Then
                If FacID.Text <> Nothing And Quarter.Text <> Nothing And ReportYear.Text <> Nothing And POS <> Nothing Then

                    Dim row As DataRow = table.Rows.Find(New Object() {Val(FacID.Text), ReportYear.SelectedValue & Quarter.SelectedValue, POS, ctl.TabIndex})
                    If row IsNot Nothing Then
                        ctl.Text = row("Value")
                    End If

                End If

            End If
        End While

    End Sub

    ''' <summary>
    ''' Saves the panel like SaveData, but first reloads just this facility, period and POS from the
    ''' server into a freshly cleared dataset. It works through its own local adapter, so the shared
    ''' adapter and its filter are not used for the data update.
    ''' </summary>
    Public Function SaveDataComputerized(ByVal tablePanel As TableLayoutPanel, ByVal POS As Integer, ByVal FacID As TextBox, ByVal Quarter As ComboBox, ByVal ReportYear As ComboBox, ByVal ProgramTitle As String) As String

        If FacID.Text = Nothing Or Quarter.Text = Nothing Or ReportYear.Text = Nothing Then
            MsgBox("You have not yet selected Facility Location and period", MsgBoxStyle.OkOnly)
            Exit Function
        End If

        Dim operation As String = Nothing
        ' Clear empties every table in the shared dataset, including pending log rows and anything
        ' loaded by LoadData, but keeps their schemas and primary keys, so Find still works
        ' afterwards.
        Dataset_AllDataValue.Clear()
        Dim sSQL As String = "SELECT * FROM AllDataValue where URSID IN (" & Val(FacID.Text) & ")" & " and ReportPeriod IN (" & ReportYear.SelectedValue & Quarter.SelectedValue & ")" & " and POS IN (" & POS & ")"
        Dim dataAdapterAllDataValue As New SqlDataAdapter(sSQL, ModConnection.HSESDB)
        dataAdapterAllDataValue.Fill(Dataset_AllDataValue, "AllDataValue")
        Dim COMMAND As New SqlCommandBuilder(dataAdapterAllDataValue)
        Dim boas As ConflictOption = ConflictOption.OverwriteChanges
        COMMAND.ConflictOption = boas
        Dim table As DataTable = Dataset_AllDataValue.Tables("AllDataValue")

        Dim ctl As Control
        ' This loop visits only the panel's direct children, in collection order. Unlike the
        ' tab-order walk in SaveData, text boxes nested in inner containers are not saved here.
        For Each ctl In tablePanel.Controls
            '==================== Data to be passed =================================
            If TypeOf ctl Is System.Windows.Forms.TextBox And ctl.TabStop Then
                If FacID.Text <> Nothing And Quarter.Text <> Nothing And ReportYear.Text <> Nothing Then


                    Dim row As DataRow = table.Rows.Find(New Object() {Val(FacID.Text), ReportYear.SelectedValue & Quarter.SelectedValue, POS, ctl.TabIndex})
                    If row Is Nothing Then
                        row = table.NewRow()
                        row("URSID") = FacID.Text
                        row("ReportPeriod") = ReportYear.SelectedValue & Quarter.SelectedValue
                        row("POS") = POS
                        row("IndicatorID") = ctl.TabIndex
                        row("Value") = Val(ctl.Text)
                        table.Rows.Add(row)
                        operation = "Add"
                    Else
                        row.BeginEdit()
                        row("URSID") = FacID.Text
                        row("ReportPeriod") = ReportYear.SelectedValue & Quarter.SelectedValue
                        row("POS") = POS
                        row("IndicatorID") = ctl.TabIndex
                        row("Value") = Val(ctl.Text)
                        row.EndEdit()
                        operation = "Edit"
                    End If
                End If

            End If
        Next

        Try
            ' The data rows are sent before SaveLog runs, so the log row it adds stays pending in
            ' memory. It reaches the server only when a later call updates the log adapter, such
            ' as SynchroniseData.
            If operation = "Add" Then
                dataAdapterAllDataValue.Update(Dataset_AllDataValue, "AllDataValue")
                SaveLog(POS, FacID, Quarter, ReportYear, "Add")
                ViewData(tablePanel, POS, FacID, Quarter, ReportYear)
            ElseIf operation = "Edit" Then
                dataAdapterAllDataValue.Update(Dataset_AllDataValue, "AllDataValue")
                SaveLog(POS, FacID, Quarter, ReportYear, "Edit")
                ViewData(tablePanel, POS, FacID, Quarter, ReportYear)

            Else
                MsgBox("Error saving CTC report")
            End If
        Catch ex As DBConcurrencyException
            MsgBox(Err.Description)
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description)
        End Try

        Return operation
    End Function
    ''' <summary>
    ''' Appends one row to the in-memory log table recording the current user, facility, period, POS
    ''' and the operation name. It sends nothing to the database; callers do that through the log
    ''' adapter.
    ''' </summary>
    Public Sub SaveLog(ByVal POS As Integer, ByVal FacID As TextBox, ByVal Quarter As ComboBox, ByVal ReportYear As ComboBox, ByVal Operation As String)
        Dim CmdLogging As New SqlCommandBuilder(DataAdapter_tblLogRecordUser)
        CmdLogging.ConflictOption = ConflictOption.OverwriteChanges
        DataAdapter_tblLogRecordUser.ContinueUpdateOnError = True
        Dim Table_tblLogRecordUser As DataTable = Dataset_AllDataValue.Tables("tblLogRecordUser")
        Dim row_tblLogRecordUser As DataRow
        row_tblLogRecordUser = Table_tblLogRecordUser.NewRow()
        row_tblLogRecordUser("UserName") = CurrentUser.UserName
        row_tblLogRecordUser("URSID") = FacID.Text
        row_tblLogRecordUser("Period") = ReportYear.SelectedValue & Quarter.SelectedValue
        row_tblLogRecordUser("POS") = POS
        row_tblLogRecordUser("Operation") = Operation
        Table_tblLogRecordUser.Rows.Add(row_tblLogRecordUser)
    End Sub


    ''' <summary>
    ''' Marks the AllDataValue row behind each tab-stop text box for the selected facility, period
    ''' and POS as deleted, then logs the action. It asks whether to send the deletions to the
    ''' server now. If the user answers No, the deletions and the log row stay pending for a later
    ''' SynchroniseData.
    ''' </summary>
    Public Sub DeleteData(ByVal tablePanel As TableLayoutPanel, ByVal POS As Integer, ByVal FacID As TextBox, ByVal Quarter As ComboBox, ByVal ReportYear As ComboBox, ByVal ProgramTitle As String)
        If FacID.Text = Nothing Or Quarter.Text = Nothing Or ReportYear.Text = Nothing Then
            MsgBox("You have not yet selected Facility Location and period", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Dim CMDDeleteAllDataValue As New SqlCommandBuilder(DataAdapter_AllDataValue)
        CMDDeleteAllDataValue.ConflictOption = ConflictOption.OverwriteChanges

        Dim Table_HTCFacPOS As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
        Dim TotalDeletedRecord As Integer
        Dim ctl As Control = tablePanel
        While Not ctl Is Nothing
            ctl = tablePanel.GetNextControl(ctl, True)

            If ctl Is Nothing Then Exit While

            '=================================================================================================================
            If TypeOf ctl Is System.Windows.Forms.TextBox And ctl.TabStop Then
                ' This runs once per text box. The first call already empties every box; the later
                ' ones repeat it. Clearing the text does not affect the TabIndex used in the
                ' lookup.
                ClearControls(tablePanel)
                If FacID.Text <> Nothing And Quarter.Text <> Nothing And ReportYear.Text <> Nothing And POS <> Nothing Then
                    Dim row As DataRow = Table_HTCFacPOS.Rows.Find(New Object() {Val(FacID.Text), ReportYear.SelectedValue & Quarter.SelectedValue, POS, ctl.TabIndex})
                    If row IsNot Nothing Then
                        ' Delete only marks the row. The server row is removed when the shared
                        ' adapter's Update runs with the DELETE command from the builder created
                        ' above.
                        row.Delete()
                        TotalDeletedRecord = TotalDeletedRecord + 1
                    End If
                End If

            End If
        End While

        ' The log row is written only when at least one row was found, and a single "Delete" entry
        ' covers all rows removed in this call.
        If TotalDeletedRecord > 0 Then
            SaveLog(POS, FacID, Quarter, ReportYear, "Delete")

            If (MsgBox(ProgramTitle & " record Deleted successfully do you want to synchronize with the server now ?", MsgBoxStyle.YesNo, "Delete record") = MsgBoxResult.Yes) Then
                DataAdapter_AllDataValue.Update(Dataset_AllDataValue, "AllDataValue")
                DataAdapter_tblLogRecordUser.Update(Dataset_AllDataValue, "tblLogRecordUser")
            End If
        Else
            MsgBox("The record you have selected for deletion is not found", MsgBoxStyle.Critical, "Recod not found")
        End If

    End Sub
    ''' <summary>
    ''' Removes the stored value for one facility, one period and the indicator chosen in the combo.
    ''' It is limited to POS 74, the same value as POS_Target.
    ''' </summary>
    Public Sub DeleteTarget(ByVal FacID As TextBox, ByVal Period As String, ByVal ComboDisg As ComboBox)
        Dataset_AllDataValue.Clear()

        ' The statement text is a DELETE, and it is used as the adapter's select command.
        sSQL_tblAllDataValue = "DELETE FROM AllDataValue where URSID IN (" & Val(FacID.Text) & ")" & " and ReportPeriod IN (" & (Period) & ")" & " and IndicatorID IN (" & ComboDisg.SelectedValue & ")" & " and POS IN (74)"
        Dim dataAdapterAllDataValue As New SqlDataAdapter(sSQL_tblAllDataValue, ModConnection.HSESDB)
        Dim CMDDeleteAllDataValue As New SqlCommandBuilder(dataAdapterAllDataValue)

        ' Fill executes the DELETE at the server, which removes the matching rows there. A DELETE
        ' returns no result set, so nothing is loaded, and the loop and Update that follow find no
        ' rows from this call.
        dataAdapterAllDataValue.Fill(Dataset_AllDataValue, "AllDataValue")
        Dim table As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
        For Each row As DataRow In table.Rows
            row.Delete()
        Next

        dataAdapterAllDataValue.Update(Dataset_AllDataValue, "AllDataValue")

        MsgBox(" Target record Deleted successfully", MsgBoxStyle.Information, "Delete record")

    End Sub

    ''' <summary>
    ''' Shows, for each indicator, the sum of Value across all facilities, periods and POS codes in
    ''' the shared Facilities, ReportingPeriod and POSID lists. The grouping is done by the server.
    ''' For example, two facilities reporting 3 and 4 for indicator 5 put 7 in the box whose
    ''' TabIndex is 5.
    ''' </summary>
    Public Sub DataAgreagte(ByVal tablePanel As TableLayoutPanel)

        Dim ds As New DataSet
        ds.Clear()
        ' The inner query applies the filters and the outer query groups by IndicatorID, so each
        ' indicator yields one row with the summed Value.
        Dim sSQL As String = "SELECT IndicatorID, sum(Value) As Value FROM " &
            "(SELECT * FROM AllDataValue where URSID IN (" & Facilities & ")" & " and ReportPeriod IN (" & ReportingPeriod & ")" & " and POS IN (" & POSID & "))AS AGRDATA GROUP BY IndicatorID"

        Dim dataAdapterAllDataValue As New SqlDataAdapter(sSQL, ModConnection.HSESDB)
        ' FillSchema gives the local table its column types before Fill. The primary key is then
        ' set by hand below because the grouped result has no key of its own.
        dataAdapterAllDataValue.FillSchema(ds, SchemaType.Source, "AllDataValue")
        dataAdapterAllDataValue.Fill(ds, "AllDataValue")


        Dim table As DataTable = ds.Tables("AllDataValue")
        ' In VB, keys(1) creates a two-element array. Only the first slot is set, to IndicatorID,
        ' the single column that the Find below looks up.
        Dim keys(1) As DataColumn
        keys(0) = table.Columns("IndicatorID")
        table.PrimaryKey = keys

        ClearControls(tablePanel)

        Dim ctl As Control = tablePanel
        ClearControls(tablePanel)
        While Not ctl Is Nothing
            ctl = tablePanel.GetNextControl(ctl, True)

            If ctl Is Nothing Then Exit While

            '=================================================================================================================
            If TypeOf ctl Is System.Windows.Forms.TextBox And ctl.TabStop Then
                ' The box's TabIndex is the IndicatorID key, so each box picks up that indicator's
                ' summed total, and boxes with no rows stay blank.
                Dim row As DataRow = table.Rows.Find(New Object() {ctl.TabIndex})
                If row IsNot Nothing Then
                    ctl.Text = row("Value")
                End If

            End If
        End While
    End Sub

    ''' <summary>
    ''' Groups the rows already in memory by IndicatorID, read as String, and sums Value, read as
    ''' Int16. It then shows the row count and each total in message boxes; it does not touch any
    ''' form.
    ''' </summary>
    Public Sub AggeregeteData1()
        Dim table As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
        MsgBox(table.Rows.Count)

        Dim qDataRows = From tableValue In table _
               Group tableValue By IndicatorID = tableValue.Field(Of String)("IndicatorID") _
                   Into g = Group _
                    Select New With {.IndicatorID = IndicatorID, .TotalValue = g.Sum(Function(tableValue) tableValue.Field(Of Int16)("Value"))}
        MsgBox(1)
        For Each fruit In qDataRows
            MsgBox(fruit.IndicatorID & " " & fruit.TotalValue)
        Next

    End Sub
    ''' <summary>
    ''' Sums Value per indicator from the in-memory AllDataValue table for the shared Facilities,
    ''' ReportingPeriod and POSID lists, without querying the server. It writes each total into the
    ''' matching text box on the panel.
    ''' </summary>
    Public Sub AggeregeteData(ByVal tablePanel As TableLayoutPanel)
        Dim table As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
        MsgBox(table.Rows.Count)
        ' DataTable.Select evaluates this filter against the rows already loaded, so indicators
        ' whose rows were never loaded are missing from the totals.
        Dim dataRows = table.Select("URSID IN (" & Facilities & ") AND ReportPeriod IN (" & ReportingPeriod & ") AND POS IN (" & POSID & ")")
        Dim qDataRows = From tableValue In dataRows _
               Group tableValue By IndicatorID = tableValue.Field(Of String)("IndicatorID") _
                   Into g = Group _
                    Select New With {.IndicatorID = IndicatorID, .TotalValue = g.Sum(Function(tableValue) tableValue.Field(Of Int16)("Value"))}

        For Each row In qDataRows
            For Each ctl As Control In tablePanel.Controls
                If TypeOf ctl Is TextBox Then
                    ' IndicatorID was grouped as text, so CDbl converts it back to a number to
                    ' compare with TabIndex. Only the panel's direct children are searched, and
                    ' non-tab-stop text boxes are matched too.
                    If ctl.TabIndex = CDbl(row.IndicatorID) Then
                        ctl.Text = row.TotalValue
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Copies AllDataValue rows for the shared filter lists from the local file (HSESDB1, table1)
    ''' into the server table (HSESDB, table). It upserts by key, writes upload log rows and then
    ''' sends everything in one Update. If any row belongs to a period that EditPeriod1 rejects, it
    ''' stops before any Update, so nothing from this call reaches the server.
    ''' </summary>
    Public Sub ImportDataToServer()
        If ConnectLocalFile() = False Then
            MsgBox("Error: Connecting Database", MsgBoxStyle.Exclamation, "Wrong database")
            Exit Sub
        End If
        Dataset_AllDataValue1.Clear()

        Dim sSQL As String = "SELECT * FROM AllDataValue where URSID IN (" & Facilities & ")" & " and ReportPeriod IN (" & ReportingPeriod & ")" & " and POS IN (" & POSID & ")"

        ' The same query runs against both connections. da reads the server side into
        ' "AllDataValue" and da1 reads the local side into "AllDataValue1".
        Dim da As New SqlDataAdapter(sSQL, HSESDB)
        Dim da1 As New SqlDataAdapter(sSQL, HSESDB1)
        ' FillSchema on both tables sets their primary keys, which the Find on the server table
        ' below depends on.
        da1.FillSchema(Dataset_AllDataValue1, SchemaType.Source, "AllDataValue1")
        da.FillSchema(Dataset_AllDataValue1, SchemaType.Source, "AllDataValue")
        da1.Fill(Dataset_AllDataValue1, "AllDataValue1")
        da.Fill(Dataset_AllDataValue1, "AllDataValue")

        Dim table As DataTable = Dataset_AllDataValue1.Tables("AllDataValue")
        Dim table1 As DataTable = Dataset_AllDataValue1.Tables("AllDataValue1")

        ' Only the server-side adapter gets a command builder, because only that table is written
        ' back.
        Dim cb1 As New SqlCommandBuilder(da)
        cb1.ConflictOption = ConflictOption.OverwriteChanges


        Dim row As DataRow, row1 As DataRow
        Dim TotalRecordUploaded As Integer = 0
        ' An empty local selection ends here, before the progress bar or server table is touched.
        If table1.Rows.Count = 0 Then
            MsgBox("There is no record to be uploaded to the central server for the selected parameters")
            Exit Sub

        End If
        frmImportExport.ProgressBar1.Maximum = table1.Rows.Count
        frmImportExport.ProgressBar1.Value = 0
        For Each row1 In table1.Rows
            Dim FacName As String
            Dim PeriodName As String
            ' When EditPeriod1 returns False, the facility and period names for the message are
            ' looked up among the checked items in the two lists by matching their first-column
            ' text. A name stays Nothing when no checked item matches.
            If EditPeriod1(row1("URSID"), row1("ReportPeriod")) = False Then
                For Each item In frmImportExport.ListFacility.Items
                    If item.Checked = True AndAlso item.text = row1("URSID") Then
                        FacName = item.SubItems(1).Text
                        Exit For
                    End If
                Next
                For Each item1 In frmImportExport.ListPeriod.Items
                    If item1.Checked = True AndAlso item1.text = row1("ReportPeriod") Then
                        PeriodName = item1.SubItems(1).Text
                        Exit For
                    End If
                Next
                MsgBox("The period: " & PeriodName & " for facility: " & FacName & " is disabled for any editing/uploading, contact the system admin", MsgBoxStyle.Critical, "FAIL TO UPLOAD")
                ' Rows copied in earlier iterations remain staged in Dataset_AllDataValue1 as
                ' pending changes. They are not sent here, and they are discarded the next time
                ' this routine clears that dataset.
                Exit Sub
            End If

            ' Key values come straight from the local row in the same column order, so a local row
            ' with an existing server key is overwritten field by field rather than duplicated.
            row = table.Rows.Find(New Object() {row1("URSID"), row1("ReportPeriod"), row1("POS"), row1("IndicatorID")})
            If row Is Nothing Then
                row = table.NewRow()
                row("URSID") = row1("URSID")
                row("ReportPeriod") = row1("ReportPeriod")
                row("POS") = row1("POS")
                row("IndicatorID") = row1("IndicatorID")
                row("Value") = row1("Value")
                table.Rows.Add(row)
            Else
                row.BeginEdit()
                row("URSID") = row1("URSID")
                row("ReportPeriod") = row1("ReportPeriod")
                row("POS") = row1("POS")
                row("IndicatorID") = row1("IndicatorID")
                row("Value") = row1("Value")
                row.EndEdit()
            End If
            TotalRecordUploaded = TotalRecordUploaded + 1
            frmImportExport.TotalRecord.Text = TotalRecordUploaded
            frmImportExport.TotalRecord.Refresh()
            frmImportExport.ProgressBar1.Value = TotalRecordUploaded
            ' The label shows progress as a whole percentage. For example, 3 of 4 rows gives
            ' FormatPercent(0.75, 0), which is "75%".
            frmImportExport.Label4.Text = FormatPercent((TotalRecordUploaded / table1.Rows.Count), 0)
            frmImportExport.ProgressBar1.Refresh()
            frmImportExport.Label4.Refresh()

        Next
        Try
            ' The log rows go to the server before the data rows. If the data Update then fails,
            ' the log still records the upload.
            SaveLogToSever()
            da.Update(Dataset_AllDataValue1, "AllDataValue")
            MsgBox("Data successfully uploaded to Central Server")
            ' After a successful upload, the working dataset used by the data-entry screens is
            ' emptied so that it is reloaded from the server next time.
            Dataset_AllDataValue.Clear()
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing data")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the shared dataset for data entry. It clears it, builds the shared adapter for the
    ''' given facility, period and POS lists, loads their schema and rows, and creates the log
    ''' adapter and log table. It must run before SaveData, ViewData, DeleteData or SaveLog, which
    ''' all rely on these tables, keys and adapters.
    ''' </summary>
    Public Sub InitializeDataSet_DataValue(ByVal Facilities As String, ByVal ReportingPeriod As String, ByVal POSID As String)
        Dataset_AllDataValue.Clear()
        DataAdapter_AllDataValue = New SqlDataAdapter("SELECT * FROM AllDataValue where URSID IN (" & Facilities & ")" & " and ReportPeriod IN (" & ReportingPeriod & ")" & " and POS IN (" & POSID & ")", HSESDB)
        ' FillSchema sets the table's primary key from the database. Every Rows.Find in this
        ' module needs that key, and Fill needs it to merge rather than duplicate.
        DataAdapter_AllDataValue.FillSchema(Dataset_AllDataValue, SchemaType.Source, "AllDataValue")

        DataAdapter_AllDataValue.Fill(Dataset_AllDataValue, "AllDataValue")

        ' Fills the log table with only the five columns that SaveLog writes, and creates the
        ' module-level log adapter that the save, sync and delete paths update.
        Dim sSQL_tblLogRecordUser As String = "SELECT UserName, URSID, Period, POS, Operation FROM tblLogRecordUser where period=1"
        DataAdapter_tblLogRecordUser = New SqlDataAdapter(sSQL_tblLogRecordUser, HSESDB)
        DataAdapter_tblLogRecordUser.Fill(Dataset_AllDataValue, "tblLogRecordUser")

    End Sub
    ''' <summary>
    ''' Adds one "Add" log row, marked Uploaded, for each distinct facility, period and POS
    ''' combination in the local file that matches the shared filter lists. It then sends those rows
    ''' to the server log table. Called by ImportDataToServer just before the data rows are sent.
    ''' </summary>
    Public Sub SaveLogToSever()

        ' GROUP BY reduces the local rows to one row per facility, period and POS. For example, 40
        ' indicator rows across 2 facilities in one period and POS give 2 log rows.
        Dim sSQL_tblLogRecordUser2 As String = "SELECT URSID, ReportPeriod, POS FROM AllDataValue where URSID IN (" & Facilities & ")" & " and ReportPeriod IN (" & ReportingPeriod & ")" & " and POS IN (" & POSID & ") GROUP BY URSID, ReportPeriod, POS"
        Dim DataAdapter_tblOnlineLog1 As New SqlDataAdapter(sSQL_tblLogRecordUser2, HSESDB1)
        DataAdapter_tblOnlineLog1.Fill(Dataset_AllDataValue, "tblLogRecordUser2")
        Dim Table_tblLogRecord As DataTable = Dataset_AllDataValue.Tables("tblLogRecordUser2")
        Dim row_tblOnlineLog As DataRow
        Dim sSQL_tblLogRecordUser As String = "SELECT UserName, URSID, Period, POS, Operation, Uploaded FROM tblLogRecordUser WHERE UserName=''"
        ' This local adapter, with its own builder, is separate from the module-level log adapter
        ' of the same name.
        Dim DataAdapter_tblLogRecordUser As New SqlDataAdapter(sSQL_tblLogRecordUser, HSESDB)
        ' If the log table already exists from InitializeDataSet_DataValue without an Uploaded
        ' column, Fill adds that column so the assignment below works.
        DataAdapter_tblLogRecordUser.Fill(Dataset_AllDataValue, "tblLogRecordUser")
        Dim CmdLogging As New SqlCommandBuilder(DataAdapter_tblLogRecordUser)
        CmdLogging.ConflictOption = ConflictOption.OverwriteChanges
        DataAdapter_tblLogRecordUser.ContinueUpdateOnError = True
        Dim Table_tblLogRecordUser As DataTable = Dataset_AllDataValue.Tables("tblLogRecordUser")
        Dim row_tblLogRecordUser As DataRow
        Dim TotalRecordUploaded As Integer = 0
        frmImportExport.ProgressBar1.Maximum = Table_tblLogRecord.Rows.Count
        frmImportExport.ProgressBar1.Value = 0
        For Each row_tblOnlineLog In Table_tblLogRecord.Rows

            row_tblLogRecordUser = Table_tblLogRecordUser.NewRow
            row_tblLogRecordUser("UserName") = CurrentUser.UserName
            row_tblLogRecordUser("URSID") = row_tblOnlineLog("URSID")
            row_tblLogRecordUser("Period") = row_tblOnlineLog("ReportPeriod")
            row_tblLogRecordUser("POS") = row_tblOnlineLog("POS")
            row_tblLogRecordUser("Operation") = "Add"
            row_tblLogRecordUser("Uploaded") = 1
            Table_tblLogRecordUser.Rows.Add(row_tblLogRecordUser)
            TotalRecordUploaded = TotalRecordUploaded + 1
            frmImportExport.TotalRecord.Text = TotalRecordUploaded
            frmImportExport.TotalRecord.Refresh()
            frmImportExport.ProgressBar1.Value = TotalRecordUploaded
            frmImportExport.Label4.Text = FormatPercent((TotalRecordUploaded / Table_tblLogRecord.Rows.Count), 0)
            frmImportExport.ProgressBar1.Refresh()
            frmImportExport.Label4.Refresh()

        Next
        Try
            ' This Update sends every pending row in the log table, including any rows SaveLog
            ' left unsent. Both catch blocks are empty, so a failure here is silent and
            ' ImportDataToServer continues with the data upload.
            DataAdapter_tblLogRecordUser.Update(Dataset_AllDataValue, "tblLogRecordUser")
        Catch ex As DBConcurrencyException
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Performs the same local-to-server copy as ImportDataToServer, with two differences: it
    ''' writes no log rows, and it sends each row to the server as soon as it is staged.
    ''' </summary>
    Public Sub ImportDataToServerLog()
        If ConnectLocalFile() = False Then
            MsgBox("Error: Connecting Database", MsgBoxStyle.Exclamation, "Wrong database")
            Exit Sub
        End If
        Dataset_AllDataValue1.Clear()
        Dim sSQL As String = "SELECT * FROM AllDataValue where URSID IN (" & Facilities & ")" & " and ReportPeriod IN (" & ReportingPeriod & ")" & " and POS IN (" & POSID & ")"
        Dim da As New SqlDataAdapter(sSQL, HSESDB)
        Dim da1 As New SqlDataAdapter(sSQL, HSESDB1)
        da1.FillSchema(Dataset_AllDataValue1, SchemaType.Source, "AllDataValue1")
        da.FillSchema(Dataset_AllDataValue1, SchemaType.Source, "AllDataValue")
        da1.Fill(Dataset_AllDataValue1, "AllDataValue1")
        da.Fill(Dataset_AllDataValue1, "AllDataValue")

        Dim table As DataTable = Dataset_AllDataValue1.Tables("AllDataValue")
        Dim table1 As DataTable = Dataset_AllDataValue1.Tables("AllDataValue1")

        Dim cb1 As New SqlCommandBuilder(da)
        cb1.ConflictOption = ConflictOption.OverwriteChanges


        Dim row As DataRow, row1 As DataRow
        Dim TotalRecordUploaded As Integer = 0

        If table1.Rows.Count = 0 Then
            MsgBox("There is no record to be uploaded to the central server for the selected parameters")
            Exit Sub
        End If
        frmImportExport.ProgressBar1.Maximum = table1.Rows.Count
        frmImportExport.ProgressBar1.Value = 0
        For Each row1 In table1.Rows
            Dim FacName As String
            Dim PeriodName As String
            If EditPeriod1(row1("URSID"), row1("ReportPeriod")) = False Then
                For Each item In frmImportExport.ListFacility.Items
                    If item.Checked = True AndAlso item.text = row1("URSID") Then
                        FacName = item.SubItems(1).Text
                        Exit For
                    End If
                Next
                For Each item1 In frmImportExport.ListPeriod.Items
                    If item1.Checked = True AndAlso item1.text = row1("ReportPeriod") Then
                        PeriodName = item1.SubItems(1).Text
                        Exit For
                    End If
                Next
                MsgBox("The period: " & PeriodName & " for facility: " & FacName & " is disabled for any editing/uploading, contact the system admin", MsgBoxStyle.Critical, "FAIL TO UPLOAD")
                Exit Sub
            End If

            row = table.Rows.Find(New Object() {row1("URSID"), row1("ReportPeriod"), row1("POS"), row1("IndicatorID")})
            If row Is Nothing Then
                row = table.NewRow()
                row("URSID") = row1("URSID")
                row("ReportPeriod") = row1("ReportPeriod")
                row("POS") = row1("POS")
                row("IndicatorID") = row1("IndicatorID")
                row("Value") = row1("Value")
                table.Rows.Add(row)
            Else
                row.BeginEdit()
                row("URSID") = row1("URSID")
                row("ReportPeriod") = row1("ReportPeriod")
                row("POS") = row1("POS")
                row("IndicatorID") = row1("IndicatorID")
                row("Value") = row1("Value")
                row.EndEdit()
            End If
            TotalRecordUploaded = TotalRecordUploaded + 1
            frmImportExport.TotalRecord.Text = TotalRecordUploaded
            frmImportExport.TotalRecord.Refresh()
            frmImportExport.ProgressBar1.Value = TotalRecordUploaded
            frmImportExport.Label4.Text = FormatPercent((TotalRecordUploaded / table1.Rows.Count), 0)
            frmImportExport.ProgressBar1.Refresh()
            frmImportExport.Label4.Refresh()
            ' Sending inside the loop means rows processed before a period rejected by EditPeriod1
            ' are already saved on the server when the routine stops. The Update after the loop
            ' only sends whatever is still pending.
            da.Update(Dataset_AllDataValue1, "AllDataValue")
        Next

        Try
            da.Update(Dataset_AllDataValue1, "AllDataValue")

            MsgBox("Data successfully uploaded to Central Server")
            Dataset_AllDataValue.Clear()
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing data")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies AllDataValue rows for the shared filter lists from the server (table) into the local
    ''' file (table1), upserting by key. Unlike the upload routines, it performs no EditPeriod1
    ''' check.
    ''' </summary>
    Public Sub ImportDataToLocalFile()
        If ConnectLocalFile() = False Then
            MsgBox("Errormimi: Connecting Database", MsgBoxStyle.Exclamation, "Wrong database")
            Exit Sub
        End If
        Dataset_AllDataValue1.Clear()

        Dim sSQL As String = "SELECT * FROM AllDataValue where URSID IN (" & Facilities & ")" & " and ReportPeriod IN (" & ReportingPeriod & ")" & " and POS IN (" & POSID & ")"

        Dim da As New SqlDataAdapter(sSQL, HSESDB)
        Dim da1 As New SqlDataAdapter(sSQL, HSESDB1)
        da1.FillSchema(Dataset_AllDataValue1, SchemaType.Source, "AllDataValue1")
        da.FillSchema(Dataset_AllDataValue1, SchemaType.Source, "AllDataValue")
        da1.Fill(Dataset_AllDataValue1, "AllDataValue1")
        da.Fill(Dataset_AllDataValue1, "AllDataValue")

        Dim table As DataTable = Dataset_AllDataValue1.Tables("AllDataValue")
        Dim table1 As DataTable = Dataset_AllDataValue1.Tables("AllDataValue1")

        ' Here the builder is attached to the local-file adapter, because the local table is the
        ' one written back.
        Dim cb1 As New SqlCommandBuilder(da1)
        cb1.ConflictOption = ConflictOption.OverwriteChanges


        Dim row As DataRow, row1 As DataRow
        Dim TotalRecordDownloaded As Integer = 0
        ' The emptiness check is on the server-side rows, since those are the source in this
        ' direction.
        If table.Rows.Count = 0 Then
            MsgBox("There is no record to be downloaded to the local datafile for the selected parameters", MsgBoxStyle.OkOnly)

        Else
            frmImportExport.ProgressBar1.Maximum = table.Rows.Count
            frmImportExport.ProgressBar1.Value = 0
            For Each row In table.Rows
                ' Find on the local table relies on the key that FillSchema set for
                ' "AllDataValue1".
                row1 = table1.Rows.Find(New Object() {row("URSID"), row("ReportPeriod"), row("POS"), row("IndicatorID")})
                If row1 Is Nothing Then
                    row1 = table1.NewRow()
                    row1("URSID") = row("URSID")
                    row1("ReportPeriod") = row("ReportPeriod")
                    row1("POS") = row("POS")
                    row1("IndicatorID") = row("IndicatorID")
                    row1("Value") = row("Value")
                    table1.Rows.Add(row1)
                Else
                    row1.BeginEdit()
                    row1("URSID") = row("URSID")
                    row1("ReportPeriod") = row("ReportPeriod")
                    row1("POS") = row("POS")
                    row1("IndicatorID") = row("IndicatorID")
                    row1("Value") = row("Value")
                    row1.EndEdit()
                End If
                TotalRecordDownloaded = TotalRecordDownloaded + 1
                frmImportExport.TotalRecord.Text = TotalRecordDownloaded
                frmImportExport.TotalRecord.Refresh()
                frmImportExport.ProgressBar1.Value = TotalRecordDownloaded
                frmImportExport.Label4.Text = FormatPercent((TotalRecordDownloaded / table.Rows.Count), 0)
                frmImportExport.ProgressBar1.Refresh()
                frmImportExport.Label4.Refresh()
            Next
            Try
                ' On success the temporary dataset is cleared. On failure it keeps the staged rows
                ' until the next import clears it.
                da1.Update(Dataset_AllDataValue1, "AllDataValue1")
                MsgBox("Data successfully downloaded to the local datafile")
                Dataset_AllDataValue1.Clear()
            Catch ex As DBConcurrencyException
                MsgBox("There was an error importing data")
            Catch ex As Exception
                MsgBox("An error was thrown while attempting to update the database.")
                MsgBox(Err.Description)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Empties ten settings tables in the local file with a single batched command. Returns True
    ''' only when the batch runs without an exception; it returns False on connection failure,
    ''' because Exit Function leaves the default.
    ''' </summary>
    Public Function DeleteAllDataSettings() As Boolean
        Dim Result As Boolean = False
        If ConnectLocalFile() = False Then
            MsgBox("Error: Connecting Database", MsgBoxStyle.Exclamation, "Wrong database")
            Exit Function
        End If
        Dim da As New SqlDataAdapter
        Dim sSQL_tblPeriodCohort As String
        Dim sSQL_tblRegion As String
        Dim sSQL_tblDistrict As String
        Dim sSQL_tblFacility As String
        Dim sSQL_tblPeriods As String
        Dim sSQL_tblPeriodYear As String
        Dim sSQL_tblPOS_Definition As String

        Dim sSQL_tblHTCSetup_POS As String
        Dim sSQL_tblHTC_POS As String
        Dim sSQL_tblChecks As String
        sSQL_tblPeriodCohort = "DELETE FROM tblPeriodCohort"
        sSQL_tblRegion = "DELETE FROM tblRegion"
        sSQL_tblDistrict = "DELETE FROM tblDistrict"
        sSQL_tblFacility = "DELETE FROM tblFacilities"
        sSQL_tblPeriods = "DELETE FROM tblPeriods"
        sSQL_tblPeriodYear = "DELETE FROM tblPeriodYear"
        sSQL_tblPOS_Definition = "DELETE FROM tblPOS_Definition"

        sSQL_tblHTCSetup_POS = "DELETE FROM tblHTCSetup_POS"
        sSQL_tblHTC_POS = "DELETE FROM tblHTC_POS"
        sSQL_tblChecks = "DELETE FROM tblChecks"

        Dim sSQL As String
        ' The statements run in this order as one batch without a transaction. If one fails, the
        ' deletes before it have already taken effect.
        sSQL = sSQL_tblPeriodCohort & " ;" & sSQL_tblRegion &
            "; " & sSQL_tblDistrict & " ;" & sSQL_tblFacility &
            "; " & sSQL_tblPeriods & " ;" & sSQL_tblPeriodYear &
            "; " & sSQL_tblPOS_Definition & " ;" &
            sSQL_tblHTCSetup_POS & "; " & sSQL_tblHTC_POS &
            " ;" & sSQL_tblChecks
        Try
            Dim ds As New DataSet
            da.DeleteCommand = New SqlCommand(sSQL, HSESDB1)
            ' ExecuteNonQuery needs an open connection, so this relies on HSESDB1 being open once
            ' ConnectLocalFile returns True. The adapter only serves as a holder for the command.
            da.DeleteCommand.ExecuteNonQuery()
            Dim cb As New SqlCommandBuilder(da)
            Result = True
            da.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        Return Result

    End Function
    ''' <summary>
    ''' Replaces the contents of many settings tables in the local file with copies held in the
    ''' program's in-memory datasets. Each table follows the same steps: fill the local table, mark
    ''' every local row deleted, add a copy of every in-memory row, then Update. The user table is
    ''' handled last and only for the current user.
    ''' </summary>
    Public Sub ImportUserSettingsToLocalFile()
        If ConnectLocalFile() = False Then
            MsgBox("Error: Connecting Database", MsgBoxStyle.Exclamation, "Wrong database")
            Exit Sub
        End If
        sSQL_tblAllDataValue = "SELECT * FROM AllDataValue where URSID IN (" & FilterFacilities1 & ")" & " and ReportPeriod IN (" & FilterReportPeriod1 & ")" & " and POS IN (" & FilterPOS1 & ")"
        Dim da As New SqlDataAdapter(sSQL_tblAllDataValue, HSESDB1)
        Dim da1 As SqlDataAdapter

        Dim row As DataRow, row1 As DataRow, ds As DataSet
        Dim ValueTable As DataTable
        Dim sSQL1 As String
        Dim cb As SqlCommandBuilder

        sSQL1 = "SELECT FollowupID, FollowupMonth FROM tblPeriodCohort ORDER BY FollowupID"
        Dim daCohort As New SqlDataAdapter(sSQL1, HSESDB1)
        Dim sSQLRegion As String = "Select * FROM tblRegion"
        Dim daRegion As New SqlDataAdapter(sSQLRegion, HSESDB1)
        Dim sSQLDistrict As String = "Select * FROM tblDistrict"
        Dim daDistrict As New SqlDataAdapter(sSQLDistrict, HSESDB1)
        Dim sSQLFacilities As String = "Select * FROM tblFacilities"
        Dim daFacilities As New SqlDataAdapter(sSQLFacilities, HSESDB1)
        Dim sSQLtblPeriods As String = "SELECT * from tblPeriods"

        Dim DataAdapter_tblPeriods As New SqlDataAdapter(sSQLtblPeriods, HSESDB1)

        Dim sSQLtblPeriodYear As String = "SELECT * from tblPeriodYear"
        Dim DataAdapter_tblPeriodYear As New SqlDataAdapter(sSQLtblPeriodYear, HSESDB1)

        Dim sSQLtblPOS_Def As String = "SELECT * from tblPOS_Definition"
        Dim DataAdapter_tblPOS_Def As New SqlDataAdapter(sSQLtblPOS_Def, HSESDB1)
        Dim sSQLHTCSetupPeriods As String = "select CONCAT(YearID,PeriodID)AS ReportPeriodID, YearID, PeriodID, CONCAT(PeriodName, ' ' , YearName)AS ReportPeriodName, PeriodName, YearName, format(cast(CONCAT(1, '/',Right(PeriodName,3), '/', YearName) As date),'dd/MMM/yyyy') As PeriodStart, Frequency from tblPeriods, tblPeriodYear WHERE (cast(CONCAT(1, '/',Right(PeriodName,3), '/', YearName) As date))<'" & Format(ReportDate, "dd/MMM/yyyy") & "' and CONCAT(YearID,PeriodID) IN (" & FilterReportPeriod & ") order by ReportPeriodID DESC"

        Dim DataAdapter_tblHTCSetupPeriods As New SqlDataAdapter(sSQLHTCSetupPeriods, HSESDB1)

        Dim sSQL_tblHTCFacPOSName As String = "SELECT ID, POS_Name, FilterID FROM tblHTCSetup_POS Order by ID;"
        Dim daHTC_POSName = New SqlDataAdapter(sSQL_tblHTCFacPOSName, HSESDB1)
        Dim sSQL_tblHTCFacPOS As String = "SELECT * FROM tblHTC_POS"
        Dim daHTCFacPOS As New SqlDataAdapter(sSQL_tblHTCFacPOS, HSESDB1)
        Dim sSQLCheck As String = "SELECT * FROM tblChecks WHERE status='Active' ORDER BY CheckNo"
        Dim daCheck As New SqlDataAdapter(sSQLCheck, HSESDB1)
        Dim sSQL_tblDataReviewIndicators As String = "SELECT * FROM tblDataReviewIndicators where (Status=1) ORDER BY SortingOrder"
        Dim DataAdapter_tblDataReviewIndicators As New SqlDataAdapter(sSQL_tblDataReviewIndicators, HSESDB1)
        Dim sSQL_tblChart As String = "SELECT * FROM tblChart where Active=1 ORDER BY ChartID"
        Dim DataAdapter_tblChart As New SqlDataAdapter(sSQL_tblChart, HSESDB1)
        Dim sSQL_tblExcelIndicatorMapping As String = "SELECT * FROM ExcelIndicatorMapping"
        Dim DataAdapter_tblExcelIndicatorMapping As New SqlDataAdapter(sSQL_tblExcelIndicatorMapping, HSESDB1)
        Dim DataAdapter_AccessType As New SqlDataAdapter(sSQL_tblAccessType, HSESDB1)

        Dim sSQL_tblCDCIndicatorMapping As String = "SELECT * FROM tblCDCIndicatorMapping"
        Dim DataAdapter_tblCDCIndicatorMapping As New SqlDataAdapter(sSQL_tblCDCIndicatorMapping, HSESDB1)
        Dim sSQL_tblChartDef As String = "SELECT * FROM tblChartDef"
        Dim DataAdapter_tblChartDef As New SqlDataAdapter(sSQL_tblChartDef, HSESDB1)
        Dim sSQL_tblIndicatorDefinition As String = "SELECT * FROM tblIndicatorDefinition"
        Dim DataAdapter_tblIndicatorDefinition As New SqlDataAdapter(sSQL_tblIndicatorDefinition, HSESDB1)
        Dim sSQL_tblCDCIndicators As String = "SELECT * FROM tblCDCIndicators"
        Dim DataAdapter_tblCdcIndicators As New SqlDataAdapter(sSQL_tblCDCIndicators, HSESDB1)
        Dim sSQL_tblTarget As String = "Select * from tblPEPFARTargetIndicator"
        Dim DataAdapter_tblTarget As New SqlDataAdapter(sSQL_tblTarget, HSESDB1)
        Dim DataAdapter_tblUserAccess As New SqlDataAdapter(sSQL_tblUserAccess, HSESDB1)

        ' Each section fills the local table into Dataset_AllDataValue1 and attaches a command
        ' builder to that section's adapter, so Update can generate the DELETE and INSERT
        ' commands.
        DataAdapter_tblTarget.Fill(Dataset_AllDataValue1, "tblTarget")
        Dim ValueTable1 As DataTable = Dataset_AllDataValue1.Tables("tblTarget")
        Dim ValueTable2 As DataTable = DataSet_DataReview.Tables("tblTarget")
        Dim cb7 As New SqlCommandBuilder(DataAdapter_tblTarget)

        ' Rows marked deleted here are removed from the local file when Update runs. Because the
        ' filled rows come before the rows added below in the table, their DELETE statements run
        ' before the INSERTs, so re-added rows can reuse the same keys.
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        frmProgressbar.ProgressBar1.Value = 0
        ' Copying by column position requires the in-memory table and the local table to have
        ' their columns in the same order and count. A source with more columns than the target
        ' fails.
        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb7.ConflictOption = ConflictOption.OverwriteChanges
        Try
            ' A failed section shows a message and moves on, so one table can fail while the
            ' others are still replaced.
            DataAdapter_tblTarget.Update(Dataset_AllDataValue1, "tblTarget")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Pepfar target Indicators settings")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Pepfar target Indicators to the local database.")
            MsgBox(Err.Description)
        End Try

        DataAdapter_tblDataReviewIndicators.Fill(Dataset_AllDataValue1, "tblDataReviewIndicators")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblDataReviewIndicators")
        ValueTable2 = DataSet_DataReview.Tables("tblDataReviewIndicators")
        Dim cb1 As New SqlCommandBuilder(DataAdapter_tblDataReviewIndicators)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        frmProgressbar.ProgressBar1.Maximum = ValueTable2.Rows.Count
        frmProgressbar.ProgressBar1.Value = 0
        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)

        Next
        cb1.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblDataReviewIndicators.Update(Dataset_AllDataValue1, "tblDataReviewIndicators")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing DataReview Indicators settings")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update DataReview Indicators to the local database.")
            MsgBox(Err.Description)
        End Try

        'tblChart

        Dataset_AllDataValue1.Clear()
        ' The Clear just before this empties every table in the temporary dataset, so each section
        ' starts from an empty local table rather than adding to rows left by an earlier section.
        DataAdapter_tblChart.Fill(Dataset_AllDataValue1, "tblChart")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblChart")
        ' The source for this section is the tblChart dataset, while most other sections copy from
        ' Dataset_Facilities.
        ValueTable2 = tblChart.Tables("tblChart")
        Dim cb5 As New SqlCommandBuilder(DataAdapter_tblChart)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        frmProgressbar.ProgressBar1.Maximum = ValueTable2.Rows.Count
        frmProgressbar.ProgressBar1.Value = 0
        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)

        Next
        cb5.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblChart.Update(Dataset_AllDataValue1, "tblChart")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Chart settings")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Chart settings to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()

        'Cdc indicators
        DataAdapter_tblCdcIndicators.Fill(Dataset_AllDataValue1, "tblCDCIndicators")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblCDCIndicators")
        ValueTable2 = Dataset_Facilities.Tables("tblCDCIndicators")
        Dim cb12 As New SqlCommandBuilder(DataAdapter_tblCdcIndicators)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)

        Next
        cb12.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblCdcIndicators.Update(Dataset_AllDataValue1, "tblCDCIndicators")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing CDC Indicators")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update CDC Indicators to the local database.")
            MsgBox(Err.Description)
        End Try

        ' daExcellIndicatormapping
        Dataset_AllDataValue1.Clear()
        DataAdapter_tblExcelIndicatorMapping.Fill(Dataset_AllDataValue1, "tblExcellIndicatormapping")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblExcellIndicatormapping")
        ValueTable2 = Dataset_Facilities.Tables("tblExcellIndicatormapping")
        Dim cb1231 As New SqlCommandBuilder(DataAdapter_tblExcelIndicatorMapping)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)

        Next
        cb1231.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblExcelIndicatorMapping.Update(Dataset_AllDataValue1, "tblExcellIndicatormapping")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Excell Indicator mapping")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Excell Indicator mapping to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        'DataAdapter_AccessType

        DataAdapter_AccessType.Fill(Dataset_AllDataValue1, "tblAccessType")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblAccessType")
        ValueTable2 = Dataset_Facilities.Tables("tblAccessType")

        Dim cb1232 As New SqlCommandBuilder(DataAdapter_AccessType)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next
        ' For this table, the deletions are sent in a separate Update before any rows are added,
        ' so the local table is emptied even if the later insert fails.
        DataAdapter_AccessType.Update(Dataset_AllDataValue1, "tblAccessType")

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)

        Next
        cb1232.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_AccessType.Update(Dataset_AllDataValue1, "tblAccessType")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing AccessType")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update AccessType to the local database.")
            MsgBox(Err.Description)
        End Try

        ' daCDCIndicatorMapping

        Dataset_AllDataValue1.Clear()
        DataAdapter_tblCDCIndicatorMapping.Fill(Dataset_AllDataValue1, "tblCDCIndicatorMapping")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblCDCIndicatorMapping")
        ValueTable2 = Dataset_Facilities.Tables("tblCDCIndicatorMapping")
        Dim cb1233 As New SqlCommandBuilder(DataAdapter_tblCDCIndicatorMapping)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next

        cb1233.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblCDCIndicatorMapping.Update(Dataset_AllDataValue1, "tblCDCIndicatorMapping")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing CDCIndicatorMapping")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update CDCIndicatorMapping to the local database.")
            MsgBox(Err.Description)
        End Try

        'DataAdapter_tblChartDef
        Dataset_AllDataValue1.Clear()
        DataAdapter_tblChartDef.Fill(Dataset_AllDataValue1, "tblChartDef")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblChartDef")
        ValueTable2 = Dataset_Facilities.Tables("tblChartDef")
        Dim cb1234 As New SqlCommandBuilder(DataAdapter_tblChartDef)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next

        cb1234.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblChartDef.Update(Dataset_AllDataValue1, "tblChartDef")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Chart Definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Chart Definition to the local database.")
            MsgBox(Err.Description)
        End Try

        'DataAdapter_tblIndicatorDefinition

        Dataset_AllDataValue1.Clear()
        DataAdapter_tblIndicatorDefinition.Fill(Dataset_AllDataValue1, "tblIndicatorDefinition")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblIndicatorDefinition")
        ValueTable2 = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim cb1235 As New SqlCommandBuilder(DataAdapter_tblIndicatorDefinition)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next

        cb1235.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblIndicatorDefinition.Update(Dataset_AllDataValue1, "tblIndicatorDefinition")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing IndicatorDefinition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Indicator Definition to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        DataAdapter_tblPeriods.Fill(Dataset_AllDataValue1, "tblPeriods1")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblPeriods1")
        ValueTable2 = Dataset_Facilities.Tables("tblPeriods")
        Dim cb11 As New SqlCommandBuilder(DataAdapter_tblPeriods)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb11.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblPeriods.Update(Dataset_AllDataValue1, "tblPeriods1")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing period")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update period to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        DataAdapter_tblPeriodYear.Fill(Dataset_AllDataValue1, "tblPeriodYear")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblPeriodYear")
        ValueTable2 = Dataset_Facilities.Tables("tblPeriodYear")
        Dim cb111 As New SqlCommandBuilder(DataAdapter_tblPeriodYear)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb111.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblPeriodYear.Update(Dataset_AllDataValue1, "tblPeriodYear")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Reporting year")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update report year to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        daRegion.Fill(Dataset_AllDataValue1, "tblRegion")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblRegion")
        ValueTable2 = Dataset_Facilities.Tables("tblRegion")
        Dim cb1112 As New SqlCommandBuilder(daRegion)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb1112.ConflictOption = ConflictOption.OverwriteChanges
        Try
            daRegion.Update(Dataset_AllDataValue1, "tblRegion")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Regions")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Regions to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        Dim cb1113 As New SqlCommandBuilder(daDistrict)
        daDistrict.Fill(Dataset_AllDataValue1, "tblDistrict")
        ValueTable1 = Dataset_AllDataValue1.Tables("tblDistrict")

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        ValueTable1 = Dataset_AllDataValue1.Tables("tblDistrict")
        ValueTable2 = Dataset_Facilities.Tables("tblDistrict")

        ' The rows were already marked deleted just above. Calling Delete again on a row that is
        ' already deleted leaves it in the deleted state.
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb1113.ConflictOption = ConflictOption.OverwriteChanges
        Try
            daDistrict.Update(Dataset_AllDataValue1, "tblDistrict")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Districts")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Districts to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        daFacilities.Fill(Dataset_AllDataValue1, "tblFacilities")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblFacilities")
        ValueTable2 = Dataset_Facilities.Tables("tblFacilities")
        Dim cb1114 As New SqlCommandBuilder(daFacilities)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb1114.ConflictOption = ConflictOption.OverwriteChanges
        Try
            daFacilities.Update(Dataset_AllDataValue1, "tblFacilities")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Facilities")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Facilities to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        DataAdapter_tblPOS_Def.Fill(Dataset_AllDataValue1, "tblPOS_Def")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblPOS_Def")
        ValueTable2 = Dataset_Facilities.Tables("tblPOS_Def")
        Dim cb116 As New SqlCommandBuilder(DataAdapter_tblPOS_Def)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb116.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblPOS_Def.Update(Dataset_AllDataValue1, "tblPOS_Def")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing POS definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update POS Definition to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        daCohort.Fill(Dataset_AllDataValue1, "tblPeriodCohort")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblPeriodCohort")
        ValueTable2 = Dataset_Facilities.Tables("tblPeriodCohort")
        Dim cb117 As New SqlCommandBuilder(daCohort)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb117.ConflictOption = ConflictOption.OverwriteChanges
        Try
            daCohort.Update(Dataset_AllDataValue1, "tblPeriodCohort")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Cohort settings")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Cohort settings to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        daHTC_POSName.Fill(Dataset_AllDataValue1, "tblHTC_POSName")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblHTC_POSName")
        ValueTable2 = Dataset_Facilities.Tables("tblHTC_POSName")
        Dim cb77 As New SqlCommandBuilder(daHTC_POSName)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb77.ConflictOption = ConflictOption.OverwriteChanges
        Try
            daHTC_POSName.Update(Dataset_AllDataValue1, "tblHTC_POSName")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing POS")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update POS to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        daHTCFacPOS.Fill(Dataset_AllDataValue1, "tblHTCFac_POS")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblHTCFac_POS")
        ' The facility POS rows come from DataSetTables rather than Dataset_Facilities.
        ValueTable2 = DataSetTables.Tables("tblHTCFac_POS")
        Dim cb778 As New SqlCommandBuilder(daHTCFacPOS)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb778.ConflictOption = ConflictOption.OverwriteChanges
        Try
            daHTCFacPOS.Update(Dataset_AllDataValue1, "tblHTCFac_POS")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Facility POS")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Facility POS to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        daCheck.Fill(Dataset_AllDataValue1, "tblChecks")

        ValueTable1 = Dataset_AllDataValue1.Tables("tblChecks")
        ValueTable2 = Dataset_Facilities.Tables("tblChecks")
        Dim cb779 As New SqlCommandBuilder(daCheck)
        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)
            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb779.ConflictOption = ConflictOption.OverwriteChanges
        Try
            daCheck.Update(Dataset_AllDataValue1, "tblChecks")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing Data Check")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update Data Check to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()
        DataAdapter_tblUserAccess.Fill(Dataset_AllDataValue1, "tblUserAccess")
        ValueTable1 = Dataset_AllDataValue1.Tables("tblUserAccess")
        ValueTable2 = Dataset_Facilities.Tables("tblUserAccess")
        Dim cb1115 As New SqlCommandBuilder(DataAdapter_tblUserAccess)

        For Each row In ValueTable1.Rows
            row.Delete()
        Next

        For Each row In ValueTable2.Rows
            row1 = ValueTable1.NewRow
            For x = 0 To ValueTable2.Columns.Count - 1
                row1(x) = row(x)

            Next
            ValueTable1.Rows.Add(row1)
        Next
        cb1115.ConflictOption = ConflictOption.OverwriteChanges
        Try
            DataAdapter_tblUserAccess.Update(Dataset_AllDataValue1, "tblUserAccess")
        Catch ex As DBConcurrencyException
            MsgBox("There was an error importing User Access")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update User Access to the local database.")
            MsgBox(Err.Description)
        End Try

        Dataset_AllDataValue1.Clear()

        ' The user table is not replaced wholesale: only the current user's row or rows are
        ' inserted or updated, and other users' rows in the local file are untouched.
        Dim DataAdapter_tblUser As New SqlDataAdapter(sSQL_tblUser, HSESDB1)
        ' FillSchema supplies the primary key that the single-value Find by UserName below needs.
        DataAdapter_tblUser.FillSchema(Dataset_AllDataValue1, SchemaType.Source, "tblUser2")
        DataAdapter_tblUser.Fill(Dataset_AllDataValue1, "tblUser2")
        Dim Datatable_tblUser1 As DataTable = Dataset_AllDataValue1.Tables("tblUser2")
        Dim cb_tblUser As New SqlCommandBuilder(DataAdapter_tblUser)

        Dim Datatable_tblUser_Temp As DataTable = Dataset_Facilities.Tables("tblUser")
        ' Doubling each apostrophe lets a user name that contains one sit inside the quoted filter
        ' string. For example, O'Neil becomes O''Neil.
        Dim rowFacility As DataRow() = Dataset_Facilities.Tables("tblUser").Select("UserName='" & Replace(CurrentUser.UserName, "'", "''") & "'")


        ' This tests the whole in-memory user table, not the filtered rows. If no row matches the
        ' current user, the loop does nothing but the success message is still shown.
        If Datatable_tblUser_Temp.Rows.Count <> 0 Then
            For Each row In rowFacility
                ' An existing local row for the user is updated column by column, with column
                ' order assumed to match, and a missing one is added as a new row.
                row1 = Datatable_tblUser1.Rows.Find(New Object() {row("UserName")})
                If row1 Is Nothing Then
                    row1 = Datatable_tblUser1.NewRow()
                    For y = 0 To Datatable_tblUser_Temp.Columns.Count - 1
                        row1(y) = row(y)
                    Next
                    Datatable_tblUser1.Rows.Add(row1)
                Else
                    row1.BeginEdit()
                    For y = 0 To Datatable_tblUser_Temp.Columns.Count - 1
                        row1(y) = row(y)
                    Next
                    row1.EndEdit()

                End If

            Next

            cb_tblUser.ConflictOption = ConflictOption.OverwriteChanges
            Try
                DataAdapter_tblUser.Update(Dataset_AllDataValue1, "tblUser2")
                MsgBox("User Settings successfully imported to the local datafile")
            Catch ex As DBConcurrencyException
                MsgBox("There was an error importing user setting")
            Catch ex As Exception
                MsgBox("An error was thrown while attempting to update user setting to the local database.")
                MsgBox(Err.Description)
            End Try
            Dataset_AllDataValue1.Clear()
        End If

    End Sub


    ''' <summary>
    ''' Empties every tab-stop text box anywhere inside the panel, using the same tab-order walk as
    ''' the load and save routines, so the set of boxes cleared is the set those routines read and
    ''' write.
    ''' </summary>
    Public Sub ClearControls(ByVal tablePanel As TableLayoutPanel)
        Dim ctl As Control = tablePanel
        While Not ctl Is Nothing
            ctl = tablePanel.GetNextControl(ctl, True)

            If ctl Is Nothing Then Exit While

            '=================================================================================================================
            If TypeOf ctl Is System.Windows.Forms.TextBox And ctl.TabStop Then
                ctl.Text = ""
                ' Assigning Nothing to a TextBox's Text leaves it as an empty string, the same
                ' result as the line before.
                ctl.Text = Nothing
            End If
        End While

    End Sub

End Module
