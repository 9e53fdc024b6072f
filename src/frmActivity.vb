''' <summary>
''' Collects the checked rows of ListActivities into two shared values: a comma list of the IDs from
''' the first column, and a ", "-joined list of the names from the second. It shows the names in
''' frmTAF's activity box and closes. When nothing is checked, both values stay Nothing.
''' </summary>
Public Class frmActivity

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Checked IDs become "1,3" for tblTAFReport.Activity (read back with ID IN (...)).
        ActivityID = Nothing
        ActivityName = Nothing
        For Each item As ListViewItem In ListActivities.Items
            If item.Checked = True Then
                If ActivityID = Nothing Then
                    ActivityID = item.Text
                    ActivityName = item.SubItems(1).Text
                Else
                    ActivityID = ActivityID & "," & item.Text
                    ActivityName = ActivityName & ", " & item.SubItems(1).Text
                End If
            End If
        Next
        frmTAF.txtActivity.Text = ActivityName
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
