Partial Public Class frmHTC_New
    Inherits System.Windows.Forms.Form

    '**********************************************COMBO LOCATION CHANGE!!!****************************************************
    Private Sub ComboFacility_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFacility.SelectedIndexChanged

    End Sub

End Class
