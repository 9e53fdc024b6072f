''' <summary>
''' Gets a staff choice from the frmViewStaff dialog. On Print it sets PrintTAFoption to "Many",
''' opens frmReportViewer and closes, but refuses while StaffID is still Nothing.
''' </summary>
Public Class frmTAFcriteria

    Private Sub cmdStaff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStaff.Click
        frmViewStaff.ShowDialog()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' frmReportViewer reads StaffID and Date1/Date2 (yyyy.MM.dd, style 102).
        If StaffID = Nothing Then
            MsgBox("Select the staff whose TAFs are to be printed", MsgBoxStyle.Critical, "Print TAFs")
            Exit Sub
        End If
        PrintTAFoption = "Many"
        frmReportViewer.Show()
        Me.Close()
    End Sub
End Class
