' Fills the form's two checkbox list views from tables already loaded in Dataset_Facilities.
' FillIndicator puts indicator rows into ListProgram, and fillPOS then reads which of those rows
' are checked to load matching point-of-service rows into ListPOS. FillPOSVariables,
' FillCDCQuarterly and FillWardName load other row sets into ListPOS instead, so whichever ran
' last decides what ListPOS shows. Each fill clears its list view first and rebuilds its columns,
' and each row becomes one item through the shared lSingleItem field.
Imports MySql.Data.MySqlClient
Imports System
Imports Microsoft.SharePoint.Client
Partial Public Class frmImportExport
    Inherits System.Windows.Forms.Form

    Private Sub fillPOS()


        ' For the DataTable, CDCReport and Graph options the method does nothing, so ListPOS keeps
        ' whatever it last showed.
        If ClickOption <> "DataTable" And ClickOption <> "CDCReport" And ClickOption <> "Graph" Then

            ' Only rows with no SubPOS are taken, one array per program, selected before the loop
            ' so each program's rows are queried once even if several items are checked.
            Dim rPOSHTS_1 As DataRow() = Dataset_Facilities.Tables("tblPOS_Def").Select("SubPOS is Null and Program IN ('HTS')")
            Dim rPOSHTS_2 As DataRow() = Dataset_Facilities.Tables("tblPOS_Def").Select("SubPOS is Null and Program IN ('HTS_SELF')")
            Dim rPOSPrep As DataRow() = Dataset_Facilities.Tables("tblPOS_Def").Select("SubPOS is Null and Program IN ('PrEP')")
            Dim rPOSCohort As DataRow() = Dataset_Facilities.Tables("tblPOS_Def").Select("SubPOS is Null and Program IN ('Cohort')")
            Dim rPOSCovid19 As DataRow() = Dataset_Facilities.Tables("tblPOS_Def").Select("SubPOS is Null and Program IN ('Covid19')")

            ' Clear removes columns as well as items, so adding the three columns again on every
            ' call does not pile them up.
            ListPOS.Clear()
            ListPOS.CheckBoxes = True
            ListPOS.View = View.Details
            ListPOS.Columns.Add("POS_ID", 70, HorizontalAlignment.Center)
            ListPOS.Columns.Add("POS_Name", 100, HorizontalAlignment.Left)
            ListPOS.Columns.Add("Program", 100, HorizontalAlignment.Left)

            ' Checked items add their rows in ListProgram order; for example, with items 25 and 29
            ' checked, the HTS rows come first and the PrEP rows after them. Item text 25 maps to
            ' HTS, 28 to HTS_SELF, 29 to PrEP, 26 to Cohort and 77 to Covid19; a checked item with
            ' any other text adds nothing.
            For Each item In ListProgram.Items
                If item.Checked = True Then
                    If item.text = 25 Then
                        For Each r As DataRow In rPOSHTS_1

                            ' The trimmed POSID becomes the item text, with Report and Program as
                            ' its two sub-items to fill the three columns above.
                            lSingleItem = ListPOS.Items.Add(Trim(r("POSID")))
                            lSingleItem.SubItems.Add(r("Report"))
                            lSingleItem.SubItems.Add(r("Program"))
                        Next
                    ElseIf item.text = 28 Then
                        For Each r As DataRow In rPOSHTS_2

                            lSingleItem = ListPOS.Items.Add(Trim(r("POSID")))
                            lSingleItem.SubItems.Add(r("Report"))
                            lSingleItem.SubItems.Add(r("Program"))
                        Next
                    ElseIf item.text = 29 Then
                        For Each r As DataRow In rPOSPrep

                            lSingleItem = ListPOS.Items.Add(Trim(r("POSID")))
                            lSingleItem.SubItems.Add(r("Report"))
                            lSingleItem.SubItems.Add(r("Program"))
                        Next
                    ElseIf item.text = 26 Then
                        For Each r As DataRow In rPOSCohort

                            lSingleItem = ListPOS.Items.Add(Trim(r("POSID")))
                            lSingleItem.SubItems.Add(r("Report"))
                            lSingleItem.SubItems.Add(r("Program"))
                        Next
                    ElseIf item.text = 77 Then
                        For Each r As DataRow In rPOSCovid19

                            lSingleItem = ListPOS.Items.Add(Trim(r("POSID")))
                            lSingleItem.SubItems.Add(r("Report"))
                            lSingleItem.SubItems.Add(r("Program"))
                        Next
                    End If
                End If
            Next

        End If
    End Sub
    ''' <summary>
    ''' Loads every tblIndicators row, unfiltered, into ListProgram, whose checked items fillPOS
    ''' later reads by their IndicatorID text.
    ''' </summary>
    Private Sub FillIndicator()
        ListProgram.Clear()
        ListProgram.CheckBoxes = True
        ListProgram.View = View.Details
        ListProgram.Columns.Add("IndicatorID", 70, HorizontalAlignment.Center)
        ListProgram.Columns.Add("IndicatorName", 120, HorizontalAlignment.Left)
        ListProgram.Columns.Add("IndicatorDecription", 200, HorizontalAlignment.Left)
        Dim rIndicators As DataRow() = Dataset_Facilities.Tables("tblIndicators").Select()

        For Each r As DataRow In rIndicators

            lSingleItem = ListProgram.Items.Add(Trim(r("IndicatorID")))
            lSingleItem.SubItems.Add(r("IndicatorName"))
            lSingleItem.SubItems.Add(r("IndicatorDecription"))
        Next
    End Sub
    ''' <summary>
    ''' Lists every tblVariables row in ListPOS by trimmed ID and name, replacing any POS or
    ''' indicator rows shown before.
    ''' </summary>
    Private Sub FillPOSVariables()
        ListPOS.Clear()
        ListPOS.CheckBoxes = True
        ListPOS.View = View.Details
        ListPOS.Columns.Add("VariableID", 70, HorizontalAlignment.Center)
        ListPOS.Columns.Add("VariableName", 120, HorizontalAlignment.Left)
        Dim rVariables As DataRow() = Dataset_Facilities.Tables("tblVariables").Select()

        For Each r As DataRow In rVariables

            lSingleItem = ListPOS.Items.Add(Trim(r("VariableID")))
            lSingleItem.SubItems.Add(r("VariableName"))

        Next

    End Sub

    Private Sub FillCDCQuarterly()
        Dim rIndicators As DataRow()
        ListPOS.Clear()
        ListPOS.CheckBoxes = True
        ListPOS.View = View.Details
        ListPOS.Columns.Add("IndicatorID", 70, HorizontalAlignment.Center)
        ListPOS.Columns.Add("IndicatorName", 100, HorizontalAlignment.Left)
        ' When CDC_Report is "Quarterly", only indicators flagged Quarterly=1 are listed; any
        ' other value lists every row of tblCDCIndicators.
        If CDC_Report = "Quarterly" Then
            rIndicators = Dataset_Facilities.Tables("tblCDCIndicators").Select("Quarterly=1")
        Else
            rIndicators = Dataset_Facilities.Tables("tblCDCIndicators").Select()
        End If

        For Each r As DataRow In rIndicators

            lSingleItem = ListPOS.Items.Add(Trim(r("IndicatorID")))
            lSingleItem.SubItems.Add(r("IndicatorName"))
        Next

    End Sub

    ''' <summary>
    ''' Loads the same tblCDCIndicators rows and columns into ListPOS as FillCDCQuarterly, under the
    ''' same Quarterly filter on CDC_Report.
    ''' </summary>
    Private Sub FillWardName()
        Dim rIndicators As DataRow()
        ListPOS.Clear()
        ListPOS.CheckBoxes = True
        ListPOS.View = View.Details
        ListPOS.Columns.Add("IndicatorID", 70, HorizontalAlignment.Center)
        ListPOS.Columns.Add("IndicatorName", 100, HorizontalAlignment.Left)
        If CDC_Report = "Quarterly" Then
            rIndicators = Dataset_Facilities.Tables("tblCDCIndicators").Select("Quarterly=1")
        Else
            rIndicators = Dataset_Facilities.Tables("tblCDCIndicators").Select()
        End If

        For Each r As DataRow In rIndicators

            lSingleItem = ListPOS.Items.Add(Trim(r("IndicatorID")))
            lSingleItem.SubItems.Add(r("IndicatorName"))
        Next

    End Sub
End Class
