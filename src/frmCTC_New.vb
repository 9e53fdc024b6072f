' Partial definition of the frmCTC_New form that attaches handlers to M10to14N_17 text changes and
' ComboDistrict selection changes.
Partial Public Class frmCTC_New
    Inherits System.Windows.Forms.Form

    Private Sub TextBox57_TextChanged(sender As Object, e As EventArgs) Handles M10to14N_17.TextChanged

    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged

    End Sub

End Class
