' Saves the report the user is looking at when Save is clicked. It reads the selected page of
' TabControl1, then usually the selected inner tab of that report's form. Two global gates run
' first, in order: a short-password check that forces a password change, and a data-entry freeze
' that lets only the narrative tab through. Most branches then run the same chain: UserAllowedTo
' for permission, EditPeriodPOS for the period lock, Checks or Checks1 for validation (True means
' stop), and finally SaveData. SaveData receives the form's table panel, a value in the POS
' position, and the facility, quarter and year controls. The report forms are referenced by their
' form names, so the values saved are whatever those forms currently hold.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports MySql.Data.MySqlClient

Partial Public Class ParentForm
    Inherits System.Windows.Forms.Form

#Region "Save code"
    ''' <summary>
    ''' Every early exit leaves the forms as they are. Nothing is written unless a branch reaches
    ''' SaveData, AddComments, SaveDataTracing, AddTAF or AddTripReport.
    ''' </summary>
    Private Sub cmdSave_Click_1(sender As Object, e As EventArgs) Handles cmdSave.Click
        ' Any stored password shorter than six characters blocks saving. For example, a
        ' five-character entry shows the message and opens the change-password dialog modally. The
        ' sub exits even after a successful change, so the user has to press Save again. The
        ' length is taken from UserPaswordEntry, not from anything the dialog returns.
        If Len(UserPaswordEntry) < 6 Then
            MsgBox("You are not allowed to save data using the default password")
            frmChangePassword.ShowDialog()
            Exit Sub
        End If

        ' While entry is frozen, every tab except the narrative tab is stopped here with an
        ' information box, before any permission or period check runs.
        If DataEntryFrozen() = True Then
            If TabControl1.SelectedTab.Name = "DATIM Narrative" Then
                ' A page is selected at this point, so the page count is at least one. The
                ' narrative tab therefore takes the empty branch and falls through to its own case
                ' below, where it still needs the comments permission.
                If TabControl1.TabPages.Count > 0 Then

                Else
                    MsgBox("Data entry is currently frozen", MsgBoxStyle.Information, "delay")
                    Exit Sub
                End If
            Else
                MsgBox("Data entry is currently frozen", MsgBoxStyle.Information, "delay")
                Exit Sub
            End If

        End If


        ' Split breaks FilterPOS1 at each comma into a local string array; for example, "12,15,40"
        ' gives three elements.
        Dim array() = Split(FilterPOS1, ",")

        ' With no report pages open there is nothing to dispatch, and the Else at the end tells
        ' the user so.
        If TabControl1.TabPages.Count > 0 Then


            ' Dispatch is by the page's Name string. Renaming a tab page without changing the
            ' matching Case here disables its save. A page whose name matches no Case does nothing
            ' and shows no message.
            Select Case TabControl1.SelectedTab.Name

                Case "CTC"
                    ' Permission is checked before the period lock. A user without CTC rights is
                    ' refused before the facility's lock is consulted.
                    If UserAllowedTo(CanAddCTCReport) = True Then
                        ' The lock is tested once with POS_Quarterly, before any inner tab is
                        ' examined. That test governs the cohort and SAPR sub-reports too, even
                        ' though they save with other values in the POS position.
                        If EditPeriodPOS(frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, POS_Quarterly) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        ' Each inner-tab test ends with Exit Sub after its save attempt, so a
                        ' later test runs only when the earlier names did not match.
                        If frmCTC.TabControl1.SelectedTab.Name = "NewCrossSectional" Then

                            ' Checks returns True when validation fails, and the early exit means
                            ' SaveData never runs on a panel that failed. The new layout validates
                            ' under Program_CTC, while the older cross-sectional layout below uses
                            ' the literal key "CTC1".
                            If Checks(Program_CTC, frmCTC.TableLayoutPanel13) = True Then Exit Sub
                            SaveData(frmCTC.TableLayoutPanel13, POS_Quarterly, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "Care and Treatment")
                            Exit Sub
                        End If
                        If frmCTC.TabControl1.SelectedTab.Name = "CrossSectional" Then

                            If Checks("CTC1", frmCTC.TableLayoutPanel3) = True Then Exit Sub
                            SaveData(frmCTC.TableLayoutPanel3, POS_Quarterly, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "Care and Treatment")
                            Exit Sub
                        End If
                        If frmCTC.TabControl1.SelectedTab.Name = "Cohort" Then

                            ' Both CD4 fraction helpers must return True before anything is
                            ' written or saved. If either returns False, this sub shows no message
                            ' of its own and leaves at the Exit Sub below.
                            If CD4FractionBase(frmCTC.CD4Base) = True Then
                                If CD4FractionFollowup(frmCTC.CD4Followup) = True Then
                                    ' The computed CD4 counts are copied into the panel's
                                    ' textboxes before Checks and SaveData run, so validation and
                                    ' the save both see the derived values rather than typed ones.
                                    ' The _350 boxes receive the CD4Base200 and CD4Followup200
                                    ' values.
                                    frmCTC.NumberCD4Base.Text = CD4Base
                                    frmCTC.NumberCD4Followup.Text = CD4Followup
                                    frmCTC.NumberCD4Base_350.Text = CD4Base200
                                    frmCTC.NumberCD4Followup_350.Text = CD4Followup200

                                    If Checks(Program_Cohort, frmCTC.TableLayoutPanel4) = True Then Exit Sub
                                    ' The cohort save passes the selected follow-up month where
                                    ' other branches pass a POS constant. The month choice is
                                    ' therefore what separates one cohort save from another at the
                                    ' same facility, quarter and year.
                                    SaveData(frmCTC.TableLayoutPanel4, frmCTC.ComboFollowupMonth.SelectedValue, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "Cohort")
                                End If
                            End If

                            Exit Sub
                        End If
                        If frmCTC.TabControl1.SelectedTab.Name = "SAPR" Then
                            ' The inner SAPR tab control is disabled outside the reporting
                            ' quarters. Its Enabled flag is the only season check here, so
                            ' whichever code sets that flag decides when these reports can be
                            ' saved.
                            If frmCTC.TabControl2.Enabled = False Then
                                MsgBox("This report is only reported during SAPR (Jan-Mar) and APR(Jul-Sep)", vbCritical, "Wrong entry")
                                Exit Sub
                            End If
                            ' Retention and Care are tested one after the other with no Exit Sub
                            ' between them. Only one tab can be selected, so at most one of them
                            ' saves. Retention passes the ART maturity selection in the POS
                            ' position, while Care passes POS_Care.
                            If frmCTC.TabControl2.SelectedTab.Name = "Retention" Then
                                If Checks(Program_Retention, frmCTC.TableLayoutPanel15) = True Then Exit Sub
                                SaveData(frmCTC.TableLayoutPanel15, frmCTC.ComboARTMaturity.SelectedValue, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "Retention")
                            End If
                            If frmCTC.TabControl2.SelectedTab.Name = "Care" Then
                                If Checks(Program_Care, frmCTC.TableLayoutPanel14) = True Then Exit Sub
                                SaveData(frmCTC.TableLayoutPanel14, POS_Care, frmCTC.txtFacilityID, frmCTC.ComboQuater, frmCTC.ComboYear, "SAPR/APR Care")

                            End If

                        End If


                    Else
                        ' Reached only when the CTC permission is missing. In that case the lock
                        ' and validation are never consulted.
                        MsgBox("You are not allowed to Add/Edit Care and Treatment report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If

                Case "PMTCT_NEW"
                    If UserAllowedTo(CanAddPMTCTReport) = True Then
                        ' Every PMTCT sub-tab is lock-checked with POS_ANC. The saves use POS_ANC,
                        ' POS_LD or POS_MC depending on the tab.
                        If EditPeriodPOS(frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, POS_ANC) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        ' The ANC and LD tabs validate with keys matching their names. The FO tab
                        ' uses "PMTCT_FO", and the FO and MC tabs both save under POS_MC, so they
                        ' differ only in panel, validation key and label.
                        If frmPMTCT_new.TabControl1.SelectedTab.Name = "ANC" Then
                            If Checks("ANC", frmPMTCT_new.TableLayoutPanel2) = True Then Exit Sub
                            SaveData(frmPMTCT_new.TableLayoutPanel2, POS_ANC, frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, "ANC")
                            Exit Sub
                        End If
                        If frmPMTCT_new.TabControl1.SelectedTab.Name = "LD" Then
                            If Checks("LD", frmPMTCT_new.TableLayoutPanel1) = True Then Exit Sub
                            SaveData(frmPMTCT_new.TableLayoutPanel1, POS_LD, frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, "LD")
                            Exit Sub
                        End If
                        If frmPMTCT_new.TabControl1.SelectedTab.Name = "FO" Then
                            If Checks("PMTCT_FO", frmPMTCT_new.TableLayoutPanel3) = True Then Exit Sub
                            SaveData(frmPMTCT_new.TableLayoutPanel3, POS_MC, frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, "PMTCT_FO")
                            Exit Sub
                        End If
                        If frmPMTCT_new.TabControl1.SelectedTab.Name = "MC" Then
                            If Checks("MC", frmPMTCT_new.TableLayoutPanel4) = True Then Exit Sub
                            SaveData(frmPMTCT_new.TableLayoutPanel4, POS_MC, frmPMTCT_new.txtFacilityID, frmPMTCT_new.ComboQuater, frmPMTCT_new.ComboYear, "MC")
                            Exit Sub
                        End If
                    Else
                        MsgBox("You are not allowed to Add/Edit PMTCT report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If


                Case "HTC"
                    If UserAllowedTo(CanAddHTCReport) = True Then
                        ' The lock check uses whatever POS is picked in ComboPOS, and it runs
                        ' before the code below confirms that a POS was picked at all.
                        If EditPeriodPOS(frmHTC.txtFacilityID, frmHTC.ComboQuater, frmHTC.ComboYear, frmHTC.ComboPOS.SelectedValue) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        If frmHTC.TabControl1.SelectedTab.Name = "HTS" Then

                            ' Val of the selected POS must be positive. With no POS chosen, Val
                            ' yields 0 and the HTS branch exits with no message and no save.
                            If Val(frmHTC.ComboPOS.SelectedValue) > 0 Then
                                If Checks("HTS", frmHTC.TableLayoutPanel25) = True Then Exit Sub


                                ' For these five POS values the index-testing panel is saved as
                                ' well. Order matters: Checks validates the main panel first,
                                ' Checks1 then validates both panels together, the index panel is
                                ' saved, and only then the main panel. For example, POS 176
                                ' passing both checks produces two SaveData calls, HTC_Index then
                                ' HTC. POS 30 skips this block and saves only HTC. If Checks1
                                ' fails, neither panel is saved.
                                If Val(frmHTC.ComboPOS.SelectedValue) = 20 Or Val(frmHTC.ComboPOS.SelectedValue) = 175 Or Val(frmHTC.ComboPOS.SelectedValue) = 176 Or Val(frmHTC.ComboPOS.SelectedValue) = 177 Or Val(frmHTC.ComboPOS.SelectedValue) = 178 Then
                                    If Checks1("HTS_Index", frmHTC.TableLayoutPanel25, frmHTC.TableLayoutPanel2) = True Then Exit Sub
                                    SaveData(frmHTC.TableLayoutPanel2, frmHTC.ComboPOS.SelectedValue, frmHTC.txtFacilityID, frmHTC.ComboQuater, frmHTC.ComboYear, "HTC_Index")
                                End If

                                SaveData(frmHTC.TableLayoutPanel25, frmHTC.ComboPOS.SelectedValue, frmHTC.txtFacilityID, frmHTC.ComboQuater, frmHTC.ComboYear, "HTC")
                            End If
                            Exit Sub
                        End If
                        ' The older HTC layout has no save path; pressing Save on it just returns.
                        If frmHTC.TabControl1.SelectedTab.Name = "OldHTC" Then

                            Exit Sub
                        End If


                    Else
                        MsgBox("You are not allowed to Add/Edit HTC report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If

                Case "PE"
                    If UserAllowedTo(CanAddPEReport) = True Then
                        If EditPeriodPOS(frmPE.txtFacilityID, frmPE.ComboQuater, frmPE.ComboYear, POS_PE) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        ' All three PE sub-tabs lock and save under POS_PE. NewPE and OldPE both
                        ' use the label "PE", while TX_ML has its own label. The tabs differ in
                        ' the panel read and the validation key: "PE1", Program_PE or "TX_ML".
                        If frmPE.TabControl1.SelectedTab.Name = "NewPE" Then
                            If Checks("PE1", frmPE.TableLayoutPanel1) = True Then Exit Sub
                            SaveData(frmPE.TableLayoutPanel1, POS_PE, frmPE.txtFacilityID, frmPE.ComboQuater, frmPE.ComboYear, "PE")
                            Exit Sub
                        End If
                        If frmPE.TabControl1.SelectedTab.Name = "OldPE" Then

                            If Checks(Program_PE, frmPE.TableLayoutPanel23) = True Then Exit Sub
                            SaveData(frmPE.TableLayoutPanel23, POS_PE, frmPE.txtFacilityID, frmPE.ComboQuater, frmPE.ComboYear, "PE")
                            Exit Sub
                        End If
                        If frmPE.TabControl1.SelectedTab.Name = "TX_ML" Then
                            If Checks("TX_ML", frmPE.TableLayoutPanel2) = True Then Exit Sub
                            SaveData(frmPE.TableLayoutPanel2, POS_PE, frmPE.txtFacilityID, frmPE.ComboQuater, frmPE.ComboYear, "TX_ML")
                            Exit Sub
                        End If
                    Else
                        MsgBox("You are not allowed to Add/Edit PE report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If


                Case "PSG"
                    If UserAllowedTo(CanAddPSGReport) = True Then
                        If EditPeriodPOS(frmPSG.txtFacilityID, frmPSG.ComboQuater, frmPSG.ComboYear, POS_PSG) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        ' PSG has no Checks step, so the panel's contents go to SaveData as they
                        ' stand once permission and lock pass. PEP, BEM, male circumcision and
                        ' several SAPR/APR tabs below follow the same shape.
                        SaveData(frmPSG.TableLayoutPanel3, POS_PSG, frmPSG.txtFacilityID, frmPSG.ComboQuater, frmPSG.ComboYear, "PSG")
                        Exit Sub

                    Else
                        MsgBox("You are not allowed to Add/Edit PSG report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If

                Case "PEP"
                    If UserAllowedTo(CanAddPEPReport) = True Then
                        If EditPeriodPOS(frmPEP.txtFacilityID, frmPEP.ComboQuater, frmPEP.ComboYear, POS_PEP) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        ' There is no Exit Sub after this save, but control leaves the Select Case
                        ' and reaches End Sub, so the outcome matches the branches that exit
                        ' explicitly.
                        SaveData(frmPEP.TableLayoutPanel1, POS_PEP, frmPEP.txtFacilityID, frmPEP.ComboQuater, frmPEP.ComboYear, "PEP")
                    Else
                        MsgBox("You are not allowed to Add/Edit PEP report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If

                Case "GBV"
                    ' GBV is gated by the PMTCT add permission, so the same users who may edit
                    ' PMTCT may edit GBV.
                    If UserAllowedTo(CanAddPMTCTReport) = True Then
                        ' The literal 44 is used both for the lock check and as the SaveData
                        ' value. The Quarter and Annual tabs share it, along with the validation
                        ' key and label "GBV", and differ only in the panel saved.
                        If EditPeriodPOS(frmGBV.txtFacilityID, frmGBV.ComboQuater, frmGBV.ComboYear, 44) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If


                        If frmGBV.TabControl1.SelectedTab.Name = "Quarter" Then
                            If Checks("GBV", frmGBV.tableLayoutPanelGBV) = True Then Exit Sub
                            SaveData(frmGBV.tableLayoutPanelGBV, 44, frmGBV.txtFacilityID, frmGBV.ComboQuater, frmGBV.ComboYear, "GBV")
                            Exit Sub
                        End If
                        If frmGBV.TabControl1.SelectedTab.Name = "Annual" Then
                            If Checks("GBV", frmGBV.TableLayoutPanel1) = True Then Exit Sub
                            SaveData(frmGBV.TableLayoutPanel1, 44, frmGBV.txtFacilityID, frmGBV.ComboQuater, frmGBV.ComboYear, "GBV")
                            Exit Sub
                        End If

                    Else

                        MsgBox("You are not allowed to Add/Edit GBV report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If


                Case "LAB"

                    ' In the LAB case the inner tab is chosen before permission is checked, and
                    ' each inner tab has its own permission. A user may therefore save one
                    ' laboratory sub-report and be refused another.
                    If frmLab.TabControl1.SelectedTab.Name = "Lab" Then

                        If UserAllowedTo(CanAddLABReport) = True Then
                            If EditPeriodPOS(frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, POS_LAB) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            ' The Lab panel goes straight to SaveData with no validation step. The
                            ' Exit Sub after the If block makes sure the PT and ViralLoad tests
                            ' are skipped.
                            SaveData(frmLab.TableLayoutPanel3, POS_LAB, frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, "LAB")
                        Else
                            MsgBox("You are not allowed to Add/Edit LAB report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If
                        Exit Sub
                    End If
                    If frmLab.TabControl1.SelectedTab.Name = "PT" Then
                        ' A disabled proficiency panel marks an out-of-season period. This test
                        ' runs before the permission check, so the season message appears even for
                        ' users who lack the permission.
                        If frmLab.TableLayoutPanel7.Enabled = False Then
                            MsgBox("This report is only reported during SAPR (March) and APR(September)", vbCritical, "Wrong entry")
                            Exit Sub
                        End If

                        ' Proficiency testing has its own permission and POS_PT lock, and it saves
                        ' with no Checks call.
                        If UserAllowedTo(CanAddPTReport) = True Then
                            If EditPeriodPOS(frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, POS_PT) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            SaveData(frmLab.TableLayoutPanel7, POS_PT, frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, "Proficient testing")

                        Else
                            MsgBox("You are not allowed to Add/Edit Proficient testing report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If
                    If frmLab.TabControl1.SelectedTab.Name = "ViralLoad" Then

                        If UserAllowedTo(CanAddVLReport) = True Then
                            If EditPeriodPOS(frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, POS_VL) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            ' Viral load is the only LAB sub-tab validated before saving; the
                            ' check key "ViralLoad" is reused by the SAPR/APR viral load tab.
                            If Checks("ViralLoad", frmLab.TableLayoutPanel2) = True Then Exit Sub
                            SaveData(frmLab.TableLayoutPanel2, POS_VL, frmLab.txtFacilityID, frmLab.ComboQuater, frmLab.ComboYear, "Viral Load")


                        Else
                            MsgBox("You are not allowed to Add/Edit Viral Load report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If

                Case "KP"
                    If frmKP.TabControl1.SelectedTab.Name = "KVP" Then
                        ' The KP sub-reports pass permission names as literal strings rather than
                        ' constants. Each string has to match exactly what UserAllowedTo looks up.
                        If UserAllowedTo("Can Add KVP Report") = True Then
                            ' The literal 211 is used both as the lock value and as the save value
                            ' for the KVP panel.
                            If EditPeriodPOS(frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, 211) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            If Checks("KVP", frmKP.TableLayoutPanel_KVP) = True Then Exit Sub
                            SaveData(frmKP.TableLayoutPanel_KVP, 211, frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, "KVP")
                        Else
                            MsgBox("You are not allowed to Add/Edit KVP report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If
                        Exit Sub
                    End If

                    If frmKP.TabControl1.SelectedTab.Name = "PrEP" Then
                        ' A population category must be chosen, meaning Val of the selection is
                        ' above 0; otherwise the PrEP branch exits silently. Once this outer test
                        ' passes, the identical inner test below is always true.
                        If Val(frmKP.ComboPrEP_PopCategory.SelectedValue) > 0 Then
                            If UserAllowedTo("Can Add PrEP Report") = True Then
                                If Val(frmKP.ComboPrEP_PopCategory.SelectedValue) > 0 Then
                                    ' The population category value goes in the POS position of
                                    ' both the lock check and SaveData, so the lock is tested
                                    ' against the chosen category rather than a fixed constant.
                                    If EditPeriodPOS(frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, frmKP.ComboPrEP_PopCategory.SelectedValue) = False Then
                                        MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                        Exit Sub
                                    End If

                                    If Checks("PrEP", frmKP.TableLayoutPanel_PrEP) = True Then Exit Sub

                                    SaveData(frmKP.TableLayoutPanel_PrEP, frmKP.ComboPrEP_PopCategory.SelectedValue, frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, "PrEP")
                                End If
                            Else
                                MsgBox("You are not allowed to Add/Edit PrEP report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                                Exit Sub
                            End If
                        End If

                        Exit Sub
                    End If

                    If frmKP.TabControl1.SelectedTab.Name = "HTS_SELF" Then

                        If UserAllowedTo("Can Add HTS_SELF Report") = True Then
                            ' Unlike PrEP, HTS_SELF has no guard that a category is chosen.
                            ' Whatever the category combo holds goes directly to the lock check
                            ' and the save.
                            If EditPeriodPOS(frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, frmKP.ComboHTS_SELF_PopCategory.SelectedValue) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            If Checks("HTS_SELF", frmKP.TableLayoutPanel_HTS_SELF) = True Then Exit Sub
                            SaveData(frmKP.TableLayoutPanel_HTS_SELF, frmKP.ComboHTS_SELF_PopCategory.SelectedValue, frmKP.txtFacilityID, frmKP.ComboQuater, frmKP.ComboYear, "HTS_SELF")


                        Else
                            MsgBox("You are not allowed to Add/Edit HTS_SELF report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If
                        Exit Sub
                    End If
                Case "SAPR_APR"
                    ' This path mirrors the LAB form's viral load path: same permission, POS_VL,
                    ' validation key and label. It reads the APR form's panel and period controls
                    ' instead.
                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "ViralLoad" Then

                        If UserAllowedTo(CanAddVLReport) = True Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_VL) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            If Checks("ViralLoad", frmAPR.TableLayoutPanel_ViralLoad) = True Then Exit Sub

                            SaveData(frmAPR.TableLayoutPanel_ViralLoad, POS_VL, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "Viral Load")
                        Else
                            MsgBox("You are not allowed to Add/Edit Viral Load report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If
                        Exit Sub
                    End If
                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "Retention" Then
                        ' ART maturity is required because its SelectedValue is both the lock
                        ' value and the save value. Empty combo text stops here with a prompt,
                        ' before the permission is checked.
                        If Len(frmAPR.ComboARTMaturity.Text) > 0 Then

                            ' The retention tab is gated by the CTC permission and validated under
                            ' Program_Retention, the same key as the CTC form's retention tab.
                            If UserAllowedTo(CanAddCTCReport) = True Then
                                If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, frmAPR.ComboARTMaturity.SelectedValue) = False Then
                                    MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                    Exit Sub
                                End If
                                If Checks(Program_Retention, frmAPR.TableLayoutPanel_Retention) = True Then Exit Sub
                                SaveData(frmAPR.TableLayoutPanel_Retention, frmAPR.ComboARTMaturity.SelectedValue, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "Retention")

                            Else
                                MsgBox("You are not allowed to Add/Edit Retention report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                                Exit Sub
                            End If

                        Else
                            MsgBox("Please select ART maturity", vbCritical, "Followup Month")
                            Exit Sub
                        End If


                        Exit Sub
                    End If
                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TX_TB" Then

                        ' Every SAPR/APR sub-tab except viral load is gated by the CTC add
                        ' permission, and each one returns right after its single save attempt.
                        If UserAllowedTo(CanAddCTCReport) = True Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_TX_TB) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            If Checks(Program_TX_TB, frmAPR.TableLayoutPanel_TX_TB) = True Then Exit Sub
                            SaveData(frmAPR.TableLayoutPanel_TX_TB, POS_TX_TB, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_TB")

                        Else
                            MsgBox("You are not allowed to Add/Edit TX_TB report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If
                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TB_PREV" Then

                        If UserAllowedTo(CanAddCTCReport) = True Then
                            ' TB_PREV and TX_TB each have their own POS constant and validation
                            ' key, so their locks are tested separately from the quarterly value.
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_TB_PREV) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            If Checks(Program_TB_PREV, frmAPR.TableLayoutPanel_TB_PREV) = True Then Exit Sub
                            SaveData(frmAPR.TableLayoutPanel_TB_PREV, POS_TB_PREV, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TB_PREV")

                        Else
                            MsgBox("You are not allowed to Add/Edit TB_PREV report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If

                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TX_NEW_CURR" Then

                        If UserAllowedTo(CanAddCTCReport) = True Then
                            ' TX_NEW_CURR, TX_RTT and TX_ML all lock and save under POS_Quarterly,
                            ' the same value the CTC quarterly report passes, so they share that
                            ' lock check. Only TX_NEW_CURR validates its panel before saving.
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_Quarterly) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            If Checks(Program_TX_NEW_CURR, frmAPR.TableLayoutPanel_TX_NEW_CURR) = True Then Exit Sub
                            SaveData(frmAPR.TableLayoutPanel_TX_NEW_CURR, POS_Quarterly, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_NEW_CURR")

                        Else
                            MsgBox("You are not allowed to Add/Edit TX_NEW_CURR report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If
                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TX_RTT" Then

                        If UserAllowedTo(CanAddCTCReport) = True Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_Quarterly) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            SaveData(frmAPR.TableLayoutPanel_TX_RTT, POS_Quarterly, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_RTT")

                        Else
                            MsgBox("You are not allowed to Add/Edit TX_RTT report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If

                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "TX_ML" Then

                        If UserAllowedTo(CanAddCTCReport) = True Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_Quarterly) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            SaveData(frmAPR.TableLayoutPanel_TX_ML, POS_Quarterly, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_ML")

                        Else
                            MsgBox("You are not allowed to Add/Edit TX_ML report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If

                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "Analysis" Then

                        If UserAllowedTo(CanAddCTCReport) = True Then
                            ' The Analysis tab reads the TPT panel, uses the literal 27 as both
                            ' lock value and save value, and saves under the label "TPT Analysis".
                            ' There is no validation step.
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, 27) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            SaveData(frmAPR.TableLayoutPanel_TPT, 27, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TPT Analysis")
                        Else
                            MsgBox("You are not allowed to Add/Edit Analysis report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If

                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "HTN" Then

                        If UserAllowedTo(CanAddCTCReport) = True Then
                            ' HTN locks and saves under POS_TX_HTN and writes the TX_HTN panel
                            ' with no Checks call.
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, POS_TX_HTN) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            SaveData(frmAPR.TableLayoutPanel_TX_HTN, POS_TX_HTN, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "TX_HTN")
                        Else
                            MsgBox("You are not allowed to Add/Edit TX_HTN report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If

                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "SC_ARVDISP" Then

                        If UserAllowedTo(CanAddCTCReport) = True Then
                            ' The SC_ARVDISP and SC_CURR tabs use the literals 93 and 94
                            ' respectively as both lock value and save value, one value per tab.
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, 93) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            SaveData(frmAPR.TableLayoutPanel_SC_ARVDISP, 93, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "SC_ARVDISP")
                        Else
                            MsgBox("You are not allowed to Add/Edit SC_ARVDISP report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If

                    If frmAPR.tabcontrol_SAPR_APR.SelectedTab.Name = "SC_CURR" Then

                        If UserAllowedTo(CanAddCTCReport) = True Then
                            If EditPeriodPOS(frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, 94) = False Then
                                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                                Exit Sub
                            End If
                            SaveData(frmAPR.tableLayoutPanel_SC_CURR, 94, frmAPR.txtFacilityID, frmAPR.ComboQuater, frmAPR.ComboYear, "SC_CURR")
                        Else
                            MsgBox("You are not allowed to Add/Edit SC_CURR report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                            Exit Sub
                        End If

                        Exit Sub
                    End If
                Case "UHURU TB"
                    If UserAllowedTo(CanAddTBReport) = True Then
                        ' The literal 212 is both the lock value and the save value here, and this
                        ' branch is the one gated by CanAddTBReport.
                        If EditPeriodPOS(frmUHURU_TB.txtFacilityID, frmUHURU_TB.ComboQuater, frmUHURU_TB.ComboYear, 212) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        SaveData(frmUHURU_TB.tableLayoutPanel1, 212, frmUHURU_TB.txtFacilityID, frmUHURU_TB.ComboQuater, frmUHURU_TB.ComboYear, "UHURU TB")

                    Else
                        MsgBox("You are not allowed to Add/Edit UHURU TB report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If
                Case "BEM"
                    If UserAllowedTo(CanAddBEMONCReport) = True Then
                        ' The BEM tab locks and saves under POS_BEM with the label "BEMONC",
                        ' without validation.
                        If EditPeriodPOS(frmBEM.txtFacilityID, frmBEM.ComboQuater, frmBEM.ComboYear, POS_BEM) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        SaveData(frmBEM.TableLayoutPanel3, POS_BEM, frmBEM.txtFacilityID, frmBEM.ComboQuater, frmBEM.ComboYear, "BEMONC")
                        Exit Sub

                    Else
                        MsgBox("You are not allowed to Add/Edit BEMONC report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If
                Case "Monthly"
                    If UserAllowedTo(CanAddCTCReport) = True Then
                        If EditPeriodPOS(frmMonthly.txtFacilityID, frmMonthly.ComboQuater, frmMonthly.ComboYear, POS_Monthly) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        ' Checks1 validates two panels together, but only TableLayoutPanel1 is
                        ' passed to SaveData. The second panel takes part in the check and is not
                        ' saved here.
                        If Checks1(Program_Monthly, frmMonthly.TableLayoutPanel1, frmMonthly.TableLayoutPanel2) = True Then Exit Sub
                        SaveData(frmMonthly.TableLayoutPanel1, POS_Monthly, frmMonthly.txtFacilityID, frmMonthly.ComboQuater, frmMonthly.ComboYear, "Monthly Report")
                    Else
                        MsgBox("You are not allowed to Add/Edit Monthly report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If

                Case "EAC"

                    ' EAC is gated by the CTC add permission, then locked and validated under its
                    ' own POS_EAC and Program_EAC values.
                    If UserAllowedTo(CanAddCTCReport) = True Then
                        If EditPeriodPOS(frmEAC.txtFacilityID, frmEAC.ComboQuater, frmEAC.ComboYear, POS_EAC) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        If Checks(Program_EAC, frmEAC.TableLayoutPanel1) = True Then Exit Sub
                        SaveData(frmEAC.TableLayoutPanel1, POS_EAC, frmEAC.txtFacilityID, frmEAC.ComboQuater, frmEAC.ComboYear, "EAC Report")
                    Else
                        MsgBox("You are not allowed to Add/Edit Monthly report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If

                Case "CCS"
                    If UserAllowedTo(CanAddCCSReport) = True Then
                        If EditPeriodPOS(frmCCS.txtFacilityID, frmCCS.ComboQuater, frmCCS.ComboYear, POS_CCS) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If
                        ' CCS is validated under Program_CCS before the save. A failed check
                        ' leaves the panel unsaved and the user on the same tab.
                        If Checks(Program_CCS, frmCCS.TableLayoutPanel3) = True Then Exit Sub
                        SaveData(frmCCS.TableLayoutPanel3, POS_CCS, frmCCS.txtFacilityID, frmCCS.ComboQuater, frmCCS.ComboYear, "CCS")
                    Else
                        MsgBox("You are not allowed to Add/Edit CCS report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If


                Case "MC"
                    If UserAllowedTo(CanAddMCReport) = True Then
                        ' This top-level MC page belongs to a different form from the PMTCT form's
                        ' MC sub-tab. It saves under POS_MaleC rather than POS_MC, so the two
                        ' never share a POS value.
                        If EditPeriodPOS(frmMC.txtFacilityID, frmMC.ComboQuater, frmMC.ComboYear, POS_MaleC) = False Then
                            MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                            Exit Sub
                        End If

                        SaveData(frmMC.TableLayoutPanel3, POS_MaleC, frmMC.txtFacilityID, frmMC.ComboQuater, frmMC.ComboYear, "Male Circumcision")

                    Else
                        MsgBox("You are not allowed to Add/Edit MC report for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If

                    Exit Sub

                Case "Covid19"
                    If UserAllowedTo("Can Add Covid19") = True Then
                        ' Covid19 skips the period lock entirely. Beyond the permission, its only
                        ' precondition is a non-empty IPD/OPD choice.
                        If frmCovid19.ComboIPDOPD.Text = "" Then
                            MsgBox("Select IPD/OPD", vbCritical, "Error")
                            Exit Sub
                        End If
                        ' Val turns the IPD/OPD SelectedValue into the number passed in the POS
                        ' position; a non-numeric value becomes 0.
                        SaveData(frmCovid19.TableLayoutPanel1, Val(frmCovid19.ComboIPDOPD.SelectedValue), frmCovid19.txtFacilityID, frmCovid19.ComboQuater, frmCovid19.ComboYear, "Covid19")
                    Else
                        MsgBox("You are not allowed to Add/Edit Admission data for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If


                    Exit Sub
                Case "DATIM Narrative"
                    ' The narrative tab is the only tab allowed past the freeze, but it still
                    ' needs the comments permission. AddComments does the saving instead of
                    ' SaveData.
                    If UserAllowedTo(CanAddComments) = True Then
                        AddComments()

                    Else
                        MsgBox("You are not allowed to Add/Edit Stock language for this Project", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If
                Case "Target"
                    ' Target entry skips the period lock and writes every quarter in one click,
                    ' calling SaveData once per quarter item with the same panel.
                    If UserAllowedTo(CanAddTarget) = True Then


                        ' A disaggregation must be chosen before any quarter is written. In VB,
                        ' Nothing and "" compare equal for strings, so each test alone already
                        ' covers both cases.
                        If frmTarget.ComboDisagregate.Text = vbNullString Or frmTarget.ComboDisagregate.Text = "" Then
                            MsgBox("Select Age disagregate", vbCritical, "Error")
                            Exit Sub
                        End If

                        ' The loop changes the visible quarter selection as it runs and leaves the
                        ' last quarter selected when it finishes. With an empty quarter list,
                        ' nothing is saved and no message appears.
                        For i As Integer = 0 To frmTarget.ComboQuater.Items.Count - 1

                            frmTarget.ComboQuater.SelectedIndex = i

                            'IF FIRST QUARTER IS OCT-DEC RUN DECREASING THE YEAR
                            If frmTarget.ComboQuater.Text = "Oct-Dec" And Val(frmTarget.ComboYear.Text) > 0 Then
                                ' The year is lowered by one only while the Oct-Dec quarter is
                                ' saved, then raised again at the matching step below. For
                                ' example, a year of 5 is saved as 4 for Oct-Dec and set back to 5
                                ' before the next quarter. A blank or non-numeric year gives Val 0
                                ' and is left untouched.
                                frmTarget.ComboYear.Text = Val(frmTarget.ComboYear.Text) - 1
                            End If

                            ' The disaggregate id is written into txtValue.TabIndex before every
                            ' SaveData call; a non-numeric SelectedValue gives 0.
                            frmTarget.txtValue.TabIndex = Val(frmTarget.ComboDisagregate.SelectedValue.ToString)
                            SaveData(frmTarget.TableLayoutPanel1, POS_Target, frmTarget.txtFacilityID, frmTarget.ComboQuater, frmTarget.ComboYear, "Pepfar target")

                            ' Restoring after the save keeps the year combo at its starting value
                            ' for the next quarter and once the loop ends, so the shift applies to
                            ' the Oct-Dec write alone.
                            If frmTarget.ComboQuater.Text = "Oct-Dec" And Val(frmTarget.ComboYear.Text) > 0 Then
                                frmTarget.ComboYear.Text = Val(frmTarget.ComboYear.Text) + 1
                            End If
                        Next

                    Else
                        MsgBox("You are not allowed to Add/Edit target for this facility, Contact your regional M&E officer for approval", vbCritical, "ACCESS DENIED")
                        Exit Sub
                    End If

                Case "Tracking"

                    ' Tracking has no permission, lock or validation step in this sub;
                    ' SaveDataTracing is called directly.
                    SaveDataTracing()

                Case "TAF"

                    ' The TAF page picks between AddTAF and AddTripReport by inner tab. Like
                    ' tracking, it calls them without a permission or lock check here, and any
                    ' other inner tab does nothing.
                    If frmTAF.TabControl1.SelectedTab.Name = "TAF" Then
                        AddTAF()
                    End If
                    If frmTAF.TabControl1.SelectedTab.Name = "TripReport" Then
                        AddTripReport()
                    End If

            End Select

        Else
            ' Reached only when TabControl1 holds no pages.
            MsgBox("You have not selected any report to save", vbInformation)
        End If


    End Sub

#End Region
End Class
