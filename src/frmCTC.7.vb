' Target_Pivot turns each row of source table 11 into several AllData1 records: one per non-null
' column, holding that column's name and value and the row's URSID, with the same ReportPeriod and
' POS for every record. The other handlers are thin: a maturity-combo change reloads
' TableLayoutPanel15 through ViewData, the timer recomputes totals and the print button passes
' Panel1 to cmdPrintPage.
Imports System.Drawing.Drawing2D
Imports Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Security.Policy

Partial Public Class frmCTC
    Inherits System.Windows.Forms.Form

    Public Sub Target_Pivot()

        Dim oSrcCnn As New ADODB.Connection
        Dim oSrcRs As ADODB.Recordset
        Dim VSrcRs As ADODB.Recordset
        Dim SrcSQL As String
        Dim ViewData As String
        Dim Blnsuccess As Boolean

        SrcSQL = "SELECT * From 11"
        ViewData = "SELECT * from AllData1"

        If ConnectDatabase2(oSrcCnn, DBPathsourceFileName) = False Then
            MsgBox("Error: Connecting Database", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Wrong database")
            Exit Sub
        End If

        Blnsuccess = ConnectRS(oSrcCnn, oSrcRs, SrcSQL, True)
        ' And, not AndAlso, so the second recordset is opened even when the first fails; the flag
        ' stays true only if both open.
        Blnsuccess = Blnsuccess And ConnectRS(oSrcCnn, VSrcRs, ViewData, True)
        ' AndAlso keeps RecordCount from being read on a recordset that failed to open.
        If Blnsuccess AndAlso oSrcRs.RecordCount > 0 Then
            oSrcRs.MoveFirst()

            While Not oSrcRs.EOF
                Dim Index As Integer
                ' Starting at 1 skips field 0; a source row with three non-null columns after it
                ' yields three AllData1 records that share its URSID.
                For Index = 1 To oSrcRs.Fields.Count - 1
                    If Not IsDBNull(oSrcRs.Fields(Index).Value) Then
                        VSrcRs.AddNew()
                        VSrcRs.Fields("URSID").Value = oSrcRs.Fields("URSID").Value
                        VSrcRs.Fields("ReportPeriod").Value = 2276
                        VSrcRs.Fields("POS").Value = 74
                        ' The source column name becomes the IndicatorID, which turns the wide row
                        ' into long form.
                        VSrcRs.Fields("IndicatorID").Value = oSrcRs.Fields(Index).Name
                        VSrcRs.Fields("value").Value = oSrcRs.Fields(Index).Value
                        VSrcRs.Update()
                    End If
                Next
                oSrcRs.MoveNext()
            End While
        End If

        '------clear memory
        If oSrcRs IsNot Nothing AndAlso oSrcRs.State = ADODB.ObjectStateEnum.adStateOpen Then oSrcRs.Close()
        If VSrcRs IsNot Nothing AndAlso VSrcRs.State = ADODB.ObjectStateEnum.adStateOpen Then VSrcRs.Close()
        If oSrcCnn.State = ADODB.ObjectStateEnum.adStateOpen Then oSrcCnn.Close()
        oSrcRs = Nothing
        VSrcRs = Nothing
        SrcSQL = "" : ViewData = ""
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub RVTF25to29_TextChanged(sender As Object, e As EventArgs) Handles Den_F25to29.TextChanged
    End Sub

    Private Sub Retention_Click(sender As Object, e As EventArgs) Handles Retention.Click

    End Sub
    Private Sub ComboARTMaturity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboARTMaturity.SelectedIndexChanged
        ViewData(TableLayoutPanel15, CInt(ComboARTMaturity.SelectedValue), txtFacilityID, ComboQuater, ComboYear)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The totals follow the entry boxes on every tick, as on frmLab.
        SumCTC()
    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        cmdPrintPage(Panel1, -10, -10, Panel1.Width, Panel1.Height)
    End Sub

    ''' <summary>
    ''' The values are distinct powers of two, so several options can be OR'd into one flag value.
    ''' </summary>
    Private Enum EDrawingOptions As Integer
        PRF_CHECKVISIBLE = 1
        PRF_NONCLIENT = 2
        PRF_CLIENT = 4
        PRF_ERASEBKGND = 8
        PRF_CHILDREN = 16
        PRF_OWNED = 32
    End Enum
End Class
