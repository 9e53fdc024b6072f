' Generates indicator-definition records from data-entry screens and saves them to the database,
' with one public routine per screen. Each routine loads the stored rows for one POS value into a
' table of the shared Dataset_Facilities. It then walks the tab-stop TextBoxes of one
' TableLayoutPanel and builds a description for each box from Label text found at fixed rows or
' columns of the same grid. The TextBox name is the lookup key: a matching row is overwritten,
' otherwise a new row is added, and the box's TabIndex is stored as IndicatorID. Changed rows go
' back through a SqlDataAdapter with commands generated by a SqlCommandBuilder, and the outcome is
' shown in message boxes.
Imports QuabeTec.ModConnection
Imports System.Data.SqlClient

''' <summary>
''' Members are module-level and therefore shared program-wide. Every routine here reads HSESDB,
''' Dataset_Facilities and the ModAllPrograms constants, and leaves its loaded rows in
''' Dataset_Facilities after it returns.
''' </summary>
Module ModVariable_Definition
    Public UserPaswordEntry As String
    ''' <summary>
    ''' Reads the quarterly CTC grid, frmCTC.TableLayoutPanel3, into tblIndicatorDefinition1. It is
    ''' the only routine in this module that writes the separate Age and Sex columns; the others
    ''' fold any extra text into IndicatorDesc.
    ''' </summary>
    Public Sub CTCVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        ' The POS value is concatenated into the SQL text, so only rows already stored for the
        ' quarterly screen are loaded. Boxes whose names exist only under another POS are not
        ' found below and are inserted as new rows.
        L_Strquery = "SELECT * FROM tblIndicatorDefinition1 WHERE POS=" & ModAllPrograms.POS_Quarterly & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        ' FillSchema runs before Fill so the table first gets its columns, types and any key from
        ' the source. With a key in place, calling the routine again merges the reloaded rows into
        ' the existing ones instead of duplicating them.
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition1")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition1")
        ' The builder attaches to the adapter and supplies the INSERT, UPDATE and DELETE commands
        ' that Update needs. It must exist before Update is called.
        cb = New SqlCommandBuilder(dta)
        ' With OverwriteChanges the generated UPDATE and DELETE locate rows by the key alone.
        ' Stored values are therefore replaced even if the database row changed after this load.
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition1")
        Dim datarow As DataRow


        ' Setting IndicatorName as the key lets Rows.Find look up a row by TextBox name. Find
        ' throws MissingPrimaryKeyException on a table with no key. This setting stays on the
        ' shared table after the routine returns.
        With Dataset_Facilities.Tables("tblIndicatorDefinition1")
            .PrimaryKey = New DataColumn() {Dataset_Facilities.Tables("tblIndicatorDefinition1").Columns("IndicatorName")}
        End With
        Dim IndicatorDesc, IndicatorName, Sex As String
        Dim CellColumn, CellRow As Integer
        Dim itemtext As String
        Dim itemtext2 As String


        ' Only TextBoxes with TabStop set are treated as indicators. Labels and non-tab-stop boxes
        ' are skipped, and each qualifying box produces exactly one added or updated row.
        For Each ctrl As Control In frmCTC.TableLayoutPanel3.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmCTC.TableLayoutPanel3.GetCellPosition(ctrl).Column
                CellRow = frmCTC.TableLayoutPanel3.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                ' Cleared for each box so that a row with no column-0 label does not inherit the
                ' previous box's description.
                itemtext = Nothing

                ' Sex is read from the name prefix: M or TotalM_ gives Males, and F or TotalF_
                ' gives Females. The seven-character tests are needed because those names begin
                ' with T. For example, a name TotalM_x gives "T" for the first character but
                ' "TotalM_" for the first seven. A name matching neither leaves Sex as Nothing,
                ' because Sex is cleared at the end of every pass.
                If Mid(IndicatorName, 1, 1) = "M" Or Mid(IndicatorName, 1, 7) = "TotalM_" Then
                    Sex = "Males"
                ElseIf Mid(IndicatorName, 1, 1) = "F" Or Mid(IndicatorName, 1, 7) = "TotalF_" Then
                    Sex = "Females"
                End If

                ' For each box, the whole control collection is scanned again, so the work grows
                ' with the square of the control count. If several labels match a position, the
                ' last one in Controls order wins.
                For Each ctrlAge As Control In frmCTC.TableLayoutPanel3.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' The Label in row 2 of the box's own column supplies the Age text. It is
                        ' not cleared before the scan, but the reset at the end of each pass keeps
                        ' it from carrying over between boxes.
                        If frmCTC.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = CellColumn And frmCTC.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = 2 Then
                            itemtext2 = ctrlAge.Text
                        End If
                        ' The Label in column 0 of the box's own row supplies the description. A
                        ' row without such a label leaves the description as Nothing.
                        If frmCTC.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = 0 And frmCTC.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = CellRow Then
                            itemtext = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next


                IndicatorDesc = itemtext
                ' Find returns Nothing when no row carries this name, which selects the insert
                ' branch. Otherwise the found row is overwritten with the same seven values the
                ' insert would write.
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    ' NewRow creates a detached row with the table's schema. The row only becomes
                    ' a pending insert once Rows.Add attaches it.
                    datarow = datatable.NewRow
                    datarow("Program") = ModAllPrograms.Program_CTC
                    datarow("POS") = ModAllPrograms.POS_Quarterly
                    ' IndicatorID is taken from TabIndex, so reordering tab stops in the designer
                    ' changes the stored IDs on the next run.
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc
                    ' Age holds the row-2 column header text. Sex holds "Males", "Females" or
                    ' Nothing, as decided from the name prefix above.
                    datarow("Age") = itemtext2
                    datarow("Sex") = Sex

                    datatable.Rows.Add(datarow)
                Else
                    ' BeginEdit and EndEdit group the field assignments into one edit. After
                    ' EndEdit the row is marked Modified, and Update sends it as an UPDATE.
                    datarow.BeginEdit()
                    datarow("Program") = ModAllPrograms.Program_CTC
                    datarow("POS") = ModAllPrograms.POS_Quarterly
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc
                    datarow("Age") = itemtext2
                    datarow("Sex") = Sex
                    datarow.EndEdit()
                End If

                ' All per-box values are cleared here so that a later box with no matching label
                ' or prefix does not reuse this box's Age, Sex or description.
                IndicatorDesc = Nothing
                itemtext = Nothing
                itemtext2 = Nothing
                Sex = Nothing
            End If

        Next
        ' Only Update is guarded. Exceptions from FillSchema, Fill or the grid walk above
        ' propagate to the caller unhandled.
        Try
            ' Update sends one command for each added or modified row of the named table. This
            ' includes rows changed by any earlier call that used the same DataSet table and was
            ' not yet saved.
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition1")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Builds definitions for the cohort grid, frmCTC.TableLayoutPanel4, under the fixed POS 32 in
    ''' tblIndicatorDefinition. This routine sets no key itself, so Rows.Find relies on a key from
    ''' FillSchema or one left on the shared table by an earlier routine such as CareVariables.
    ''' </summary>
    Public Sub CTCCohortVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        ' POS 32 is literal both here and in the saved rows, so the two places must change
        ' together.
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=32"
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        ' The command builder is built after the table is filled; Update below depends on its
        ' generated commands.
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow

        Dim itemtext As String
        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String
        Dim CellRowTextB As String
        Dim CellRowTextC As String

        ' Each qualifying TextBox gets a description made of an optional group heading, an
        ' indicator label and a result-type suffix that depends on its column.
        For Each ctrl As Control In frmCTC.TableLayoutPanel4.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmCTC.TableLayoutPanel4.GetCellPosition(ctrl).Column
                CellRow = frmCTC.TableLayoutPanel4.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing
                itemtext = Nothing

                ' The suffix is chosen by the box's own column, not the label's: column 2 gives
                ' "Baseline results" and column 3 gives "Followup results". It is only set when
                ' the grid holds at least one Label, and other columns leave it empty.
                For Each ctrlAge As Control In frmCTC.TableLayoutPanel4.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        If CellColumn = 2 Then
                            CellRowTextB = "Baseline results"
                        ElseIf CellColumn = 3 Then
                            CellRowTextB = "Followup results"
                        End If
                        ' The Label in column 1 of the box's row gives the indicator text. The
                        ' Label in column 0 of the same row gives an optional heading.
                        If frmCTC.TableLayoutPanel4.GetCellPosition(ctrlAge).Column = 1 And frmCTC.TableLayoutPanel4.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                        If frmCTC.TableLayoutPanel4.GetCellPosition(ctrlAge).Column = 0 And frmCTC.TableLayoutPanel4.GetCellPosition(ctrlAge).Row = CellRow Then
                            itemtext = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next

                ' Worked example: heading "Adults", indicator label "Number on ART", box in column
                ' 2. The suffix becomes " (Baseline results)" and the description becomes "Adults:
                ' Number on ART  (Baseline results)", with two spaces, because a space is added
                ' before a suffix that already begins with one.
                CellRowTextC = " (" & CellRowTextB & ")"
                ' In VB an empty string compares equal to Nothing, so an empty suffix is dropped.
                ' A box outside columns 2 and 3 then gets its label followed by a single trailing
                ' space.
                If CellRowTextB = Nothing Then
                    CellRowTextC = Nothing
                End If
                ' Both tests are true for a missing or empty column-0 label, in which case the
                ' heading and its colon are omitted.
                If itemtext = Nothing Or itemtext = "" Then
                    IndicatorDesc = CellRowTextA & " " & CellRowTextC
                Else
                    IndicatorDesc = itemtext & ": " & CellRowTextA & " " & CellRowTextC
                End If

                ' For these ten TextBox names, the grid-derived text is discarded and a fixed
                ' description is stored. Every other name keeps the computed text.
                If ctrl.Name = "NumberCD4Base" Then
                    IndicatorDesc = "Number with CD4 (Baseline results)"
                ElseIf ctrl.Name = "NumberCD4Base_350" Then
                    IndicatorDesc = "Number with CD4 greater than 350 (Baseline results)"
                ElseIf ctrl.Name = "NumberCD4Followup" Then
                    IndicatorDesc = "Number with CD4 (Followup results)"
                ElseIf ctrl.Name = "NumberCD4Followup_350" Then
                    IndicatorDesc = "Number with CD4 greater than 350 (Followup results)"
                ElseIf ctrl.Name = "WorkingBase" Then
                    IndicatorDesc = "Number working (Baseline results)"
                ElseIf ctrl.Name = "WorkingFollowup" Then
                    IndicatorDesc = "Number working (Followup results)"
                ElseIf ctrl.Name = "BedriddenBase" Then
                    IndicatorDesc = "Number Bedridden (Baseline results)"
                ElseIf ctrl.Name = "BedriddenFollowup" Then
                    IndicatorDesc = "Number Bedridden (Followup results)"
                ElseIf ctrl.Name = "AmbulatoryBase" Then
                    IndicatorDesc = "Number Ambulatory (Baseline results)"
                ElseIf ctrl.Name = "AmbulatoryFollowup" Then
                    IndicatorDesc = "Number Ambulatory (Followup results)"
                End If

                ' This routine writes no Age or Sex values, so rows it inserts leave those columns
                ' at their defaults.
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_CTC
                    datarow("POS") = 32
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_CTC
                    datarow("POS") = 32
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                ' CellRowTextB is not cleared at the start of each pass, so this reset is what
                ' stops a column-2 or column-3 suffix from reaching a later box in another column.
                IndicatorDesc = Nothing
                CellRowTextA = Nothing
                CellRowTextB = Nothing
                itemtext = Nothing
                CellRowTextC = Nothing

            End If

        Next
        Try
            ' The save and message handling follow the same pattern as CTCVariables, against the
            ' tblIndicatorDefinition table.
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Builds definitions for the care grid, frmCTC.TableLayoutPanel14, under POS_Care. Sex and the
    ''' column header are folded into the description instead of being stored in separate columns.
    ''' </summary>
    Public Sub CareVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_Care & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow

        ' IndicatorName becomes the key of the shared tblIndicatorDefinition table, so later
        ' routines that do not set a key find rows by name.
        With Dataset_Facilities.Tables("tblIndicatorDefinition")
            .PrimaryKey = New DataColumn() {Dataset_Facilities.Tables("tblIndicatorDefinition").Columns("IndicatorName")}
        End With
        Dim IndicatorDesc, IndicatorName, Sex As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String
        Dim CellRowTextB As String
        Dim CellRowTextC As String


        For Each ctrl As Control In frmCTC.TableLayoutPanel14.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmCTC.TableLayoutPanel14.GetCellPosition(ctrl).Column
                CellRow = frmCTC.TableLayoutPanel14.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing

                ' Sex is purely positional: columns 0 to 9 count as Males and column 10 onward as
                ' Females. Moving columns in the designer changes the stored wording.
                If CellColumn < 10 Then
                    Sex = "Males"
                Else
                    Sex = "Females"
                End If

                ' The Label in row 1 of the box's column gives the header suffix. The Label in
                ' column 0 of the box's row gives the indicator text.
                For Each ctrlAge As Control In frmCTC.TableLayoutPanel14.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        If frmCTC.TableLayoutPanel14.GetCellPosition(ctrlAge).Column = CellColumn And frmCTC.TableLayoutPanel14.GetCellPosition(ctrlAge).Row = 1 Then
                            CellRowTextB = ctrlAge.Text
                        End If
                        If frmCTC.TableLayoutPanel14.GetCellPosition(ctrlAge).Column = 0 And frmCTC.TableLayoutPanel14.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next

                ' Worked example: box in column 4, header "<1", row label "Enrolled". The suffix
                ' is "Males (<1)" and the description is "Enrolled Males (<1)". Without a header
                ' label the whole suffix is dropped, sex included, leaving "Enrolled " with a
                ' trailing space.
                CellRowTextC = Sex & " (" & CellRowTextB & ")"
                If CellRowTextB = Nothing Then
                    CellRowTextC = Nothing
                End If
                IndicatorDesc = CellRowTextA & " " & CellRowTextC
                ' Find resolves by IndicatorName here, because the key was set at the top of this
                ' routine.
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_Care
                    datarow("POS") = ModAllPrograms.POS_Care
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_Care
                    datarow("POS") = ModAllPrograms.POS_Care
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                ' Every per-box value, including the header suffix and sex, is reset so that
                ' nothing carries into the next TextBox.
                IndicatorDesc = Nothing
                CellRowTextA = Nothing
                CellRowTextB = Nothing
                Sex = Nothing
                CellRowTextC = Nothing
            End If

        Next
        Try
            ' The same save pattern as the other routines, sending all pending changes of
            ' tblIndicatorDefinition.
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as CareVariables for frmCTC.TableLayoutPanel18 under POS_Retention,
    ''' with a different column split between the sexes.
    ''' </summary>
    Public Sub RetentionVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_Retention & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow

        ' IndicatorName is re-applied as the key on the shared table, replacing any key that
        ' FillSchema supplied.
        With Dataset_Facilities.Tables("tblIndicatorDefinition")
            .PrimaryKey = New DataColumn() {Dataset_Facilities.Tables("tblIndicatorDefinition").Columns("IndicatorName")}
        End With
        Dim IndicatorDesc, IndicatorName, Sex As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String
        Dim CellRowTextB As String
        Dim CellRowTextC As String


        For Each ctrl As Control In frmCTC.TableLayoutPanel18.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmCTC.TableLayoutPanel18.GetCellPosition(ctrl).Column
                CellRow = frmCTC.TableLayoutPanel18.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing

                ' Columns 0 to 4 count as Males and column 5 onward as Females. Example: a box in
                ' column 6 with header "15+" and row label "Retained" yields "Retained Females
                ' (15+)".
                If CellColumn < 5 Then
                    Sex = "Males"
                Else
                    Sex = "Females"
                End If

                For Each ctrlAge As Control In frmCTC.TableLayoutPanel18.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' The header for this grid is in row 1, the same as in CareVariables.
                        If frmCTC.TableLayoutPanel18.GetCellPosition(ctrlAge).Column = CellColumn And frmCTC.TableLayoutPanel18.GetCellPosition(ctrlAge).Row = 1 Then
                            CellRowTextB = ctrlAge.Text
                        End If
                        If frmCTC.TableLayoutPanel18.GetCellPosition(ctrlAge).Column = 0 And frmCTC.TableLayoutPanel18.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next

                CellRowTextC = Sex & " (" & CellRowTextB & ")"
                If CellRowTextB = Nothing Then
                    CellRowTextC = Nothing
                End If
                ' A box with neither a row label nor a header gets a description of a single
                ' space.
                IndicatorDesc = CellRowTextA & " " & CellRowTextC
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    ' Program_Retention and POS_Retention are written together, so this screen's
                    ' rows stay distinguishable from care rows in the same DataSet table.
                    datarow("Program") = ModAllPrograms.Program_Retention
                    datarow("POS") = ModAllPrograms.POS_Retention
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_Retention
                    datarow("POS") = ModAllPrograms.POS_Retention
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                IndicatorDesc = Nothing
                CellRowTextA = Nothing
                CellRowTextB = Nothing
                Sex = Nothing
                CellRowTextC = Nothing
            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Builds ANC definitions from frmPMTCT.TableLayoutPanel2 under POS_ANC. The description
    ''' combines an optional column-0 heading, the column-1 label and the row-0 header of the box's
    ''' column.
    ''' </summary>
    Public Sub MTUHA_ANCVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_ANC & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow


        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim itemtext As String
        Dim CellRowTextA As String
        Dim CellRowTextB As String
        Dim CellRowTextC As String


        ' Only tab-stop TextBoxes in this one panel are registered; other panels on frmPMTCT are
        ' handled by the LD and MC routines.
        For Each ctrl As Control In frmPMTCT.TableLayoutPanel2.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmPMTCT.TableLayoutPanel2.GetCellPosition(ctrl).Column
                CellRow = frmPMTCT.TableLayoutPanel2.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing
                itemtext = Nothing

                For Each ctrlAge As Control In frmPMTCT.TableLayoutPanel2.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' Headers for this grid are in row 0, unlike the row-1 and row-2 headers
                        ' of the CTC grids.
                        If frmPMTCT.TableLayoutPanel2.GetCellPosition(ctrlAge).Column = CellColumn And frmPMTCT.TableLayoutPanel2.GetCellPosition(ctrlAge).Row = 0 Then
                            CellRowTextB = ctrlAge.Text
                        End If
                        If frmPMTCT.TableLayoutPanel2.GetCellPosition(ctrlAge).Column = 1 And frmPMTCT.TableLayoutPanel2.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                        If frmPMTCT.TableLayoutPanel2.GetCellPosition(ctrlAge).Column = 0 And frmPMTCT.TableLayoutPanel2.GetCellPosition(ctrlAge).Row = CellRow Then
                            itemtext = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next

                ' Worked example: heading "HIV", label "Tested", header "First visit". The result
                ' is "HIV: Tested  (First visit)", or "Tested  (First visit)" when the column-0
                ' label is empty.
                CellRowTextC = " (" & CellRowTextB & ")"
                If CellRowTextB = Nothing Then
                    CellRowTextC = Nothing
                End If
                If itemtext = Nothing Or itemtext = "" Then
                    IndicatorDesc = CellRowTextA & " " & CellRowTextC
                Else
                    IndicatorDesc = itemtext & ": " & CellRowTextA & " " & CellRowTextC
                End If
                ' This routine sets no key, so Find uses whichever key the shared table currently
                ' has. If the table has none, Find throws.
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    ' Program_PMTCT is shared by the ANC, LD and MC screens, which are told apart
                    ' only by their POS value.
                    datarow("Program") = ModAllPrograms.Program_PMTCT
                    datarow("POS") = ModAllPrograms.POS_ANC
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_PMTCT
                    datarow("POS") = ModAllPrograms.POS_ANC
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                ' The header suffix is cleared here, not before the scan, so a column without a
                ' row-0 label yields no suffix instead of reusing the previous one.
                IndicatorDesc = Nothing
                CellRowTextA = Nothing
                CellRowTextB = Nothing
                itemtext = Nothing
                CellRowTextC = Nothing
            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same procedure as MTUHA_ANCVariables to frmPMTCT.TableLayoutPanel1 under POS_LD.
    ''' </summary>
    Public Sub MTUHA_LDVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_LD & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow


        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim itemtext As String
        Dim CellRowTextA As String
        Dim CellRowTextB As String
        Dim CellRowTextC As String


        For Each ctrl As Control In frmPMTCT.TableLayoutPanel1.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmPMTCT.TableLayoutPanel1.GetCellPosition(ctrl).Column
                CellRow = frmPMTCT.TableLayoutPanel1.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing
                itemtext = Nothing

                For Each ctrlAge As Control In frmPMTCT.TableLayoutPanel1.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' As in the ANC grid, the row-0 header supplies the suffix, the column-1
                        ' label the indicator text, and the column-0 label the optional heading.
                        If frmPMTCT.TableLayoutPanel1.GetCellPosition(ctrlAge).Column = CellColumn And frmPMTCT.TableLayoutPanel1.GetCellPosition(ctrlAge).Row = 0 Then
                            CellRowTextB = ctrlAge.Text
                        End If
                        If frmPMTCT.TableLayoutPanel1.GetCellPosition(ctrlAge).Column = 1 And frmPMTCT.TableLayoutPanel1.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                        If frmPMTCT.TableLayoutPanel1.GetCellPosition(ctrlAge).Column = 0 And frmPMTCT.TableLayoutPanel1.GetCellPosition(ctrlAge).Row = CellRow Then
                            itemtext = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next

                CellRowTextC = " (" & CellRowTextB & ")"
                If CellRowTextB = Nothing Then
                    CellRowTextC = Nothing
                End If
                If itemtext = Nothing Or itemtext = "" Then
                    IndicatorDesc = CellRowTextA & " " & CellRowTextC
                Else
                    IndicatorDesc = itemtext & ": " & CellRowTextA & " " & CellRowTextC
                End If
                ' The table also holds rows loaded by earlier routines in the session. When its
                ' key is IndicatorName, a box whose name already exists under another POS is found
                ' here, and that row is re-tagged with POS_LD.
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_PMTCT
                    datarow("POS") = ModAllPrograms.POS_LD
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    ' The existing row's Program and POS are overwritten with the LD values, even
                    ' when the row was loaded under a different POS.
                    datarow("Program") = ModAllPrograms.Program_PMTCT
                    datarow("POS") = ModAllPrograms.POS_LD
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                IndicatorDesc = Nothing
                CellRowTextA = Nothing
                CellRowTextB = Nothing
                itemtext = Nothing
                CellRowTextC = Nothing
            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Builds definitions for frmPMTCT.TableLayoutPanel4 under POS_MC. The description is only the
    ''' column-0 label of the box's row, with no header or heading.
    ''' </summary>
    Public Sub MTUHA_MCVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_MC & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow


        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String


        For Each ctrl As Control In frmPMTCT.TableLayoutPanel4.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmPMTCT.TableLayoutPanel4.GetCellPosition(ctrl).Column
                CellRow = frmPMTCT.TableLayoutPanel4.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing

                For Each ctrlAge As Control In frmPMTCT.TableLayoutPanel4.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' Only the row label is read; column headers in this grid do not
                        ' contribute to the description.
                        If frmPMTCT.TableLayoutPanel4.GetCellPosition(ctrlAge).Column = 0 And frmPMTCT.TableLayoutPanel4.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next


                ' A box whose row has no column-0 label stores Nothing as its description.
                IndicatorDesc = CellRowTextA
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_PMTCT
                    datarow("POS") = ModAllPrograms.POS_MC
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_PMTCT
                    datarow("POS") = ModAllPrograms.POS_MC
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If


                ' Both values are reset so that the next box starts without this row's label.
                IndicatorDesc = Nothing
                CellRowTextA = Nothing
            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Loads the POS 25 rows of tblIndicatorDefinition1 into the shared DataSet and keys that table
    ''' on IndicatorName. It walks no form and calls no Update, so the database is left unchanged.
    ''' </summary>
    Public Sub HTCVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        ' POS 25 is literal here rather than taken from ModAllPrograms.
        L_Strquery = "SELECT * FROM tblIndicatorDefinition1 WHERE POS=25"
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition1")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition1")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition1")

        With Dataset_Facilities.Tables("tblIndicatorDefinition1")
            .PrimaryKey = New DataColumn() {Dataset_Facilities.Tables("tblIndicatorDefinition1").Columns("IndicatorName")}
        End With
    End Sub

    ''' <summary>
    ''' Loads the POS 25 rows of tblIndicatorDefinition1 into the DataSet table named
    ''' tblIndicatorDefinition, which the other routines also fill, and keys it on IndicatorName. No
    ''' rows are edited or saved.
    ''' </summary>
    Public Sub HTCVariables_Old()
        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition1 WHERE POS=25"
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")

        With Dataset_Facilities.Tables("tblIndicatorDefinition")
            .PrimaryKey = New DataColumn() {Dataset_Facilities.Tables("tblIndicatorDefinition").Columns("IndicatorName")}
        End With

    End Sub

    ''' <summary>
    ''' Builds definitions for frmPSG.TableLayoutPanel3 under POS_PSG. Each description is the
    ''' column-0 label plus a suffix taken either from the row-0 header or, for rows below 2, from a
    ''' month name.
    ''' </summary>
    Public Sub PSGVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_PSG & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow


        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String
        Dim CellRowTextB As String
        Dim CellRowTextC As String


        For Each ctrl As Control In frmPSG.TableLayoutPanel3.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmPSG.TableLayoutPanel3.GetCellPosition(ctrl).Column
                CellRow = frmPSG.TableLayoutPanel3.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing

                For Each ctrlAge As Control In frmPSG.TableLayoutPanel3.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' The row-0 Label of the box's column is the default suffix source.
                        If frmPSG.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = CellColumn And frmPSG.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = 0 Then
                            CellRowTextB = ctrlAge.Text
                        End If
                        ' For boxes in row 3 or lower, columns 1, 2 and 3 get "1st Month", "2nd
                        ' Month" and "3rd Month". This assignment runs after the header check on
                        ' every Label, so it overrides a header in those columns. It only runs if
                        ' the grid contains at least one Label. Other columns below row 2 keep the
                        ' header text.
                        If CellRow > 2 Then
                            If CellColumn = 1 Then
                                CellRowTextB = "1st Month"
                            ElseIf CellColumn = 2 Then
                                CellRowTextB = "2nd Month"
                            ElseIf CellColumn = 3 Then
                                CellRowTextB = "3rd Month"

                            End If
                        End If
                        If frmPSG.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = 0 And frmPSG.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next

                ' Worked example: a box at row 4, column 2 with row label "Meetings held" gives
                ' "Meetings held  (2nd Month)". A box at row 1 in the same column uses the row-0
                ' header instead.
                CellRowTextC = " (" & CellRowTextB & ")"
                If CellRowTextB = Nothing Then
                    CellRowTextC = Nothing
                End If
                IndicatorDesc = CellRowTextA & " " & CellRowTextC
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_PSG
                    datarow("POS") = ModAllPrograms.POS_PSG
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_PSG
                    datarow("POS") = ModAllPrograms.POS_PSG
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                ' All four values are reset, so the month or header suffix is recomputed for every
                ' box.
                IndicatorDesc = Nothing
                CellRowTextA = Nothing
                CellRowTextB = Nothing
                CellRowTextC = Nothing
            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Builds the same three-part description as the ANC routine, for frmCCS.TableLayoutPanel3
    ''' under POS_CCS.
    ''' </summary>
    Public Sub CCSVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_CCS & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow


        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim itemtext As String
        Dim CellRowTextA As String
        Dim CellRowTextB As String
        Dim CellRowTextC As String


        For Each ctrl As Control In frmCCS.TableLayoutPanel3.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmCCS.TableLayoutPanel3.GetCellPosition(ctrl).Column
                CellRow = frmCCS.TableLayoutPanel3.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                ' The heading and indicator label are cleared at the start of each box, and the
                ' header suffix at the end of each pass. Either way, no label text carries over
                ' between boxes.
                itemtext = Nothing
                CellRowTextA = Nothing

                For Each ctrlAge As Control In frmCCS.TableLayoutPanel3.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        If frmCCS.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = CellColumn And frmCCS.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = 0 Then
                            CellRowTextB = ctrlAge.Text
                        End If
                        If frmCCS.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = 1 And frmCCS.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                        If frmCCS.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = 0 And frmCCS.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = CellRow Then
                            itemtext = ctrlAge.Text
                        End If
                        IndicatorName = ctrl.Name
                        IndicatorName = ctrl.TabIndex

                    End If
                Next

                ' Example: heading "Screening", label "VIA positive", header "New" gives
                ' "Screening: VIA positive  (New)".
                CellRowTextC = " (" & CellRowTextB & ")"
                If CellRowTextB = Nothing Then
                    CellRowTextC = Nothing
                End If
                If itemtext = Nothing Or itemtext = "" Then
                    IndicatorDesc = CellRowTextA & " " & CellRowTextC
                Else
                    IndicatorDesc = itemtext & ": " & CellRowTextA & " " & CellRowTextC
                End If
                ' The lookup depends on the key already present on the shared table, since this
                ' routine sets none.
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_CCS
                    datarow("POS") = ModAllPrograms.POS_CCS
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_CCS
                    datarow("POS") = ModAllPrograms.POS_CCS
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                IndicatorDesc = Nothing
                CellRowTextB = Nothing
                CellRowTextC = Nothing
            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Loads the POS_KP rows into the shared tblIndicatorDefinition table and creates a command
    ''' builder. It reads no form and calls no Update, so nothing is written back.
    ''' </summary>
    Public Sub KPVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_KP & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")

    End Sub

    ''' <summary>
    ''' Builds definitions for frmLab.TableLayoutPanel3 under POS_LAB. The description is only the
    ''' column-1 label of each box's row.
    ''' </summary>
    Public Sub LABVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_LAB & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow


        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String


        For Each ctrl As Control In frmLab.TableLayoutPanel3.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmLab.TableLayoutPanel3.GetCellPosition(ctrl).Column
                CellRow = frmLab.TableLayoutPanel3.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing

                For Each ctrlAge As Control In frmLab.TableLayoutPanel3.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' Column 1, not column 0, holds the row text in this grid. Column headers
                        ' are not read.
                        If frmLab.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = 1 And frmLab.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                    End If
                Next


                ' A box whose row has no column-1 label stores Nothing as its description.
                IndicatorDesc = CellRowTextA
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_LAB
                    datarow("POS") = ModAllPrograms.POS_LAB
                    ' As elsewhere, the stored ID follows the designer's tab order for the box.
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_LAB
                    datarow("POS") = ModAllPrograms.POS_LAB
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                IndicatorDesc = Nothing
                CellRowTextA = Nothing

            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Builds definitions for frmPEP.TableLayoutPanel1 under POS_PEP. The description is only the
    ''' column-2 label of the box's row.
    ''' </summary>
    Public Sub PEPVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_PEP & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow

        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String


        For Each ctrl As Control In frmPEP.TableLayoutPanel1.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmPEP.TableLayoutPanel1.GetCellPosition(ctrl).Column
                CellRow = frmPEP.TableLayoutPanel1.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing

                For Each ctrlAge As Control In frmPEP.TableLayoutPanel1.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' Column 2 holds the row text on this screen, so labels in columns 0 and 1
                        ' are ignored.
                        If frmPEP.TableLayoutPanel1.GetCellPosition(ctrlAge).Column = 2 And frmPEP.TableLayoutPanel1.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                    End If
                Next


                ' If a row has no column-2 label, the description is Nothing.
                IndicatorDesc = CellRowTextA
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_PEP
                    datarow("POS") = ModAllPrograms.POS_PEP
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_PEP
                    datarow("POS") = ModAllPrograms.POS_PEP
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                IndicatorDesc = Nothing
                CellRowTextA = Nothing

            End If

        Next
        Try
            ' The save covers every pending change in the shared table, not only the rows edited
            ' by this routine.
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Builds definitions for frmPE.TableLayoutPanel23 under POS_PE. The description is only the
    ''' column-1 label of the box's row.
    ''' </summary>
    Public Sub PEVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_PE & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow

        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String


        For Each ctrl As Control In frmPE.TableLayoutPanel23.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmPE.TableLayoutPanel23.GetCellPosition(ctrl).Column
                CellRow = frmPE.TableLayoutPanel23.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing

                For Each ctrlAge As Control In frmPE.TableLayoutPanel23.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' Only the row's column-1 label is used; other labels in the panel are
                        ' scanned but ignored.
                        If frmPE.TableLayoutPanel23.GetCellPosition(ctrlAge).Column = 1 And frmPE.TableLayoutPanel23.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                    End If
                Next


                ' A row without a column-1 label stores Nothing as its description.
                IndicatorDesc = CellRowTextA
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_PE
                    datarow("POS") = ModAllPrograms.POS_PE
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_PE
                    datarow("POS") = ModAllPrograms.POS_PE
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                IndicatorDesc = Nothing
                CellRowTextA = Nothing

            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Builds definitions for frmMC.TableLayoutPanel3 under POS_MaleC and Program_MC. This is
    ''' separate from MTUHA_MCVariables, which writes POS_MC under Program_PMTCT.
    ''' </summary>
    Public Sub MCVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_MaleC & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow

        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer
        Dim CellRowTextA As String


        For Each ctrl As Control In frmMC.TableLayoutPanel3.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmMC.TableLayoutPanel3.GetCellPosition(ctrl).Column
                CellRow = frmMC.TableLayoutPanel3.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name
                CellRowTextA = Nothing

                For Each ctrlAge As Control In frmMC.TableLayoutPanel3.Controls 'USed to incorporate Labels
                    If TypeOf ctrlAge Is Label Then
                        ' The row text sits in column 2 on this screen, as in PEPVariables.
                        If frmMC.TableLayoutPanel3.GetCellPosition(ctrlAge).Column = 2 And frmMC.TableLayoutPanel3.GetCellPosition(ctrlAge).Row = CellRow Then
                            CellRowTextA = ctrlAge.Text
                        End If
                    End If
                Next


                ' A row without a column-2 label stores Nothing as its description.
                IndicatorDesc = CellRowTextA
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_MC
                    datarow("POS") = ModAllPrograms.POS_MaleC
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_MC
                    datarow("POS") = ModAllPrograms.POS_MaleC
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                IndicatorDesc = Nothing
                CellRowTextA = Nothing

            End If

        Next
        Try
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Registers every tab-stop TextBox of frmBEM.TableLayoutPanel3 under POS_BEM and
    ''' Program_Bemonc, by name and TabIndex only. No labels are read.
    ''' </summary>
    Public Sub BEMVariables()

        Dim L_Strquery As String
        Dim dta As SqlDataAdapter, cb As SqlCommandBuilder
        L_Strquery = "SELECT * FROM tblIndicatorDefinition WHERE POS=" & ModAllPrograms.POS_BEM & ""
        dta = New SqlDataAdapter(L_Strquery, HSESDB)
        dta.FillSchema(Dataset_Facilities, SchemaType.Source, "tblIndicatorDefinition")
        dta.Fill(Dataset_Facilities, "tblIndicatorDefinition")
        cb = New SqlCommandBuilder(dta)
        cb.ConflictOption = ConflictOption.OverwriteChanges

        Dim datatable = Dataset_Facilities.Tables("tblIndicatorDefinition")
        Dim datarow As DataRow

        Dim IndicatorDesc, IndicatorName As String
        Dim CellColumn, CellRow As Integer


        For Each ctrl As Control In frmBEM.TableLayoutPanel3.Controls

            If TypeOf ctrl Is TextBox And ctrl.TabStop = True Then
                CellColumn = frmBEM.TableLayoutPanel3.GetCellPosition(ctrl).Column
                CellRow = frmBEM.TableLayoutPanel3.GetCellPosition(ctrl).Row
                IndicatorName = ctrl.Name


                ' IndicatorDesc is always Nothing here, so both new rows and existing rows are
                ' written with no description.
                IndicatorDesc = Nothing
                ' The lookup depends on the key already present on the shared table, since this
                ' routine sets none.
                datarow = datatable.Rows.Find(ctrl.Name)
                If datarow Is Nothing Then
                    datarow = datatable.NewRow

                    datarow("Program") = ModAllPrograms.Program_Bemonc
                    datarow("POS") = ModAllPrograms.POS_BEM
                    ' The TabIndex becomes the IndicatorID, the same as for every other screen in
                    ' this module.
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datatable.Rows.Add(datarow)
                Else
                    datarow.BeginEdit()

                    datarow("Program") = ModAllPrograms.Program_Bemonc
                    datarow("POS") = ModAllPrograms.POS_BEM
                    datarow("IndicatorID") = ctrl.TabIndex
                    datarow("IndicatorName") = ctrl.Name
                    datarow("IndicatorDesc") = IndicatorDesc

                    datarow.EndEdit()
                End If

                IndicatorDesc = Nothing

            End If

        Next
        Try
            ' Saving follows the shared pattern, and pending changes left by earlier routines in
            ' the same table are sent as well.
            dta.Update(Dataset_Facilities, "tblIndicatorDefinition")
            MsgBox("Variable Definition successfully generated")
        Catch error1 As System.Data.DBConcurrencyException
            MsgBox("There was an error generating variable definition")
        Catch ex As Exception
            MsgBox("An error was thrown while attempting to update the database.")
            MsgBox(Err.Description())
            Exit Sub
        End Try


    End Sub

End Module
