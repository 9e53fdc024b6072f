' Backs the laboratory data-entry form. Keystrokes in its boxes are filtered by TrapKey or
' TrapKey0And1, and the reporting period label is rebuilt from quarter and year whenever a tab is
' selected. A timer ties each PT pass box to its test box and keeps the viral load totals current.
' The export buttons must run in order: Button3 writes the AllDataValue table to AllDataValue.xml,
' and Button2 then reads that file and copies its first table into a new Excel workbook.
Imports System.Data.SqlClient
Partial Public Class frmLab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all fourteen Lab boxes; the Boolean from TrapKey becomes e.Handled, so a
    ''' True result discards the typed character.
    ''' </summary>
    Private Sub Lab01_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Lab07.KeyPress, Lab01.KeyPress, Lab03.KeyPress, Lab04.KeyPress, Lab05.KeyPress, Lab06.KeyPress, Lab09.KeyPress, Lab10.KeyPress, Lab11.KeyPress, Lab12.KeyPress, Lab13.KeyPress, Lab02.KeyPress, Lab08.KeyPress, Lab14.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub
    ''' <summary>
    ''' Builds the reporting period text for the PT and ViralLoad tabs and enables TableLayoutPanel7
    ''' only when a period applies.
    ''' </summary>
    Private Sub APR()
        Dim dailyrecords As New Collection
        ' The panel is re-enabled first, so a panel disabled by an earlier Case Else becomes
        ' usable again on an empty period or a different tab.
        TableLayoutPanel7.Enabled = True
        If ComboQuater.Text = "" Or ComboYear.Text = "" Then
            LabelComments.Text = Nothing
            Exit Sub
        End If
        ' Other tabs just get an empty label and keep the panel enabled.
        If TabControl1.SelectedTab.Name = "PT" Or TabControl1.SelectedTab.Name = "ViralLoad" Then
            Select Case ComboQuater.Text
                Case "Mar"
                    LabelComments.Text = Nothing
                    ' With year "2020" this gives "SAPR 2020:  Test done from 01/Oct/2019 to
                    ' 31/Mar/2020", because Val turns the text into a number before one is
                    ' subtracted.
                    LabelComments.Text = "SAPR " & Val(ComboYear.Text) & ":  Test done from 01/Oct/" & Val(ComboYear.Text) - 1 & " to 31/Mar/" & Val(ComboYear.Text) - 0
                Case "Sep"
                    LabelComments.Text = Nothing
                    LabelComments.Text = "APR " & Val(ComboYear.Text) & ":  Test done from 01/Oct/" & Val(ComboYear.Text) - 1 & " to 30/Sep/" & Val(ComboYear.Text) - 0
                ' Any quarter other than Mar or Sep blanks out data entry for the period by
                ' disabling the panel.
                Case Else
                    LabelComments.Text = "This report is not required for the selected period"
                    TableLayoutPanel7.Enabled = False
            End Select
        Else
            LabelComments.Text = ""
        End If
    End Sub
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        APR()
    End Sub
    ''' <summary>
    ''' The PT test and pass boxes are filtered by TrapKey0And1 rather than TrapKey, matching the
    ''' Val(...) = 1 checks in Timer1_Tick.
    ''' </summary>
    Private Sub Capture_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PTTB_Pass.KeyPress, PTTB_test.KeyPress, PTCD4_Pass.KeyPress, PTCD4_Test.KeyPress, PTHIV_Pass.KeyPress, PTHIV_test.KeyPress
        e.Handled = TrapKey0And1(Asc(e.KeyChar))
    End Sub
    ''' <summary>
    ''' The age, sex and group boxes share TrapKey filtering, so a True result drops the key.
    ''' </summary>
    Private Sub Capture_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles TVTFBFeed.KeyPress, RVTFBFeed.KeyPress, TVSFBFeed.KeyPress, RVSFBfeed.KeyPress, TVTFPreg.KeyPress, RVTFPreg.KeyPress, TVSFPreg.KeyPress, RVSFPreg.KeyPress, TVTF50Plus.KeyPress, TVTM50Plus.KeyPress, RVTF50Plus.KeyPress, RVTM50Plus.KeyPress, TVSF50Plus.KeyPress, TVSM50Plus.KeyPress, RVSF50Plus.KeyPress, RVSM50Plus.KeyPress, TVTF45to49.KeyPress, TVTM45to49.KeyPress, RVTF45to49.KeyPress, RVTM45to49.KeyPress, TVSF45to49.KeyPress, TVSM45to49.KeyPress, RVSF45to49.KeyPress, RVSM45to49.KeyPress, TVTF40to44.KeyPress, TVTM40to44.KeyPress, RVTF40to44.KeyPress, RVTM40to44.KeyPress, TVSF40to44.KeyPress, TVSM40to44.KeyPress, RVSF40to44.KeyPress, RVSM40to44.KeyPress, TVTF35to39.KeyPress, TVTM35to39.KeyPress, RVTF35to39.KeyPress, RVTM35to39.KeyPress, TVSF35to39.KeyPress, TVSM35to39.KeyPress, RVSF35to39.KeyPress, RVSM35to39.KeyPress, TVTF30to34.KeyPress, TVTM30to34.KeyPress, RVTF30to34.KeyPress, RVTM30to34.KeyPress, TVSF30to34.KeyPress, TVSM30to34.KeyPress, RVSF30to34.KeyPress, RVSM30to34.KeyPress, TVTM25to29.KeyPress, TVTF25to29.KeyPress, RVTF25to29.KeyPress, RVTM25to29.KeyPress, TVSF25to29.KeyPress, TVSM25to29.KeyPress, RVSF25to29.KeyPress, RVSM25to29.KeyPress, TVTM20to24.KeyPress, TVTF20to24.KeyPress, RVTF20to24.KeyPress, RVTM20to24.KeyPress, TVSF20to24.KeyPress, TVSM20to24.KeyPress, RVSF20to24.KeyPress, RVSM20to24.KeyPress, TVTM15to19.KeyPress, TVTF15to19.KeyPress, RVTF15to19.KeyPress, RVTM15to19.KeyPress, TVSF15to19.KeyPress, TVSM15to19.KeyPress, RVSF15to19.KeyPress, RVSM15to19.KeyPress, TVTM10to14.KeyPress, TVTF10to14.KeyPress, RVTF10to14.KeyPress, RVTM10to14.KeyPress, TVSF10to14.KeyPress, TVSM10to14.KeyPress, RVSF10to14.KeyPress, RVSM10to14.KeyPress, TVTF5to9.KeyPress, TVTM5to9.KeyPress, RVTF5to9.KeyPress, RVTM5to9.KeyPress, TVSF5to9.KeyPress, TVSM5to9.KeyPress, RVSF5to9.KeyPress, RVSM5to9.KeyPress, TVTM1to4.KeyPress, TVTF1to4.KeyPress, RVTF1to4.KeyPress, RVTM1to4.KeyPress, TVSF1to4.KeyPress, TVSM1to4.KeyPress, RVSF1to4.KeyPress, RVSM1to4.KeyPress, TVTFLT1.KeyPress, TVTMLT1.KeyPress, RVTFLT1.KeyPress, RVTMLT1.KeyPress, TVSFLT1.KeyPress, TVSMLT1.KeyPress, RVSFLT1.KeyPress, RVSMLT1.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub
    ''' <summary>
    ''' Runs on every tick, so the enable states and totals follow edits without any TextChanged
    ''' handling.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' A pass box is usable only while its test box holds exactly 1; any other value clears the
        ' pass box so no stale pass figure stays behind.
        If Val(PTHIV_test.Text) = 1 Then
            PTHIV_Pass.Enabled = True
        Else
            PTHIV_Pass.Text = Nothing
            PTHIV_Pass.Enabled = False
        End If
        If Val(PTCD4_Test.Text) = 1 Then
            PTCD4_Pass.Enabled = True
        Else
            PTCD4_Pass.Text = Nothing
            PTCD4_Pass.Enabled = False
        End If
        If Val(PTTB_test.Text) = 1 Then
            PTTB_Pass.Enabled = True
        Else
            PTTB_Pass.Text = Nothing
            PTTB_Pass.Enabled = False
        End If


        ' Val reads an empty box as 0, so with VSMLT1 "2", VSM1to4 "3" and the rest empty,
        ' VSMTotal becomes "5".
        VSMTotal.Text = Val(VSMLT1.Text) + Val(VSM1to4.Text) + Val(VSM5to14.Text) + Val(VSM15to19.Text) + Val(VSM20Plus.Text)
        VSFTotal.Text = Val(VSFLT1.Text) + Val(VSF1to4.Text) + Val(VSF5to14.Text) + Val(VSF15to19.Text) + Val(VSF20Plus.Text)
        VTMTotal.Text = Val(VTMLT1.Text) + Val(VTM1to4.Text) + Val(VTM5to14.Text) + Val(VTM15to19.Text) + Val(VTM20Plus.Text)
        VTFTotal.Text = Val(VTFLT1.Text) + Val(VTF1to4.Text) + Val(VTF5to14.Text) + Val(VTF15to19.Text) + Val(VTF20Plus.Text)
        ' The grand totals read the sex totals written just above, so these two lines must stay
        ' after them within the same tick.
        VSTotal.Text = Val(VSMTotal.Text) + Val(VSFTotal.Text)
        VTTotal.Text = Val(VTMTotal.Text) + Val(VTFTotal.Text)

    End Sub

    Private Sub frmLab_Load(sender As Object, e As EventArgs)

    End Sub
    Private Sub VSM15to19_TextChanged(sender As Object, e As EventArgs) Handles VSM15to19.TextChanged

    End Sub
    Private Sub VSMLT1_TextChanged(sender As Object, e As EventArgs) Handles VSMLT1.TextChanged

    End Sub
    Private Sub VSMLT1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VSPreg.KeyPress, VSRM.KeyPress, VSF20Plus.KeyPress, VTBreast.KeyPress, VSF15to19.KeyPress, VTPreg.KeyPress, VSMLT1.KeyPress, VTF20Plus.KeyPress, VTF15to19.KeyPress, VTTarg.KeyPress, VTM1to4.KeyPress, VTMLT1.KeyPress, VTFLT1.KeyPress, VTF1to4.KeyPress, VTF5to14.KeyPress, VTM5to14.KeyPress, VTM20Plus.KeyPress, VTM15to19.KeyPress, VSF1to4.KeyPress, VSF5to14.KeyPress, VSFLT1.KeyPress, VSM20Plus.KeyPress, VSM15to19.KeyPress, VSM5to14.KeyPress, VSM1to4.KeyPress, VSBreast.KeyPress, VSTarg.KeyPress, VTRM.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub RVSLT1_TextChanged(sender As Object, e As EventArgs) Handles RVSLT1.TextChanged

    End Sub
    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        AddHVL()

    End Sub
    ''' <summary>
    ''' Runs GetConnectionString, then FillID, then fills ComboPatients using txtFacilityID1, in
    ''' that order.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GetConnectionString()
        FillID()
        FillComboboxPatientid(ComboPatients, txtFacilityID1)
    End Sub
    Private Sub Lab01_TextChanged(sender As Object, e As EventArgs) Handles Lab01.TextChanged

    End Sub


    ''' <summary>
    ''' Reads AllDataValue.xml, which exists only after Button3 has run, and copies each row of its
    ''' first table into the first sheet of a new workbook.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim missing As Object = Reflection.Missing.Value
        Dim ExcelApp As Microsoft.Office.Interop.Excel.Application
        Dim newExcelDoc As Microsoft.Office.Interop.Excel.Workbook
        Dim newWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim myDataSet As New DataSet()
        ' CreateObject starts a separate Excel process through COM; that process is closed by the
        ' Quit and release calls at the end.
        ExcelApp = CreateObject("Excel.Application")
        newExcelDoc = ExcelApp.Workbooks.Add(missing)
        newWorkSheet = newExcelDoc.Sheets("sheet1")
        Using reader As System.Xml.XmlReader = System.Xml.XmlReader.Create("AllDataValue.xml", New System.Xml.XmlReaderSettings())

            'reading data to be Excel
            myDataSet.ReadXml(reader)
        End Using

        Dim r, c As Integer
        For r = 0 To myDataSet.Tables(0).Rows.Count - 1

            For c = 0 To myDataSet.Tables(0).Columns.Count - 1

                'Creating to excel Cells
                newWorkSheet.Cells(r + 1, c + 1) = myDataSet.Tables(0).Rows(r).Item(c)
            Next
            ' Shows the current row index against the last index, for example "0/9" through "9/9"
            ' for ten rows.
            Label118.Text = r & "/" & myDataSet.Tables(0).Rows.Count - 1
            ' Refresh repaints the label at once, because the loop keeps the UI thread busy.
            Label118.Refresh()
        Next
        'saving excel file
        newWorkSheet.SaveAs("xml2excel.xlsx")

        newExcelDoc.Close()
        ExcelApp.Quit()
        releaseObject(ExcelApp)
        releaseObject(newExcelDoc)
        releaseObject(newWorkSheet)
    End Sub
    ''' <summary>
    ''' Releases a COM wrapper, and any exception from the release is swallowed so the later
    ''' releases still run.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' In Finally, so a collection runs whether or not the release failed.
            GC.Collect()
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Clearing first matters because Fill appends rows, and a second click would otherwise
        ' write each record twice.
        Dataset_AllDataValue.Clear()
        Dim MySQL As String = "SELECT * FROM AllDataValue "
        Dim DA_AllDataValue As New SqlDataAdapter(MySQL, HSESDB)
        DA_AllDataValue.Fill(Dataset_AllDataValue, "AllDataValue")
        Dim mydata As DataTable = Dataset_AllDataValue.Tables("AllDataValue")
        ' Writes the whole dataset to AllDataValue.xml, the file that Button2 reads.
        Dataset_AllDataValue.WriteXml("AllDataValue.xml")
        MsgBox("Done")

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' ShowDialog is modal, so this form waits until frmPresentation closes.
        frmPresentation.ShowDialog()
    End Sub
End Class
