''' <summary>
''' Lists staff through FillListStaff on load and again whenever CheckAllStaff changes. OK rebuilds
''' the shared StaffID and StaffName from the checked rows, leaving both Nothing if none is checked,
''' then writes the names to frmTAF.AccompaniedBy and closes. Cancel closes without changing them.
''' </summary>
Public Class frmViewStaff

    Private Sub frmViewStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillListStaff(ListStaff)
    End Sub

    Private Sub CheckAllStaff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAllStaff.CheckedChanged
        FillListStaff(ListStaff)
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Checked staff become "'12' , '15'" in StaffID (trip report AccompaniedBy, batch TAF print).
        StaffID = Nothing
        StaffName = Nothing
        For Each item As ListViewItem In ListStaff.Items
            If item.Checked = True Then
                If StaffID = Nothing Then
                    ' Quotes inside an ID are doubled, so a'b becomes 'a''b'.
                    StaffID = "'" & item.Text.Replace("'", "''") & "'"
                    StaffName = item.SubItems(1).Text
                Else
                    StaffID = StaffID & " , '" & item.Text.Replace("'", "''") & "'"
                    StaffName = StaffName & ", " & item.SubItems(1).Text
                End If
            End If
        Next
        ' When nothing is checked StaffName is Nothing, which leaves this box empty.
        frmTAF.AccompaniedBy.Text = StaffName
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
