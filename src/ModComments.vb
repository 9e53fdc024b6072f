''' <summary>
''' Loads, saves and deletes one comment record per facility, report period and indicator, and keeps
''' target values, all driven by the selections on frmComments and frmTarget. Each comment routine
''' rebuilds its query from the form and refills the shared Dataset_Comment for just that key. It
''' then finds the row by its three-part primary key. AddComments and DeletetblComments write back
''' through a command builder and end with ViewComments, which reloads what the database now holds.
''' The target routines work only on rows already in Dataset_Target and do not open the database
''' themselves.
''' </summary>
Module ModComments


    ''' <summary>
    ''' Inserts a comment row when none matches the selected key and otherwise overwrites the
    ''' existing one, then saves and redisplays it.
    ''' </summary>
    Public Sub AddComments()
        SerializeFormattedText()
        ' VB compares a String with Nothing as with an empty string, so any blank selection fails
        ' this check and only the message is shown.
        If frmComments.txtFacilityID.Text <> Nothing And frmComments.ComboQuater.Text <> Nothing And frmComments.ComboYear.Text <> Nothing And frmComments.ComboIndicator.Text <> Nothing Then
            ' Clearing drops rows from an earlier selection, so the table holds only rows for the
            ' current key when Find runs.
            Dataset_Comment.Clear()
            ' ReportPeriod is the year and quarter values joined as text, so year 2019 with
            ' quarter 3 gives 20193. Val turns each selection into a number and gives 0 when there
            ' are no leading digits.
            Dim CommandScript As String = "SELECT * from tblComments Where URSID IN (" & Val(frmComments.txtFacilityID.Text) & ") and ReportPeriod IN (" & Val(frmComments.ComboYear.SelectedValue) & Val(frmComments.ComboQuater.SelectedValue) & ") and IndicatorID IN (" & Val(frmComments.ComboIndicator.SelectedValue) & ")"
            Dim adapter As New SqlClient.SqlDataAdapter(CommandScript, HSESDB)
            ' FillSchema reads the table's primary key from the database, and Rows.Find below
            ' needs it. The values are passed in the order URSID, ReportPeriod, IndicatorID, so
            ' the key columns must be in that order.
            adapter.FillSchema(Dataset_Comment, SchemaType.Source, "tblComments")
            adapter.Fill(Dataset_Comment, "tblComments")
            ' The builder attaches itself to the adapter and generates the INSERT, UPDATE and
            ' DELETE commands that adapter.Update uses.
            Dim custCB As New SqlClient.SqlCommandBuilder(adapter)
            Dim tbl As DataTable = Dataset_Comment.Tables("tblComments")
            ' Find returns Nothing when no row has this key, which selects the add branch.
            Dim rowNew As DataRow = tbl.Rows.Find(New Object() {Val(frmComments.txtFacilityID.Text), Val(frmComments.ComboYear.SelectedValue) & Val(frmComments.ComboQuater.SelectedValue), Val(frmComments.ComboIndicator.SelectedValue)})

            If rowNew Is Nothing Then
                rowNew = tbl.NewRow

                rowNew("URSID") = Val(frmComments.txtFacilityID.Text)
                rowNew("ReportPeriod") = Val(frmComments.ComboYear.SelectedValue) & Val(frmComments.ComboQuater.SelectedValue)
                rowNew("IndicatorID") = Val(frmComments.ComboIndicator.SelectedValue)
                ' Comments keeps the formatted RTF for redisplay, while Comments1 keeps the plain
                ' text of the same box. Data keeps the RTF of the second box.
                rowNew("Comments") = frmComments.txtComments.Rtf
                rowNew("Comments1") = frmComments.txtComments.Text
                rowNew("Data") = frmComments.txtData.Rtf
                tbl.Rows.Add(rowNew)
                MsgBox("Comment record added successfully", MsgBoxStyle.Information, "Add Comment")
            Else
                ' BeginEdit and EndEdit group the assignments, so row validation and change events
                ' run once at EndEdit rather than per column.
                rowNew.BeginEdit()
                rowNew("URSID") = Val(frmComments.txtFacilityID.Text)
                rowNew("ReportPeriod") = Val(frmComments.ComboYear.SelectedValue) & Val(frmComments.ComboQuater.SelectedValue)
                rowNew("IndicatorID") = Val(frmComments.ComboIndicator.SelectedValue)
                rowNew("Comments") = frmComments.txtComments.Rtf
                rowNew("Comments1") = frmComments.txtComments.Text
                rowNew("Data") = frmComments.txtData.Rtf
                rowNew.EndEdit()
                MsgBox("Comment record edited successfully", MsgBoxStyle.Information, "Edit Comment")
            End If
            ' Update sends the added or modified row to the database through the builder's
            ' commands. ViewComments then refills from the database, so the form shows what was
            ' stored.
            adapter.Update(Dataset_Comment, "tblcomments")
            ViewComments()
        Else
            MsgBox("You have not yet selected Facility Location and period Dana")
        End If
    End Sub

    ''' <summary>
    ''' Shows the stored comment and data for the selected key in the two rich text boxes. The boxes
    ''' stay empty when a selection is missing or no record matches.
    ''' </summary>
    Public Sub ViewComments()


        ' Clearing first means the boxes end up empty whenever the checks below fail or Find
        ' returns Nothing.
        frmComments.txtComments.Text = Nothing
        frmComments.txtData.Text = Nothing

        If frmComments.txtFacilityID.Text <> Nothing And frmComments.ComboQuater.Text <> Nothing And frmComments.ComboYear.Text <> Nothing And frmComments.ComboIndicator.Text <> Nothing Then
            Dataset_Comment.Clear()
            Dim CommandScript As String = "SELECT * from tblComments Where URSID IN (" & Val(frmComments.txtFacilityID.Text) & ") and ReportPeriod IN (" & Val(frmComments.ComboYear.SelectedValue) & Val(frmComments.ComboQuater.SelectedValue) & ") and IndicatorID IN (" & Val(frmComments.ComboIndicator.SelectedValue) & ")"
            Dim adapter As New SqlClient.SqlDataAdapter(CommandScript, HSESDB)
            ' As in AddComments, FillSchema supplies the primary key that Rows.Find needs. No
            ' command builder is made here because nothing is written back.
            adapter.FillSchema(Dataset_Comment, SchemaType.Source, "tblComments")
            adapter.Fill(Dataset_Comment, "tblComments")

            Dim tbl As DataTable = Dataset_Comment.Tables("tblComments")
            frmComments.txtComments.Text = Nothing
            frmComments.txtData.Text = Nothing

            If frmComments.ComboIndicator.SelectedValue IsNot Nothing Then
                Dim rowNew As DataRow = tbl.Rows.Find(New Object() {Val(frmComments.txtFacilityID.Text), Val(frmComments.ComboYear.SelectedValue) & Val(frmComments.ComboQuater.SelectedValue), Val(frmComments.ComboIndicator.SelectedValue)})
                If Not (rowNew Is Nothing) Then
                    ' Convert.ToString turns a DBNull column into an empty string.
                    Dim Comments As String = Convert.ToString(rowNew("Comments"))

                    Dim Data As String = Convert.ToString(rowNew("Data"))
                    DeserializeFormattedText(Comments, Data)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the comment record for the selected key after reading it from the database. It then
    ''' redisplays, which leaves the boxes empty once the row is gone.
    ''' </summary>
    Public Sub DeletetblComments()

        Dataset_Comment.Clear()
        Dim CommandScript As String = "SELECT * from tblComments Where URSID IN (" & Val(frmComments.txtFacilityID.Text) & ") and ReportPeriod IN (" & Val(frmComments.ComboYear.SelectedValue) & Val(frmComments.ComboQuater.SelectedValue) & ") and IndicatorID IN (" & Val(frmComments.ComboIndicator.SelectedValue) & ")"
        Dim adapter As New SqlClient.SqlDataAdapter(CommandScript, HSESDB)
        adapter.FillSchema(Dataset_Comment, SchemaType.Source, "tblComments")
        adapter.Fill(Dataset_Comment, "tblComments")
        Dim custCB As New SqlClient.SqlCommandBuilder(adapter)
        Dim tbl As DataTable = Dataset_Comment.Tables("tblComments")
        If frmComments.txtFacilityID.Text <> Nothing And frmComments.ComboQuater.Text <> Nothing And frmComments.ComboYear.Text <> Nothing And frmComments.ComboIndicator.Text <> Nothing Then
            Dim rowNew As DataRow = tbl.Rows.Find(New Object() {Val(frmComments.txtFacilityID.Text), Val(frmComments.ComboYear.SelectedValue) & Val(frmComments.ComboQuater.SelectedValue), Val(frmComments.ComboIndicator.SelectedValue)})
            If rowNew Is Nothing Then
                MsgBox("No record to delete", MsgBoxStyle.Information, "Delete record")
                Exit Sub
            Else
                ' Delete only marks the row as Deleted. The DELETE statement is sent by
                ' adapter.Update through the command builder made above.
                rowNew.Delete()
                MsgBox("Comment record deleted successfully", MsgBoxStyle.Information, "Delete record")
                adapter.Update(Dataset_Comment, "tblcomments")
                ViewComments()
            End If

        Else
            MsgBox("Invalid command, Make sure you have selected the facility and reporting period", MsgBoxStyle.Critical, "Missing Identifiers")
        End If
    End Sub

    ''' <summary>
    ''' Loads stored RTF back into the two boxes: the first argument goes into txtComments and the
    ''' second into txtData.
    ''' </summary>
    Private Sub DeserializeFormattedText(ByVal formattedText As String, formattedText1 As String)
        frmComments.txtComments.Rtf = formattedText
        frmComments.txtData.Rtf = formattedText1
    End Sub

    ''' <summary>
    ''' Returns the RTF of the comment box, the same form AddComments stores in the Comments column.
    ''' </summary>
    Private Function SerializeFormattedText() As String

        Return frmComments.txtComments.Rtf
    End Function
    ''' <summary>
    ''' Adds or updates the target value for the selected facility, year and disaggregate in
    ''' Dataset_Target. That dataset must already hold tblPEPFARTarget with its primary key set.
    ''' Nothing is sent to the database here, so the change stays in the dataset until other code
    ''' saves it.
    ''' </summary>
    Public Sub SaveTarget()

        Dim tblPEPFARTarget As DataTable = Dataset_Target.Tables("tblPEPFARTarget")

        ' The key is the facility number, the year number and the disaggregate's SelectedValue as
        ' a string. Calling ToString on it requires a disaggregate to be selected.
        Dim rowNew As DataRow = tblPEPFARTarget.Rows.Find(New Object() {Val(frmTarget.txtFacilityID.Text), Val(frmTarget.ComboYear.Text), frmTarget.ComboDisagregate.SelectedValue.ToString})

        If rowNew Is Nothing Then
            rowNew = tblPEPFARTarget.NewRow
            rowNew("URSID") = Val(frmTarget.txtFacilityID.Text)
            rowNew("FYear") = Val(frmTarget.ComboYear.Text)
            rowNew("IndicatorID") = frmTarget.ComboDisagregate.SelectedValue
            ' Val stores 0 for a value box that is empty or has no leading digits, and "12abc"
            ' becomes 12.
            rowNew("IndicatorValue") = Val(frmTarget.txtValue.Text)
            tblPEPFARTarget.Rows.Add(rowNew)
            MsgBox("Target record added successfully", MsgBoxStyle.Information, "Add Target")
        Else
            rowNew.BeginEdit()
            rowNew("URSID") = Val(frmTarget.txtFacilityID.Text)
            rowNew("FYear") = Val(frmTarget.ComboYear.Text)
            rowNew("IndicatorID") = frmTarget.ComboDisagregate.SelectedValue
            rowNew("IndicatorValue") = Val(frmTarget.txtValue.Text)
            rowNew.EndEdit()
            MsgBox("Target record edited successfully", MsgBoxStyle.Information, "Edit Target")
        End If
        ' ViewTarget reads the row again, so the value box shows what was just stored.
        ViewTarget()


    End Sub

    ''' <summary>
    ''' Shows the stored IndicatorValue for the selected key, or leaves the value box empty when no
    ''' row matches.
    ''' </summary>
    Public Sub ViewTarget()
        Dim tblPEPFARTarget As DataTable = Dataset_Target.Tables("tblPEPFARTarget")
        frmTarget.txtValue.Text = Nothing

        If frmTarget.ComboDisagregate.SelectedValue IsNot Nothing And frmTarget.txtFacilityID.Text IsNot Nothing And frmTarget.ComboYear.Text IsNot Nothing Then
            Dim rowNew As DataRow = tblPEPFARTarget.Rows.Find(New Object() {Val(frmTarget.txtFacilityID.Text), Val(frmTarget.ComboYear.Text), frmTarget.ComboDisagregate.SelectedValue.ToString})
            If rowNew Is Nothing Then
                'No Record Entered
            Else
                ' The column value is converted to text implicitly on assignment.
                frmTarget.txtValue.Text = rowNew("IndicatorValue")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Marks the matching target row as Deleted in Dataset_Target, and as in SaveTarget the
    ''' database itself is not touched here. ViewTarget then refreshes the value box.
    ''' </summary>
    Public Sub DeletetblTarget()

        Dim tblPEPFARTarget As DataTable = Dataset_Target.Tables("tblPEPFARTarget")

        ' These checks compare with Nothing, so empty boxes count as missing, whereas ViewTarget
        ' tests Text with IsNot Nothing.
        If frmTarget.txtFacilityID.Text <> Nothing And frmTarget.ComboYear.Text <> Nothing And frmTarget.ComboDisagregate.Text <> Nothing Then
            Dim rowNew As DataRow = tblPEPFARTarget.Rows.Find(New Object() {Val(frmTarget.txtFacilityID.Text), Val(frmTarget.ComboYear.Text), frmTarget.ComboDisagregate.SelectedValue.ToString})

            If rowNew Is Nothing Then
                MsgBox("No record to delete", MsgBoxStyle.Information, "Delete record")
                Exit Sub
            Else
                rowNew.Delete()
                MsgBox("Target record deleted successfully", MsgBoxStyle.Information, "Delete record")
                ViewTarget()
            End If

        Else
            MsgBox("Invalid command, Make sure you have selected the facility and reporting period", MsgBoxStyle.Critical, "Missing Identifiers")
        End If
    End Sub
End Module
