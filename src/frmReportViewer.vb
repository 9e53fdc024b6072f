' Fills a Crystal Reports travel authorisation (TAF) report from SQL Server and shows it in the
' viewer. PrintTAFoption chooses the query: Single fetches one TAF for the traveller picked on
' frmTAF, and Many fetches TAFs for several staff IDs within the date range on frmTAFcriteria.
' Each query joins tblUser four times to turn the traveller ID and three approver IDs into full
' names. The SQL text is built first and parameters are bound afterwards, so their names must
' match.
Option Explicit On
Imports System.Data.SqlClient

Public Class frmReportViewer

    Private Sub frmReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim rpt As CrystalReport1 = New CrystalReport1
        Dim ds As DataSetTAF = New DataSetTAF
        Dim dst As New DataSet
        Dim qry As String
        Dim staffIds As New List(Of String)
        If PrintTAFoption = "Single" Then
            ' Val makes the selected traveller a number, so a non-numeric value becomes 0.
            qry = "SELECT dbo.tblTAF.*, dbo.tblUser.FullName AS TravellerName, tblUser_1.FullName AS ISName1, tblUser_2.FullName AS DPName1, tblUser_3.FullName AS EDName1 FROM  dbo.tblTAF LEFT JOIN dbo.tblUser AS tblUser_2 ON (tblUser_2.StaffID = dbo.tblTAF.DPName) LEFT JOIN dbo.tblUser AS tblUser_3 ON (dbo.tblTAF.EDName = tblUser_3.StaffID) LEFT JOIN dbo.tblUser AS tblUser_1 ON (dbo.tblTAF.ISName = tblUser_1.StaffID) LEFT JOIN dbo.tblUser ON (dbo.tblTAF.StaffID = dbo.tblUser.StaffID) where tblTAF.StaffID=" & Val(frmTAF.NameofTraveller.SelectedValue) & " and TAFID=@TAFID"

        ElseIf PrintTAFoption = "Many" Then
            Dim staffParams As String = ""
            ' Each comma token is trimmed, loses its outer quotes and has doubled quotes undone,
            ' then gets its own numbered parameter. For example, '12', 'O''B' binds @StaffID0=12
            ' and @StaffID1=O'B. A null StaffID yields one empty parameter.
            For Each token As String In If(StaffID, "").Split(","c)
                Dim v As String = token.Trim()
                If v.Length >= 2 AndAlso v.StartsWith("'") AndAlso v.EndsWith("'") Then
                    v = v.Substring(1, v.Length - 2).Replace("''", "'")
                End If
                If staffIds.Count > 0 Then staffParams &= ", "
                staffParams &= "@StaffID" & staffIds.Count
                staffIds.Add(v)
            Next
            qry = "SELECT dbo.tblTAF.*, dbo.tblUser.FullName AS TravellerName, tblUser_1.FullName AS ISName1, tblUser_2.FullName AS DPName1, tblUser_3.FullName AS EDName1 FROM  dbo.tblTAF LEFT JOIN dbo.tblUser AS tblUser_2 ON (tblUser_2.StaffID = dbo.tblTAF.DPName) LEFT JOIN dbo.tblUser AS tblUser_3 ON (dbo.tblTAF.EDName = tblUser_3.StaffID) LEFT JOIN dbo.tblUser AS tblUser_1 ON (dbo.tblTAF.ISName = tblUser_1.StaffID) LEFT JOIN dbo.tblUser ON (dbo.tblTAF.StaffID = dbo.tblUser.StaffID)WHERE  tblTAF.StaffID IN (" & staffParams & ") AND  (DepatureDate >= CONVERT(DATE, @Date1, 102)) AND (ReturnDate <= CONVERT(DATE, @Date2, 102))"
        End If


        rpt.ReadRecords()

        Dim da As SqlDataAdapter = New SqlDataAdapter(qry, HSESDB)
        If PrintTAFoption = "Single" Then
            da.SelectCommand.Parameters.AddWithValue("@TAFID", frmTAF.TAFID.Text)
        ElseIf PrintTAFoption = "Many" Then
            For i As Integer = 0 To staffIds.Count - 1
                da.SelectCommand.Parameters.AddWithValue("@StaffID" & i, staffIds(i))
            Next
            ' The date text is passed as entered, and CONVERT style 102 reads it as yyyy.mm.dd.
            da.SelectCommand.Parameters.AddWithValue("@Date1", frmTAFcriteria.Date1.Text)
            da.SelectCommand.Parameters.AddWithValue("@Date2", frmTAFcriteria.Date2.Text)
        End If

        ' The table name must match the typed dataset table that the report is bound to.
        da.Fill(ds, "DatatableTAF")

        rpt.SetDataSource(ds)

        CrystalReportViewer1.ReportSource = rpt
    End Sub
End Class
