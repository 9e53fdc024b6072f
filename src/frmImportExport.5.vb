' Drives a step-by-step selection wizard on one form, where the current step is whichever list box
' is visible. Next calls criteria(), then checks the value that goes with the current step (Reg,
' Dis, Fac, Prog or PO1), and shows a message and stays put when it is not above zero. Otherwise
' it hides that list, shows the next one, sets the check boxes, caption and button states, and
' fills the new list where needed. Previous walks the same chain backwards. Both handlers branch
' on ClickOption, cmdLive and comboGtrend, so the route through region, district, facility,
' report, point of service and period depends on those settings.
Partial Public Class frmImportExport
    Inherits System.Windows.Forms.Form


    Private Sub cmdNext_Click(sender As Object, e As EventArgs) Handles cmdNext.Click
        ' criteria() is called ahead of every step test on every click, including clicks that end
        ' with a warning message.
        Call criteria()

        ' Only the first visible list in this ElseIf chain is acted on. No branch tests
        ' ListPeriod, so Next does nothing on a period-only step; every step that leaves the
        ' period list showing alone also disables Next.
        If ListRegion.Visible = True Then


            If Reg > 0 Then
                ' With live data off and a new pivot table, comboGtrend decides how deep the
                ' location drill goes. THPS or Region jumps straight from regions to indicators,
                ' while any other value goes on to districts. For example, District takes the Else
                ' path here, then goes straight to indicators at the district step below.
                If cmdLive.CheckState = CheckState.Unchecked And ClickOption = "NewPivotTable" Then

                    If comboGtrend.Text = "THPS" Or comboGtrend.Text = "Region" Then
                        ListProgram.Visible = True
                        ListPOS.Visible = False
                        ListPeriod.Visible = False
                        ListRegion.Visible = False
                        ListDistricts.Visible = False
                        ListFacility.Visible = False
                        cmdPrevious.Enabled = True
                        cmdNext.Enabled = True
                        CheckRegion.Visible = False
                        CheckDistrict.Visible = False
                        CheckFacility.Visible = False
                        CheckProgram.Visible = True
                        Label1.Text = "Select Indicators"
                    Else
                        ListRegion.Visible = False
                        ListDistricts.Visible = True
                        ListFacility.Visible = False
                        cmdPrevious.Enabled = True
                        cmdNext.Enabled = True
                        CheckRegion.Visible = False
                        CheckDistrict.Visible = True
                        ' The district check box is cleared each time the district step is
                        ' entered, and FillListDistrict is then called with ListDistricts.
                        CheckDistrict.Checked = False
                        CheckFacility.Visible = False
                        CheckPOS.Visible = False
                        Label1.Text = "Select District"
                        Call FillListDistrict(ListDistricts)
                    End If

                Else
                    ' Any other ClickOption, or live data switched on, takes the full
                    ' region-to-district path.
                    ListRegion.Visible = False
                    ListDistricts.Visible = True
                    ListFacility.Visible = False
                    cmdPrevious.Enabled = True
                    cmdNext.Enabled = True
                    CheckRegion.Visible = False
                    CheckDistrict.Visible = True
                    CheckDistrict.Checked = False
                    CheckFacility.Visible = False
                    CheckPOS.Visible = False
                    Label1.Text = "Select District"
                    Call FillListDistrict(ListDistricts)
                End If
            Else
                MsgBox("Check at least one region")
            End If

        ElseIf ListDistricts.Visible = True Then

            If Dis > 0 Then

                ' Same test as the region step, one level down: here only the District grouping
                ' cuts the drill short and goes to indicators instead of facilities.
                If cmdLive.CheckState = CheckState.Unchecked And ClickOption = "NewPivotTable" Then

                    If comboGtrend.Text = "District" Then
                        ListProgram.Visible = True
                        ListPOS.Visible = False
                        ListPeriod.Visible = False
                        ListRegion.Visible = False
                        ListDistricts.Visible = False
                        ListFacility.Visible = False
                        cmdPrevious.Enabled = True
                        cmdNext.Enabled = True
                        CheckRegion.Visible = False
                        CheckDistrict.Visible = False
                        CheckFacility.Visible = False
                        CheckProgram.Visible = True
                        Label1.Text = "Select Indicators"
                    Else
                        ListRegion.Visible = False
                        ListDistricts.Visible = False
                        ListFacility.Visible = True
                        cmdPrevious.Enabled = True
                        cmdNext.Enabled = True
                        CheckRegion.Visible = False
                        CheckDistrict.Visible = False
                        CheckFacility.Visible = True
                        CheckFacility.Checked = False
                        CheckPOS.Visible = False
                        Label1.Text = "Select Facility"
                        Call FillListFacility(ListFacility)
                    End If
                Else
                    ListRegion.Visible = False
                    ListDistricts.Visible = False
                    ListFacility.Visible = True
                    cmdPrevious.Enabled = True
                    cmdNext.Enabled = True
                    CheckRegion.Visible = False
                    CheckDistrict.Visible = False
                    CheckFacility.Visible = True
                    CheckFacility.Checked = False
                    CheckPOS.Visible = False
                    Label1.Text = "Select Facility"
                    Call FillListFacility(ListFacility)
                End If
            Else
                MsgBox("Check at least one District")
            End If

        ElseIf ListFacility.Visible = True Then
            ' Facilities are the last location level, so this step always goes to the report list,
            ' with the point-of-service and period lists hidden.
            If Fac > 0 Then

                ListProgram.Visible = True
                ListPOS.Visible = False
                ListPeriod.Visible = False
                ListRegion.Visible = False
                ListDistricts.Visible = False
                ListFacility.Visible = False
                cmdPrevious.Enabled = True
                cmdNext.Enabled = True
                CheckRegion.Visible = False
                CheckDistrict.Visible = False
                CheckFacility.Visible = False
                CheckProgram.Visible = True
                ' This is the same ListProgram step that the pivot-table shortcuts above caption
                ' Select Indicators.
                Label1.Text = "Select Report"
            Else
                MsgBox("Check at least one Facility")
            End If

        ElseIf ListProgram.Visible = True Then
            If Prog > 0 Then

                ListPeriod.Visible = False
                ListRegion.Visible = False
                ListDistricts.Visible = False
                ListFacility.Visible = False
                ListProgram.Visible = False
                cmdPrevious.Enabled = True
                cmdNext.Enabled = True
                CheckRegion.Visible = False
                CheckDistrict.Visible = False
                CheckFacility.Visible = False
                CheckProgram.Visible = False

                ' progItem is typed Object, so Checked and text are resolved at run time, and text
                ' is compared with the codes numerically: text "25" matches 25.
                For Each progItem As Object In ListProgram.Items
                    If progItem.Checked = True Then
                        ' A checked item with one of these ten codes sends the wizard to the
                        ' point-of-service step and leaves the loop, so later items are not looked
                        ' at. Checked items with other codes only set up the period step and the
                        ' loop goes on, so a later listed code still wins. For example, with items
                        ' 30 then 25 checked, the click ends on the point-of-service step with
                        ' Next enabled.
                        If progItem.text = 25 Or progItem.text = 26 Or progItem.text = 28 Or progItem.text = 29 Or progItem.text = 77 Or progItem.text = 201 Or progItem.text = 206 Or progItem.text = 207 Or progItem.text = 208 Or progItem.text = 209 Then

                            Call fillPOS()

                            CheckPOS.Visible = True
                            ListPOS.Visible = True
                            ListPeriod.Visible = True
                            cmdPrevious.Enabled = True
                            cmdNext.Enabled = True
                            Label1.Text = "Select Point of Service"

                            ' For CDCReport, FillCDCQuarterly runs after the POS list is filled,
                            ' while the period list is shown alongside it.
                            If ClickOption = "CDCReport" Then
                                FillCDCQuarterly()
                            End If

                            If ClickOption = "ExcellReport" Then
                                Exit Sub
                            End If
                            Exit For
                        Else
                            ' Without a listed code the period list is the final step, which is
                            ' why Next is disabled here.
                            ListPeriod.Visible = True
                            cmdPrevious.Enabled = True
                            cmdNext.Enabled = False
                            Label1.Text = "Select Reporting Period"
                            ' For NewPivotTable, FillPOSVariables is called and the POS list and
                            ' Next come back. The next click is then handled by the ListPOS branch
                            ' as a variables step instead of ending on the period list.
                            If ClickOption = "NewPivotTable" Then
                                Call FillPOSVariables()
                                CheckPOS.Visible = True
                                ListPOS.Visible = True
                                ListPeriod.Visible = True
                                cmdPrevious.Enabled = True
                                cmdNext.Enabled = True
                                Label1.Text = "Select Variables"
                            End If
                        End If
                    End If
                Next
            Else
                MsgBox("Check at least one Program")
                Exit Sub
            End If

        ElseIf ListPOS.Visible = True Then
            ' ListProgram was hidden by the report step, so this branch is reached even though the
            ' period list may also be visible. It hides the POS list, leaving the period list as
            ' the last step with Next disabled.
            If PO1 > 0 Then
                ListPeriod.Visible = True
                ListRegion.Visible = False
                ListDistricts.Visible = False
                ListFacility.Visible = False
                ListPOS.Visible = False
                cmdPrevious.Enabled = True
                cmdNext.Enabled = False
                CheckRegion.Visible = False
                CheckDistrict.Visible = False
                CheckFacility.Visible = False
                CheckPOS.Visible = False
                Label1.Text = "Select Reporting Period"
            Else
                MsgBox("Check at least one POS")
                Exit Sub
            End If
        End If
    End Sub


    ''' <summary>
    ''' Previous moves one step back, testing the lists in a fixed order and acting on the first
    ''' visible one. No fill routine is called for districts or facilities here.
    ''' </summary>
    Private Sub cmdPrevious_Click(sender As Object, e As EventArgs) Handles cmdPrevious.Click
        If ListDistricts.Visible = True Then

            ListRegion.Visible = True
            ListDistricts.Visible = False
            ListFacility.Visible = False
            ' Region is the first step, so Previous is disabled once the wizard is back there, and
            ' the facility check box is cleared.
            cmdPrevious.Enabled = False
            cmdNext.Enabled = True
            CheckRegion.Visible = True
            CheckDistrict.Visible = False
            CheckFacility.Visible = False
            CheckFacility.Checked = False
            CheckPOS.Visible = False
            Label1.Text = "Select Region"

        ElseIf ListFacility.Visible = True Then
            ListPeriod.Visible = False
            ListRegion.Visible = False
            ListDistricts.Visible = True
            ListFacility.Visible = False
            cmdPrevious.Enabled = True
            cmdNext.Enabled = True
            CheckRegion.Visible = False
            CheckDistrict.Visible = True
            CheckFacility.Visible = False
            Label1.Text = "Select District"

        ElseIf ListProgram.Visible = True Then
            ' Going back from the report list assumes the facility step first. With live data off
            ' and a new pivot table, it then corrects that from comboGtrend: THPS, Region or
            ' VELTETEC go back to regions, and District goes back to districts. Any other value
            ' keeps the facility step.
            ListPOS.Visible = False
            ListProgram.Visible = False
            ListRegion.Visible = False
            ListDistricts.Visible = False
            ListFacility.Visible = True
            cmdPrevious.Enabled = True
            cmdNext.Enabled = True
            CheckRegion.Visible = False
            CheckDistrict.Visible = False
            CheckProgram.Visible = False
            CheckFacility.Visible = True
            Label1.Text = "Select Facility"
            If cmdLive.CheckState = CheckState.Unchecked And ClickOption = "NewPivotTable" Then
                If comboGtrend.Text = "THPS" Or comboGtrend.Text = "Region" Or comboGtrend.Text = "VELTETEC" Then
                    ListFacility.Visible = False
                    CheckFacility.Visible = False
                    ListRegion.Visible = True
                    CheckRegion.Visible = True
                    cmdPrevious.Enabled = False
                    Label1.Text = "Select Region"
                ElseIf comboGtrend.Text = "District" Then
                    ListFacility.Visible = False
                    CheckFacility.Visible = False
                    ListDistricts.Visible = True
                    CheckDistrict.Visible = True
                    Label1.Text = "Select District"
                End If
            End If

        ElseIf ListPOS.Visible = True Then
            ' ListPOS is tested before ListPeriod, so when the report step left both visible,
            ' Previous hides both and returns to the report list.
            ListPeriod.Visible = False
            ListRegion.Visible = False
            ListDistricts.Visible = False
            ListFacility.Visible = False
            ListPOS.Visible = False
            ListProgram.Visible = True
            cmdPrevious.Enabled = True
            cmdNext.Enabled = True
            CheckRegion.Visible = False
            CheckDistrict.Visible = False
            CheckFacility.Visible = False
            CheckPOS.Visible = False
            CheckProgram.Visible = True
            Label1.Text = "Select Report"

        ElseIf ListPeriod.Visible = True Then
            ' This branch is reached only when the period list is the one visible list, which
            ' happens after the POS step or on the report path without a listed code.
            ListPeriod.Visible = False
            ListRegion.Visible = False
            ListDistricts.Visible = False
            ListFacility.Visible = False
            cmdPrevious.Enabled = True
            cmdNext.Enabled = True
            CheckRegion.Visible = False
            CheckDistrict.Visible = False
            CheckFacility.Visible = False

            ' The codes that Next sends to the point-of-service list return to it, and the first such
            ' checked item ends the click. Any other checked code returns to the report list.
            For Each progItem As Object In ListProgram.Items
                ' If no item in ListProgram is checked, neither branch runs and every list stays
                ' hidden after this click.
                If progItem.Checked = True Then
                    If progItem.text = 25 Or progItem.text = 26 Or progItem.text = 28 Or progItem.text = 29 Or progItem.text = 77 Or progItem.text = 201 Or progItem.text = 206 Or progItem.text = 207 Or progItem.text = 208 Or progItem.text = 209 Then
                        Call fillPOS()
                        ListPOS.Visible = True
                        CheckPOS.Visible = True
                        Label1.Text = "Select Point of Service"
                        Exit Sub
                    Else
                        ListProgram.Visible = True
                        CheckProgram.Visible = True
                        Label1.Text = "Select Report"
                    End If
                End If
            Next
        End If
    End Sub



End Class
