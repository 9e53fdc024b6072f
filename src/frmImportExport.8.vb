' Validates the user's selections and then runs the action named by the shared ClickOption value:
' loading, uploading or downloading data, building reports, aggregating form panels, filling in
' the user form, drawing graphs, building pivots, or editing the reporting period. The checks read
' the shared counters Reg, Dis, Fac, Prog, PO and Per, so SetCriteriaVariableValues and criteria
' must run first. ReSetCriteriaVariableValues runs only when the checks pass. Separate handlers
' repaint the progress display on each timer tick, run DATIM, and change which lists are shown
' when the level combo changes in offline new-pivot mode.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Data.OleDb
Imports System

Partial Public Class frmImportExport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passed to CreatTemplates when ClickOption is "ExcellReport".
    ''' </summary>
    Dim MelnemexReport As String

    ''' <summary>
    ''' Each failed check exits early, so ReSetCriteriaVariableValues at the end is skipped and the
    ''' criteria values stay set.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        LevelSelection = comboGtrend.Text
        SetCriteriaVariableValues()
        criteria()
        ' Location checks are skipped only when cmdLive is unchecked and ClickOption is
        ' "NewPivotTable". The checks run in order, so only the first gap is reported: with Reg =
        ' 2 and Dis = 0, the user sees the District message and nothing else.
        If Not (cmdLive.CheckState = CheckState.Unchecked And ClickOption = "NewPivotTable") Then
            If Reg = 0 Then
                MsgBox("You have not yet selected the Region")
                Exit Sub
            ElseIf Dis = 0 Then
                MsgBox("You have not yet selected the District")
                Exit Sub
            ElseIf Fac = 0 Then
                MsgBox("You have not yet selected the facilities")
                Exit Sub
            End If
        End If

        ' Program, point of service and period are required for every option, including an offline
        ' new pivot.
        If Prog = 0 Then
            MsgBox("You have not yet selected the program")
            Exit Sub
        ElseIf PO = 0 Then
            MsgBox("You have not yet selected the Program/Point of service")
            Exit Sub
        ElseIf Per = 0 Then
            MsgBox("You have not yet selected the reporting period")
            Exit Sub
        End If

        ' If ClickOption matches no case, nothing runs here and only the reset below takes effect.
        Select Case ClickOption
            Case "Load Data"
                LoadData(Facilities, ReportingPeriod, POSID)
            Case "Upload"
                ImportDataToServer()
            Case "Download"
                If checkBulkDownload.CheckState = CheckState.Checked Then
                    Call InsertBulkData_Download()
                Else
                    ImportDataToLocalFile()
                End If
            Case "DATIMReport"
                GenerateDATIMxml()
            Case "Completeness"
                RunCompleteness()
            Case "Aggregate"
                ' The panels are passed in sequence. clearCD4 runs after the three CTC panels and
                ' before the PMTCT ones.
                DataAgreagte(frmCTC.TableLayoutPanel3)
                DataAgreagte(frmCTC.TableLayoutPanel13) 'cd4 sub IIT
                DataAgreagte(frmCTC.TableLayoutPanel4)
                clearCD4()
                DataAgreagte(frmPMTCT.TableLayoutPanel2)
                DataAgreagte(frmPMTCT_new.TableLayoutPanel2)
                DataAgreagte(frmPMTCT.TableLayoutPanel1)
                DataAgreagte(frmPMTCT_new.TableLayoutPanel1)
                DataAgreagte(frmPMTCT.TableLayoutPanel4)
                DataAgreagte(frmPMTCT_new.TableLayoutPanel4)
                DataAgreagte(frmPMTCT_new.TableLayoutPanel3) 'HEI
                DataAgreagte(frmPMTCT_new.TableLayoutPanel1)
                DataAgreagte(frmPMTCT_new.TableLayoutPanel2)
                DataAgreagte(frmHTC.TableLayoutPanel25)
                DataAgreagte(frmHTC.TableLayoutPanel2) 'hts ptnc
                DataAgreagte(frmPE.TableLayoutPanel23)
                DataAgreagte(frmPE.TableLayoutPanel1)
                DataAgreagte(frmPE.TableLayoutPanel2)
                DataAgreagte(frmPSG.TableLayoutPanel3)
                DataAgreagte(frmPEP.TableLayoutPanel1)
                DataAgreagte(frmLab.TableLayoutPanel3)
                DataAgreagte(frmLab.TableLayoutPanel7)
                DataAgreagte(frmLab.TableLayoutPanel1)
                DataAgreagte(frmLab.TableLayoutPanel2)
                DataAgreagte(frmBEM.TableLayoutPanel3)
                DataAgreagte(frmCCS.TableLayoutPanel3)
                DataAgreagte(frmCCS.TableLayoutPanel3)
                DataAgreagte(frmMC.TableLayoutPanel3)
                DataAgreagte(frmAPR.TableLayoutPanel_Retention)
                DataAgreagte(frmAPR.TableLayoutPanel_ViralLoad)
                DataAgreagte(frmAPR.TableLayoutPanel_TX_TB)
                DataAgreagte(frmAPR.TableLayoutPanel_TB_PREV)
                DataAgreagte(frmAPR.TableLayoutPanel_TX_NEW_CURR)
                DataAgreagte(frmGBV.TableLayoutPanel1)
                DataAgreagte(frmMonthly.TableLayoutPanel1)
                DataAgreagte(frmEAC.TableLayoutPanel1)
                DataAgreagte(frmAPR.TableLayoutPanel_TX_ML)
                DataAgreagte(frmAPR.TableLayoutPanel_TX_RTT)
                DataAgreagte(frmAPR.TableLayoutPanel_HVL)
                DataAgreagte(frmAPR.TableLayoutPanel_TPT)
                DataAgreagte(frmAPR.TableLayoutPanel_TX_HTN)
                DataAgreagte(frmKP.TableLayoutPanel_HTS_SELF)
                DataAgreagte(frmKP.TableLayoutPanel_KVP)
                DataAgreagte(frmKP.TableLayoutPanel_PrEP)
            Case "User"
                ' Validation has already required Reg to be nonzero here. With Reg = 1, every
                ' checked item writes its second column in turn, so the last checked region wins.
                ' With Reg = 2 or more, "Central" is used.
                If Reg = 1 Then
                    For Each item In ListRegion.Items
                        If item.Checked = True Then
                            frmAddUser.txtRegion.Text = item.SubItems(1).Text
                        End If
                    Next
                ElseIf Reg > 1 Then
                    frmAddUser.txtRegion.Text = "Central"
                End If

                Me.Close()
            Case "Graph"
                DrawGraph(FolderBrowserDialog1, "Quarterly")
                Me.Close()

            Case "DataTable"
                GenSlides(FolderBrowserDialog1)
            Case "PivotTable"
                CreatPivot(comboGtrend.Text)

            Case "NewPivotTable"
                Dim selev As String = comboGtrend.Text
                ' With live data, CreatNewPivot is used. Otherwise CreatPivotLevel gets the level
                ' text captured from comboGtrend.
                If cmdLive.CheckState = CheckState.Checked Then
                    CreatNewPivot()
                Else
                    CreatPivotLevel(selev)
                End If
            Case "Covid19Report"

                CovidReport()

            Case "MonthlyReport"

                MonthlyReport()
            Case "ExcellReport"

                Call CreatTemplates(MelnemexReport)
            Case "CDCReport"
                CDCReport(FolderBrowserDialog1)
            Case "EditPeriod"
                ' Clearing first stops Fill from mixing in rows left over from an earlier
                ' selection.
                If Dataset_Facilities.Tables.Contains("tblHTC_POS") Then
                    Dataset_Facilities.Tables("tblHTC_POS").Clear()
                End If


                ' Only rows whose URS_ID is in FilterFacilities and whose POS1 is in FilterPOS are
                ' fetched, so Find below can only match those.
                Dim strSQL = "Select * FROM tblHTC_POS WHERE URS_ID IN (" & FilterFacilities & ") and POS1 IN (" & FilterPOS & ")"
                Dim da As New SqlDataAdapter(strSQL, HSESDB)
                ' FillSchema with SchemaType.Source brings in the table's primary key. Rows.Find
                ' needs that key and fails without it, and each Find passes a two-value array, so
                ' the key must have two columns.
                da.FillSchema(Dataset_Facilities, SchemaType.Source, "tblHTC_POS")
                da.Fill(Dataset_Facilities, "tblHTC_POS")
                ' The builder generates the UPDATE command from the SELECT. OverwriteChanges makes
                ' the update match on the key only, so values changed by others since the fetch
                ' are overwritten. Up to 100 updates are sent per round trip.
                Dim cmdBuilder As New SqlCommandBuilder(da)
                cmdBuilder.ConflictOption = ConflictOption.OverwriteChanges
                da.UpdateBatchSize = 100
                Dim tblPOS As DataTable = Dataset_Facilities.Tables("tblHTC_POS")
                ' For each checked facility, each checked POS item and then each checked program
                ' item is tried as a key pair. For example, 2 facilities and 3 POS items give up
                ' to 6 rows set to ReportingPeriod. Pairs with no row are skipped silently.
                For Each itemFac In ListFacility.Items
                    Dim drSelect As DataRow
                    If itemFac.Checked = True Then
                        For Each itmePOS In ListPOS.Items
                            If itmePOS.Checked = True Then
                                drSelect = tblPOS.Rows.Find(New Object() {itemFac.text, itmePOS.text})
                                If Not drSelect Is Nothing Then
                                    drSelect.BeginEdit()
                                    drSelect("EditPeriod") = ReportingPeriod
                                    drSelect.EndEdit()
                                End If
                            End If
                        Next
                        For Each itmePOS In ListProgram.Items
                            If itmePOS.Checked = True Then
                                drSelect = tblPOS.Rows.Find(New Object() {itemFac.text, itmePOS.text})
                                If Not drSelect Is Nothing Then
                                    drSelect.BeginEdit()
                                    drSelect("EditPeriod") = ReportingPeriod
                                    drSelect.EndEdit()
                                End If
                            End If
                        Next
                    End If
                Next

                ' Only Yes calls Update. No or Cancel send nothing to the database.
                If MsgBox("Save data to the database", MsgBoxStyle.YesNoCancel, Nothing) = MsgBoxResult.Yes Then
                    da.Update(Dataset_Facilities, "tblHTC_POS")

                    MsgBox("Period successfully updated")
                Else
                    MsgBox("update rollback")
                End If
        End Select

        ' Clears the criteria values set at the start, so the next action recomputes them.
        Call ReSetCriteriaVariableValues()
    End Sub

    ''' <summary>
    ''' Forces the progress bar and Label4 to repaint on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ProgressBar1.Refresh()
        Label4.Refresh()
    End Sub
    ''' <summary>
    ''' criteria runs before RunDATIM, but none of the selection checks in cmdOk_Click are applied
    ''' here.
    ''' </summary>
    Private Sub cmdRunDATIM_Click(sender As Object, e As EventArgs) Handles cmdRunDATIM.Click
        criteria()
        RunDATIM()
    End Sub

    Private Sub comboGtrend_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboGtrend.SelectedIndexChanged
        Call criteria()
        ' Criteria are recomputed on every level change. The list layout changes only in offline
        ' new-pivot mode, and other levels leave the lists as they are.
        If cmdLive.CheckState = CheckState.Unchecked And ClickOption = "NewPivotTable" Then
            ' For VELTETEC only the program list stays visible, relabelled as the report choice.
            If comboGtrend.Text = "VELTETEC" Then
                ListProgram.Visible = True
                ListPOS.Visible = False
                ListPeriod.Visible = False
                ListRegion.Visible = False
                ListDistricts.Visible = False
                ListFacility.Visible = False

                ' Paging stays enabled even though only the program list is visible.
                cmdPrevious.Enabled = True
                cmdNext.Enabled = True

                CheckRegion.Visible = False
                CheckDistrict.Visible = False
                CheckFacility.Visible = False
                CheckProgram.Visible = True
                Label1.Text = "Select Report"
            End If
        End If
    End Sub


End Class
