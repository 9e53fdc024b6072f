' Shows and edits the points of service linked to a facility. Picking a region, then a district,
' then a facility fills each next combo box in turn, and picking the facility loads its points of
' service into the list view. The hidden ID text boxes carry the selected keys between these
' handlers. Adding a point of service reloads that facility's rows, then inserts a new row or
' updates the matching one.
Imports System.Data.SqlClient

Public Class frmSiteSencus
    Dim lSingleItem As ListViewItem
    ''' <summary>
    ''' Both datasets live as long as the form and are cleared before each fill, so rows from an
    ''' earlier facility never pile up.
    ''' </summary>
    Dim Dataset_Facilities2 As New DataSet()
    Dim dataset_POS As New DataSet()
    Sub FillListView(ByVal ListView1 As ListView)
        Dataset_Facilities2.Clear()
        ' Val turns the facility text into a number, so "" becomes 0 and "12abc" becomes 12.
        Dim sql As String = "SELECT tblPOS_Definition.POSID, tblPOS_Definition.Report, tblHTC_POS.URS_ID FROM tblHTC_POS INNER JOIN tblPOS_Definition ON tblHTC_POS.POS1 = tblPOS_Definition.POSID WHERE  (tblHTC_POS.URS_ID = (" & Val(txtFacilityID.Text) & "))"
        Dim da As SqlDataAdapter
        da = New SqlDataAdapter(sql, HSESDB)
        da.FillSchema(Dataset_Facilities2, SchemaType.Source, "tblPOS")
        da.Fill(Dataset_Facilities2, "tblPOS")
        Dim dt_Category As DataTable = Dataset_Facilities2.Tables("tblPOS")
        Dim dr_Category As DataRow
        Dim dr() As DataRow = Dataset_Facilities2.Tables("tblPOS").Select()
        ' Clear removes both items and columns, so the two columns must be added again on every
        ' call.
        ListView1.Clear()
        ListView1.View = View.Details
        ListView1.Columns.Add("POSID", 60, HorizontalAlignment.Left)
        ListView1.Columns.Add("POS Name", 200, HorizontalAlignment.Left)
        For Each dr_Category In dr
            ' Rows with a null POSID are skipped and get no list entry.
            If Not IsDBNull(dr_Category.Item("POSID")) Then
                lSingleItem = ListView1.Items.Add(Trim(dr_Category.Item("POSID")))
                lSingleItem.SubItems.Add(dr_Category.Item("Report"))
            End If
        Next
    End Sub
    Private Sub frmSiteSencus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillComboboxPOS_AllProgram(ComboProgram)
    End Sub
    Private Sub ComboRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing
        ' The district list is filled only once frmLoaded is True; before that, the IDs are just
        ' reset.
        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
        End If
    End Sub
    Private Sub ComboDistrict_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' In VB a string compared with Nothing is treated as "", so this branch runs only when a
        ' district name is shown.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            FillComboboxFacilityALL_CTC(ComboFacility, txtRegionID.Text, txtDistrictID.Text)
        End If
    End Sub
    Private Sub ComboFacility_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFacility.SelectedIndexChanged

        txtFacilityID.Text = Nothing
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            FillListView(ListView1)
        End If
    End Sub

    Private Sub cmdAddPOS_Click(sender As Object, e As EventArgs) Handles cmdAddPOS.Click
        If ComboPOS.Text = "" Or ComboFacility.Text = "" Or ComboDistrict.Text = "" Then
            MsgBox("You have not yet selected Point of service to add")
            Exit Sub
        End If

        dataset_POS.Clear()
        Dim sql_pos As String = "SELECT * FROM tblHTC_POS where URS_ID IN (" & Val(txtFacilityID.Text) & ")"
        Dim da_pos = New SqlDataAdapter(sql_pos, HSESDB)
        ' FillSchema copies the table's primary key, which Rows.Find below needs; Find matches
        ' only if that key is facility ID then POS ID, in that order.
        da_pos.FillSchema(dataset_POS, SchemaType.Source, "tblHTC_POS")
        da_pos.Fill(dataset_POS, "tblHTC_POS")
        Dim builder_pos = New SqlCommandBuilder(da_pos)
        ' With OverwriteChanges, the generated UPDATE matches the row by key alone, so other
        ' column values in the database are not checked.
        builder_pos.ConflictOption = ConflictOption.OverwriteChanges

        Dim pos As DataTable
        pos = dataset_POS.Tables("tblHTC_POS")
        Dim rsPOS As DataRow
        rsPOS = pos.Rows.Find(New Object() {Val(txtFacilityID.Text), Val(ComboPOS.SelectedValue)})
        Dim msgPOS As String
        If rsPOS Is Nothing Then
            rsPOS = pos.NewRow()
            rsPOS("URS_ID") = ComboFacility.SelectedValue
            rsPOS("POS1") = ComboPOS.SelectedValue
            rsPOS("POS2") = ComboProgram.SelectedValue
            pos.Rows.Add(rsPOS)
            msgPOS = "POS successfully added"
        Else
            ' An existing row gets the same keys back, so only POS2, the program, really changes.
            rsPOS.BeginEdit()
            rsPOS("URS_ID") = ComboFacility.SelectedValue
            rsPOS("POS1") = ComboPOS.SelectedValue
            rsPOS("POS2") = ComboProgram.SelectedValue
            rsPOS.EndEdit()
            msgPOS = "POS successfully edited"
        End If
        Try
            ' Update sends a newly added row as an INSERT and an edited row as an UPDATE.
            da_pos.Update(dataset_POS, "tblHTC_POS")
            MsgBox(msgPOS)
        Catch ex As Exception
            MsgBox("POS could not be saved: " & ex.Message)
        End Try

    End Sub

    Private Sub ComboProgram_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProgram.SelectedIndexChanged
        ' The POS combo is refilled only when both a program and a facility are selected.
        If ComboProgram.Text <> Nothing And ComboFacility.Text <> Nothing Then
            FillComboboxPOSCriteria(ComboProgram, ComboPOS)
        End If
    End Sub
End Class
