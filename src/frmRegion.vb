' Lets the user tick regions in a checkable list and returns them to the add-user form as a
' quoted, comma-separated list. Load fills the list from the in-memory region table, the check-all
' box sets every row at once, and OK writes the choice to the shared Regions variable and
' frmAddUser.txtRegion, then closes.
Option Explicit On
Imports System.Data.SqlClient
Public Class frmRegion
    Dim lSingleItem As ListViewItem
    Private Sub frmRegion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dr() As DataRow
        ' FilterRegions is spliced into a DataTable.Select IN expression, so it must already be a
        ' comma-separated list of quoted codes. Only regions in that list are offered.
        dr = Dataset_Facilities.Tables("tblRegion").Select("RegionCode In (" & FilterRegions & ")")

        listAccess.Clear()
        listAccess.View = View.Details
        listAccess.CheckBoxes = True
        listAccess.Columns.Add("Code", 100, HorizontalAlignment.Center)
        listAccess.Columns.Add("Region Name", 220, HorizontalAlignment.Left)

        For Each row As DataRow In dr
            lSingleItem = listAccess.Items.Add(Trim(row("RegionCode")))
            lSingleItem.SubItems.Add(row!RegName)
        Next
    End Sub

    Private Sub CheckAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAll.CheckedChanged
        If CheckAll.CheckState = CheckState.Checked Then
            For Each litem In listAccess.Items
                litem.Checked = True
            Next
        Else
            For Each litem In listAccess.Items
                litem.Checked = False
            Next
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Dim x As Integer
        For Each litem In listAccess.Items

            If litem.Checked = True Then
                ' The first checked item starts Regions over, and later ones are appended with
                ' embedded quotes doubled, so checking A and O'B gives 'A' , 'O''B'.
                If x = 0 Then
                    Regions = "'" & litem.Text.Replace("'", "''") & "'"
                Else
                    Regions = Regions & " , '" & litem.Text.Replace("'", "''") & "'"
                End If
                x = x + 1
            End If
        Next

        frmAddUser.txtRegion.Text = Regions
        Me.Close()
    End Sub
End Class
