' Sets the form up on load at its first step, region selection: only the region list and checkbox
' show, Previous is off and Next is on.
Imports MySql.Data.MySqlClient
Imports Microsoft.SharePoint.Client
Imports System.Drawing.Drawing2D
Imports System.Security

Partial Public Class frmImportExport
    Inherits System.Windows.Forms.Form

    Private Sub frmImportExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The cmdLive button is shown only when ClickOption is exactly "NewPivotTable".
        If ClickOption = "NewPivotTable" Then
            cmdLive.Visible = True
        Else
            cmdLive.Visible = False

        End If

        FillListRegion(ListRegion)
        ListRegion.Visible = True
        ListDistricts.Visible = False
        ListFacility.Visible = False
        ListPOS.Visible = False
        ListProgram.Visible = False
        cmdPrevious.Enabled = False
        cmdNext.Enabled = True
        CheckRegion.Visible = True
        CheckDistrict.Visible = False
        CheckFacility.Visible = False
        ' Of the hidden checkboxes, only CheckFacility is also cleared.
        CheckFacility.Checked = False
        CheckPOS.Visible = False
        CheckProgram.Visible = False
        Label1.Text = "Select Region"
        ListviewFillOption()
    End Sub

End Class
