' Handles the Delete button of the main window. It works out which report form is showing and
' passes that form's panel, point-of-service code, facility and period to a shared DeleteData
' routine. Control passes through gates in a fixed order: a password-length check, two data-entry
' freeze checks, a test that any report tab is open, then per-report permission and period checks
' chosen by the selected tab's Name. Most branches read their inputs from a separate form's
' facility box and quarter and year combos. On forms with sub-tabs, the selected sub-tab's Name
' picks the panel and label. A failed gate shows a message box and returns before DeleteData. The
' Target branch instead builds a comma-joined period list, calls DeleteTarget and then ViewData.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports System.Math
Imports System.IO.Stream
Partial Public Class ParentForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click. All work happens inline and nothing is returned, so this handler's own
    ''' feedback to the user is a message box or the password dialog.
    ''' </summary>
    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        ' Holds the comma-joined list of year and quarter values. It is assigned only in the
        ' Target branch; no other branch reads it.
        Dim query As String
        ''''''''''''''''First check if the user is allowed to delete ANY report
        If Len(UserPaswordEntry) < 6 Then
            MsgBox("You are not allowed to delete data using the default password")

            ' The change-password dialog opens modally and the handler exits afterwards whatever
            ' the outcome, so the user has to press Delete again once the password is changed.
            frmChangePassword.ShowDialog()
            Exit Sub
        End If

        ' Two separate freeze checks run in sequence: the DataEntryFrozen function, then the
        ' status label text. Either one alone stops the handler before any permission check.
        If DataEntryFrozen() = True Then
            MsgBox("Data entry is currently frozen", vbInformation, "delay")
            Exit Sub
        End If
        ' The label must read exactly "Data Entry: Frozen" for this second check to fire; any
        ' other wording lets the handler continue.
        If DataEntryStatus.Text = "Data Entry: Frozen" Then
            MsgBox("Data entry is currently frozen", vbInformation, "delay")
            Exit Sub
        End If

        ' With no tab pages open there is no selected tab to read, so this guard keeps the Select
        ' Case below from touching SelectedTab.
        If TabControl1.TabPages.Count > 0 Then

            ' Dispatch is on the tab page Name, not its caption. A tab page whose Name matches no
            ' Case falls through and the click does nothing, with no message.
            Select Case TabControl1.SelectedTab.Name
                Case "CTC"

                    ' Pattern used by most branches below: permission check first, then
                    ' EditPeriodPOS with facility, quarter, year and a point-of-service code, then
                    ' DeleteData with the report's table layout panel and a label. A False from
                    ' EditPeriodPOS shows "Access denied" and exits before DeleteData.
                    If UserAllowedTo("Can Add CTC Report") = True Then
                        ' The CTC period check always uses POS_Quarterly. This holds even when the
                        ' Cohort or SAPR sub-tab later passes a different code to DeleteData, so
                        ' those sub-tabs are gated by the quarterly setting.
                        If EditPeriodPOS(frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, POS_Quarterly) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If


                        ' The CTC form has its own tab control, and its selected page Name picks
                        ' which panel goes to DeleteData. A page matching none of these names does
                        ' nothing after the checks.
                        If frmCTC.TabControl1.SelectedTab.Name = "NewCrossSectional" Then

                            ' NewCrossSectional and CrossSectional share POS_Quarterly and the
                            ' "Care and Treatment" label. They differ only in the panel passed.
                            DeleteData(frmCTC.TableLayoutPanel13, POS_Quarterly, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "Care and Treatment")

                        ElseIf frmCTC.TabControl1.SelectedTab.Name = "CrossSectional" Then

                            DeleteData(frmCTC.TableLayoutPanel3, POS_Quarterly, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "Care and Treatment")


                        ElseIf frmCTC.TabControl1.SelectedTab.Name = "Cohort" Then

                            ' Cohort reaches DeleteData only when both CD4FractionBase and
                            ' CD4FractionFollowup return True. If either returns False nothing
                            ' else happens here, and this handler shows no message.
                            If CD4FractionBase(frmCTC.CD4Base) = True Then
                                If CD4FractionFollowup(frmCTC.CD4Followup) = True Then
                                    ' The four text boxes are filled from CD4Base, CD4Followup,
                                    ' CD4Base200 and CD4Followup200 after both checks pass and
                                    ' before DeleteData runs. The panel therefore holds those
                                    ' values when it is handed over.
                                    frmCTC.NumberCD4Base.Text = CD4Base
                                    frmCTC.NumberCD4Followup.Text = CD4Followup

                                    frmCTC.NumberCD4Base_350.Text = CD4Base200
                                    frmCTC.NumberCD4Followup_350.Text = CD4Followup200
                                    ' Cohort passes the follow-up month combo's SelectedValue as
                                    ' the point-of-service code, so the value DeleteData receives
                                    ' changes with the chosen follow-up month.
                                    DeleteData(frmCTC.TableLayoutPanel4, frmCTC.ComboFollowupMonth.SelectedValue, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "Cohort")
                                End If

                            End If


                        ElseIf frmCTC.TabControl1.SelectedTab.Name = "SAPR" Then
                            ' SAPR has a second, nested tab control. Retention passes the ART
                            ' maturity combo's value as the code, while Care passes POS_Care.
                            If frmCTC.TabControl2.SelectedTab.Name = "Retention" Then
                                DeleteData(frmCTC.TableLayoutPanel15, frmCTC.ComboARTMaturity.SelectedValue, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "Retention")

                            ElseIf frmCTC.TabControl2.SelectedTab.Name = "Care" Then

                                DeleteData(frmCTC.TableLayoutPanel14, POS_Care, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "SAPR/APR Care")


                            End If

                        End If


                    Else
                        ' Reached when the CTC permission check fails. No period check or
                        ' DeleteData call happens in that case.
                        MsgBox("You are not allowed to Delete Care and Treatment report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "PMTCT_NEW"
                    ' PMTCT runs one period check with POS_ANC, whichever of its four sub-tabs is
                    ' showing.
                    If UserAllowedTo("Can Add PMTCT Report") = True Then
                        If EditPeriodPOS(frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, POS_ANC) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If

                        If frmPMTCT_new.TabControl1.SelectedTab.Name = "ANC" Then
                            ' Each PMTCT sub-tab maps to its own panel, code and label: ANC to
                            ' POS_ANC, LD to POS_LD, MC to POS_MC.
                            DeleteData(frmPMTCT_new.TableLayoutPanel2, POS_ANC, frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, "ANC")

                        ElseIf frmPMTCT_new.TabControl1.SelectedTab.Name = "LD" Then
                            DeleteData(frmPMTCT_new.TableLayoutPanel1, POS_LD, frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, "LD")

                        ElseIf frmPMTCT_new.TabControl1.SelectedTab.Name = "MC" Then
                            DeleteData(frmPMTCT_new.TableLayoutPanel4, POS_MC, frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, "MC")
                        ElseIf frmPMTCT_new.TabControl1.SelectedTab.Name = "FO" Then
                            ' FO reuses POS_MC, so it shares its code with the MC tab. It is told
                            ' apart from MC only by its panel and the "PMTCT_FO" label.
                            DeleteData(frmPMTCT_new.TableLayoutPanel3, POS_MC, frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, "PMTCT_FO")

                        End If
                    Else
                        MsgBox("You are not allowed to Delete PMTCT report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "HTC"
                    ' Here the permission result is used directly as the condition rather than
                    ' compared with True; both forms behave the same for a Boolean.
                    If UserAllowedTo("Can Add HTC Report") Then
                        ' HTC checks the period against the point of service picked in ComboPOS.
                        ' The same facility and quarter can therefore be open for one point of
                        ' service and closed for another.
                        If EditPeriodPOS(frmHTC.txtFacilityID, frmHTC.ComboQuater, frmHTC.ComboYear, frmHTC.ComboPOS.SelectedValue) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")

                            Exit Sub
                        End If


                        If frmHTC.TabControl1.SelectedTab.Name = "HTS" Then

                            ' The main HTS panel goes to DeleteData first, under the "HTC" label,
                            ' for any chosen point of service.
                            DeleteData(frmHTC.TableLayoutPanel25, frmHTC.ComboPOS.SelectedValue, frmHTC.txtFacilityID, frmHTC.ComboQuater, frmHTC.ComboYear, "HTC")

                            ' A second call follows only for codes 20 and 175 to 178. Example:
                            ' code 176 gives two calls, "HTC" and then "HTC_Index" on
                            ' TableLayoutPanel2, while code 21 gives only the first. Val turns the
                            ' selected value into a number before each comparison.
                            If Val(frmHTC.ComboPOS.SelectedValue) = 20 Or Val(frmHTC.ComboPOS.SelectedValue) = 175 Or Val(frmHTC.ComboPOS.SelectedValue) = 176 Or Val(frmHTC.ComboPOS.SelectedValue) = 177 Or Val(frmHTC.ComboPOS.SelectedValue) = 178 Then
                                DeleteData(frmHTC.TableLayoutPanel2, frmHTC.ComboPOS.SelectedValue, frmHTC.txtFacilityID, frmHTC.ComboQuater, frmHTC.ComboYear, "HTC_Index")
                            End If

                        ElseIf frmHTC.TabControl1.SelectedTab.Name = "OldHTC" Then

                        End If

                    Else
                        ' Reached when the HTC permission check fails; neither the period check
                        ' nor any DeleteData call runs.
                        MsgBox("You are not allowed to Delete HTC report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If

                Case "PE"
                    ' PE's three sub-tabs all pass POS_PE, so one period check covers whichever is
                    ' showing. NewPE and OldPE also share the "PE" label and differ only in panel.
                    If UserAllowedTo("Can Add PE Report") Then
                        If EditPeriodPOS(frmPE.txtFacilityID, frmPE.ComboQuater, frmPE.ComboYear, POS_PE) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")

                            Exit Sub
                        End If
                        If frmPE.TabControl1.SelectedTab.Name = "NewPE" Then
                            DeleteData(frmPE.TableLayoutPanel1, POS_PE, frmPE.txtFacilityID, frmPE.ComboQuater, frmPE.ComboYear, "PE")

                        ElseIf frmPE.TabControl1.SelectedTab.Name = "OldPE" Then
                            DeleteData(frmPE.TableLayoutPanel23, POS_PE, frmPE.txtFacilityID, frmPE.ComboQuater, frmPE.ComboYear, "PE")

                        ElseIf frmPE.TabControl1.SelectedTab.Name = "TX_ML" Then
                            ' TX_ML on the PE form uses the same POS_PE code, with its own panel
                            ' and label.
                            DeleteData(frmPE.TableLayoutPanel2, POS_PE, frmPE.txtFacilityID, frmPE.ComboQuater, frmPE.ComboYear, "TX_ML")
                        End If
                    Else
                        MsgBox("You are not allowed to Delete PE report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "PSG"
                    ' PSG has no sub-tabs, so once the permission and period checks pass, one
                    ' panel goes straight to DeleteData.
                    If UserAllowedTo("Can Add PSG Report") Then
                        If EditPeriodPOS(frmPSG.txtFacilityID, frmPSG.ComboQuater, frmPSG.ComboYear, POS_PSG) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        DeleteData(frmPSG.TableLayoutPanel3, POS_PSG, frmPSG.txtFacilityID, frmPSG.ComboQuater, frmPSG.ComboYear, "PSG")
                    Else
                        MsgBox("You are not allowed to Delete PSG report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "PEP"
                    ' Same flow as PSG, with POS_PEP and the PEP form's panel.
                    If UserAllowedTo("Can Add PEP Report") Then
                        If EditPeriodPOS(frmPEP.txtFacilityID, frmPEP.ComboQuater, frmPEP.ComboYear, POS_PEP) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        DeleteData(frmPEP.TableLayoutPanel1, POS_PEP, frmPEP.txtFacilityID, frmPEP.ComboQuater, frmPEP.ComboYear, "PEP")
                    Else
                        MsgBox("You are not allowed to Delete PEP report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "GBV"

                    ' GBV is gated by the CanAddPMTCTReport permission. It passes a literal code
                    ' of 44 to both the period check and DeleteData.
                    If UserAllowedTo(CanAddPMTCTReport) Then
                        If EditPeriodPOS(frmGBV.txtFacilityID, frmGBV.ComboQuater, frmGBV.ComboYear, 44) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If

                        ' Before DeleteData, each GBV sub-tab calls Checks with "GBV" and a panel.
                        ' A True result ends the handler with no DeleteData call.
                        If frmGBV.TabControl1.SelectedTab.Name = "Quarter" Then

                            If Checks("GBV", frmGBV.TableLayoutPanel1) = True Then
                                Exit Sub
                            End If

                            DeleteData(frmGBV.tableLayoutPanelGBV, 44, frmGBV.txtFacilityID, frmGBV.ComboQuater, frmGBV.ComboYear, "GBV")

                        ElseIf frmGBV.TabControl1.SelectedTab.Name = "Annual" Then
                            ' Annual follows the same Checks-then-DeleteData order as Quarter,
                            ' with the panel arguments as written here.
                            If Checks("GBV", frmGBV.tableLayoutPanelGBV) = True Then
                                Exit Sub
                            End If
                            DeleteData(frmGBV.TableLayoutPanel1, 44, frmGBV.txtFacilityID, frmGBV.ComboQuater, frmGBV.ComboYear, "GBV")
                        End If

                    Else
                        MsgBox("You are not allowed to Add/Edit GBV report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "Monthly"
                    ' Monthly and EAC both reuse the CanAddCTCReport permission. Each has its own
                    ' POS constant and a single panel.
                    If UserAllowedTo(CanAddCTCReport) Then
                        If EditPeriodPOS(frmMonthly.txtFacilityID, frmMonthly.ComboQuater, frmMonthly.ComboYear, POS_Monthly) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If

                        DeleteData(frmMonthly.TableLayoutPanel1, POS_Monthly, frmMonthly.txtFacilityID, frmMonthly.ComboQuater, frmMonthly.ComboYear, "Monthly")

                    Else
                        MsgBox("You are not allowed to Delete Monthly report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "EAC"
                    If UserAllowedTo(CanAddCTCReport) Then
                        If EditPeriodPOS(frmEAC.txtFacilityID, frmEAC.ComboQuater, frmEAC.ComboYear, POS_EAC) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If

                        ' EAC passes POS_EAC to both the period check and DeleteData.
                        DeleteData(frmEAC.TableLayoutPanel1, POS_EAC, frmEAC.txtFacilityID, frmEAC.ComboQuater, frmEAC.ComboYear, "EAC")

                    Else
                        MsgBox("You are not allowed to Delete Monthly report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "LAB"
                    ' In LAB the sub-tab is read before any permission check, because each sub-tab
                    ' has its own permission constant and POS code. Lab uses CanAddLABReport and
                    ' POS_LAB, PT uses CanAddPTReport and POS_PT, and ViralLoad uses
                    ' CanAddVLReport and POS_VL. A LAB sub-tab with any other Name does nothing.
                    If frmLab.TabControl1.SelectedTab.Name = "Lab" Then
                        If UserAllowedTo(CanAddLABReport) Then
                            If EditPeriodPOS(frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, POS_LAB) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmLab.TableLayoutPanel3, POS_LAB, frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, "LAB")
                        Else
                            MsgBox("You are not allowed to Delete LAB report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmLab.TabControl1.SelectedTab.Name = "PT" Then

                        If UserAllowedTo(CanAddPTReport) Then
                            If EditPeriodPOS(frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, POS_PT) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmLab.TableLayoutPanel7, POS_PT, frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, "Proficient testing")
                        Else
                            MsgBox("You are not allowed to Delete Proficient testing report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If

                    ElseIf frmLab.TabControl1.SelectedTab.Name = "ViralLoad" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            If EditPeriodPOS(frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, POS_VL) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            ' This call and the SAPR_APR ViralLoad call both pass POS_VL and the
                            ' "Viral Load" label, but with panels from different forms.
                            DeleteData(frmLab.TableLayoutPanel2, POS_VL, frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, "Viral Load")
                        Else
                            MsgBox("You are not allowed to Delete Viral Load report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    End If
                Case "KP"
                    ' KP also picks its permission per sub-tab. KVP uses a literal code of 211 for
                    ' both the period check and DeleteData.
                    If frmKP.TabControl1.SelectedTab.Name = "KVP" Then
                        If UserAllowedTo("Can Add KVP Report") = True Then


                            If EditPeriodPOS(frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, 211) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If

                            DeleteData(frmKP.TableLayoutPanel_KVP, 211, frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, "KVP")

                        Else
                            MsgBox("You are not allowed to Delete KVP report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If

                    ElseIf frmKP.TabControl1.SelectedTab.Name = "PrEP" Then

                        If UserAllowedTo("Can Add PrEP Report") = True Then


                            ' PrEP takes its code from the population-category combo, so both the
                            ' period gate and DeleteData follow the chosen category. HTS_SELF
                            ' below does the same with its own category combo.
                            If EditPeriodPOS(frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, frmKP.ComboPrEP_PopCategory.SelectedValue) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If

                            DeleteData(frmKP.TableLayoutPanel_PrEP, frmKP.ComboPrEP_PopCategory.SelectedValue, frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, "PrEP")

                        Else
                            MsgBox("You are not allowed to Delete PrEP report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If

                    ElseIf frmKP.TabControl1.SelectedTab.Name = "HTS_SELF" Then

                        If UserAllowedTo("Can Add HTS_SELF Report") = True Then


                            If EditPeriodPOS(frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, frmKP.ComboHTS_SELF_PopCategory.SelectedValue) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If

                            DeleteData(frmKP.TableLayoutPanel_HTS_SELF, frmKP.ComboHTS_SELF_PopCategory.SelectedValue, frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, "HTS_SELF")

                        Else
                            MsgBox("You are not allowed to Delete HTS_SELF report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    End If
                Case "SAPR_APR"
                    ' Every SAPR_APR sub-tab runs the same three steps. The permission is
                    ' CanAddVLReport for most and CanAddCTCReport for Retention and HTN. The code
                    ' comes from a constant, a literal or a combo, depending on the sub-tab.
                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "ViralLoad" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_VL) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_ViralLoad, POS_VL, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "Viral Load")
                        Else
                            MsgBox("You are not allowed to Delete Viral Load report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If

                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "Retention" Then
                        If UserAllowedTo(CanAddCTCReport) Then
                            ' Retention here takes its code from this form's ART maturity combo,
                            ' as the CTC SAPR Retention sub-tab does with its own.
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, frmAPR.ComboARTMaturity.SelectedValue) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_Retention, frmAPR.ComboARTMaturity.SelectedValue, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "Retention")
                        Else
                            MsgBox("You are not allowed to Delete Retention report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TX_TB" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_TX_TB) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_TX_TB, POS_TX_TB, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_TB")
                        Else
                            MsgBox("You are not allowed to Delete TX_TB report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "HTN" Then
                        If UserAllowedTo(CanAddCTCReport) Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_TX_HTN) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_TX_HTN, POS_TX_HTN, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_HTN")
                        Else
                            MsgBox("You are not allowed to Delete TX_HTN report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TB_PREV" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_TB_PREV) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_TB_PREV, POS_TB_PREV, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TB_PREV")
                        Else
                            MsgBox("You are not allowed to Delete TB_PREV report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TX_NEW_CURR" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            ' TX_NEW_CURR, TX_RTT and TX_ML all pass POS_Quarterly and differ only
                            ' in panel and label.
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_Quarterly) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_TX_NEW_CURR, POS_Quarterly, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_NEW_CURR")
                        Else
                            MsgBox("You are not allowed to Delete TX_NEW_CURR report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TX_RTT" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_Quarterly) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_TX_RTT, POS_Quarterly, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_RTT")
                        Else
                            MsgBox("You are not allowed to Delete TX_RTT report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TX_ML" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_Quarterly) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_TX_ML, POS_Quarterly, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_ML")
                        Else
                            MsgBox("You are not allowed to Delete TX_ML report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If

                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "Analysis" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            ' Analysis, SC_ARVDISP and SC_CURR pass literal codes 27, 93 and 94
                            ' respectively to both the period check and DeleteData.
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, 27) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_HVL, 27, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "HVL Analyis")
                        Else
                            MsgBox("You are not allowed to Delete TX_ML report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "SC_ARVDISP" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, 93) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            DeleteData(frmAPR.TableLayoutPanel_SC_ARVDISP, 93, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "SC_ARVDISP")
                        Else
                            MsgBox("You are not allowed to Delete SC_ARVDISP report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    ElseIf frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "SC_CURR" Then
                        If UserAllowedTo(CanAddVLReport) Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, 94) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If

                            DeleteData(frmAPR.tableLayoutPanel_SC_CURR, 94, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "SC_CURR")
                        Else
                            MsgBox("You are not allowed to Delete SC_CURR report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        End If
                    End If
                Case "BEM"
                    ' BEM follows the single-panel flow with the "Can Add BEMONC Report"
                    ' permission and POS_BEM.
                    If UserAllowedTo("Can Add BEMONC Report") Then
                        If EditPeriodPOS(frmBEM.txtFacilityID, frmBEM.ComboQuater, frmBEM.ComboYear, POS_BEM) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If


                        DeleteData(frmBEM.TableLayoutPanel3, POS_BEM, frmBEM.txtFacilityID, frmBEM.ComboQuater, frmBEM.ComboYear, "BEMONC")

                    Else
                        MsgBox("You are not allowed to Delete BEMONC report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "UHURU TB"
                    If UserAllowedTo(CanAddTBReport) Then
                        ' UHURU TB uses the CanAddTBReport permission and a literal code of 212
                        ' for both calls.
                        If EditPeriodPOS(frmUHURU_TB.txtFacilityID, frmUHURU_TB.ComboQuater, frmUHURU_TB.ComboYear, 212) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        DeleteData(frmUHURU_TB.tableLayoutPanel1, 212, frmUHURU_TB.txtFacilityID, frmUHURU_TB.ComboQuater, frmUHURU_TB.ComboYear, "UHURU TB")

                    Else
                        MsgBox("You are not allowed to Delete UHURU TB report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "Tracking"
                    ' This branch runs no permission or period check in this handler; it calls
                    ' DeleteDataTracing directly with no arguments.
                    DeleteDataTracing()
                Case "CCS"
                    If UserAllowedTo("Can Add CCS Report") Then

                        ' CCS follows the single-panel flow with POS_CCS and the "CCS" label.
                        If EditPeriodPOS(frmCCS.txtFacilityID, frmCCS.ComboQuater, frmCCS.ComboYear, POS_CCS) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If


                        DeleteData(frmCCS.TableLayoutPanel3, POS_CCS, frmCCS.txtFacilityID, frmCCS.ComboQuater, frmCCS.ComboYear, "CCS")


                    Else
                        MsgBox("You are not allowed to Delete CCS report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "MC"
                    If UserAllowedTo("Can Add MC Report") Then
                        ' This is the separate MC form with POS_MaleC, distinct from the PMTCT MC
                        ' sub-tab that passes POS_MC.
                        If EditPeriodPOS(frmMC.txtFacilityID, frmMC.ComboQuater, frmMC.ComboYear, POS_MaleC) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing/deleting  for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If

                        DeleteData(frmMC.TableLayoutPanel3, POS_MaleC, frmMC.txtFacilityID, frmMC.ComboQuater, frmMC.ComboYear, "Male Circumcision")
                    Else
                        MsgBox("You are not allowed to Delete MC report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If
                Case "Covid19"

                    ' Covid19 tests the permission for False and runs no EditPeriodPOS check in
                    ' this branch. DeleteData receives Val of the IPD/OPD combo's selected value,
                    ' so a non-numeric string becomes 0.
                    If UserAllowedTo("Can Add Covid19") = False Then
                        MsgBox("You are not allowed to Delete Covid19 data for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    Else
                        DeleteData(frmCovid19.TableLayoutPanel1, Val(frmCovid19.ComboIPDOPD.SelectedValue), frmCovid19.txtFacilityID, frmCovid19.ComboQuater, frmCovid19.ComboYear, "Covid19")
                    End If

                Case "DATIM Narrative"
                    ' The narrative tab needs only the CanAddComments permission. It calls
                    ' DeletetblComments with no arguments, so whatever that routine works on is
                    ' chosen there.
                    If UserAllowedTo(CanAddComments) = True Then
                        DeletetblComments()
                    Else
                        MsgBox("You are not allowed to Delete Stock language for this Project", vbCritical, "ACCESS DENIED")
                    End If
                Case "Target"
                    If UserAllowedTo(CanAddTarget) Then
                        ' A disaggregate must be chosen before the loop starts, because every pass
                        ' reads its SelectedValue.
                        If frmTarget.ComboDisagregate.Text = Nothing Or frmTarget.ComboDisagregate.Text = "" Then
                            MsgBox("Select Age disagregate", vbCritical, "Error")
                            Exit Sub
                        End If
                        ' Setting index 0 first starts the walk at the first quarter. The loop
                        ' then visits every quarter item in order and leaves the combo on the last
                        ' one.
                        frmTarget.ComboQuater.SelectedIndex = 0
                        For xx = 0 To frmTarget.ComboQuater.Items.Count - 1
                            frmTarget.ComboQuater.SelectedIndex = xx
                            ' For the Oct-Dec quarter the year text is lowered by one while that
                            ' quarter's value is read, then raised back. Example: with year text
                            ' 2022, the Oct-Dec pass sets 2021, appends the year and quarter
                            ' values, then restores 2022; other quarters read 2022 unchanged. The
                            ' Val test means empty or non-numeric year text gives 0 and no shift
                            ' happens.
                            If frmTarget.ComboQuater.Text = "Oct-Dec" And Val(frmTarget.ComboYear.Text) > 0 Then
                                frmTarget.ComboYear.Text = Val(frmTarget.ComboYear.Text) - 1
                            End If
                            ' The disaggregate's selected value is converted with Val and written
                            ' into txtValue.TabIndex on every pass; the value does not change
                            ' inside the loop.
                            frmTarget.txtValue.TabIndex = Val(frmTarget.ComboDisagregate.SelectedValue.ToString)


                            If xx = 0 Then
                                ' The first pass starts the list and later passes append after a
                                ' comma. Four quarters give a string shaped like "YQ,YQ,YQ,YQ",
                                ' where each piece is the year combo's SelectedValue followed
                                ' directly by the quarter combo's SelectedValue with no separator.
                                query = frmTarget.ComboYear.SelectedValue & frmTarget.ComboQuater.SelectedValue
                            Else
                                query = query & "," & frmTarget.ComboYear.SelectedValue & frmTarget.ComboQuater.SelectedValue

                            End If
                            ' Undoes the Oct-Dec shift so the next pass, and the form after the
                            ' loop, see the original year again.
                            If frmTarget.ComboQuater.Text = "Oct-Dec" And Val(frmTarget.ComboYear.Text) > 0 Then
                                frmTarget.ComboYear.Text = Val(frmTarget.ComboYear.Text) + 1
                            End If
                        Next
                        ' DeleteTarget receives the facility box, the whole period list and the
                        ' disaggregate combo in one call, not one call per quarter.
                        DeleteTarget(frmTarget.txtFacilityID, query, frmTarget.ComboDisagregate)
                        ' ViewData then redisplays the target panel with POS_Target. The quarter
                        ' combo still holds the last item from the loop, so that quarter is what
                        ' ViewData receives.
                        ViewData(frmTarget.TableLayoutPanel1, POS_Target, frmTarget.txtFacilityID, frmTarget.ComboQuater, frmTarget.ComboYear)
                    Else
                        MsgBox("You are not allowed to Delete target for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                    End If

            End Select
        Else
            ' Reached only when the main tab control has no pages, so no report form is open to
            ' act on.
            MsgBox("You have not selected any report to Delete", vbInformation)
        End If

    End Sub
End Class
