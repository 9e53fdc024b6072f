''' <summary>
''' Lets the user tick districts from the selected regions and, on OK, stores the ticked district
''' codes in Districts as a quoted, comma-separated list; Cancel closes without changing it.
''' </summary>
Public Class frmDistrict
    Private lSingleItem As ListViewItem

    Private Sub frmDistrict_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both text values are pasted into the filter expression, so each must already be a comma
        ' list valid in DataTable.Select syntax, for example '01','02'.
        Dim dtr As DataRow() = Dataset_Facilities.Tables("tblDistrict").Select("RegionCode In (" & frmAddUser.txtRegion.Text & ") and DistrictCode In (" & FilterDistricts & ")")
        ' Clear removes columns as well as items, so the columns are added again below.
        listAccess.Clear()

        listAccess.View = View.Details
        listAccess.CheckBoxes = True

        listAccess.Columns.Add("Code", 100, HorizontalAlignment.Center)
        listAccess.Columns.Add("District Name", 220, HorizontalAlignment.Left)

        For Each row In dtr
            ' Trim strips padding from the code, so the quoted list built in cmdOk_Click holds
            ' only the code itself.
            lSingleItem = listAccess.Items.Add(Trim(row.Item("DistrictCode")))

            lSingleItem.SubItems.Add(row.Item("DisName"))
        Next

    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Dim iLng As Integer
        For Each item In listAccess.Items
            If item.Checked = True Then
                ' With A1 and B2 ticked the result is 'A1' , 'B2'; if nothing is ticked, Districts
                ' keeps its earlier value.
                If iLng = 0 Then
                    Districts = "'" & item.Text & "'"
                Else
                    Districts = Districts & " , '" & item.Text & "'"
                End If
                iLng = iLng + 1
            End If
        Next
        Me.Close()
    End Sub

    Private Sub CheckAll_CheckedChanged(sender As Object, e As EventArgs) Handles CheckAll.CheckedChanged
        If CheckAll.CheckState = CheckState.Checked Then
            For Each Item In listAccess.Items

                Item.Checked = True

            Next
        Else
            For Each Item In listAccess.Items

                Item.Checked = False

            Next
        End If
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
