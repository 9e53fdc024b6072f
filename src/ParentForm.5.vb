Partial Public Class ParentForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Report forms by TabPage name, the key cmdSave/cmdDelete select on.
    ''' </summary>
    Private ReadOnly ReportForms As New Dictionary(Of String, Func(Of Form)) From {
        {"CTC", Function() frmCTC}, {"PMTCT_NEW", Function() frmPMTCT_new}, {"HTC", Function() frmHTC}, {"PE", Function() frmPE},
        {"PSG", Function() frmPSG}, {"PEP", Function() frmPEP}, {"GBV", Function() frmGBV}, {"LAB", Function() frmLab},
        {"KP", Function() frmKP}, {"SAPR_APR", Function() frmAPR}, {"UHURU TB", Function() frmUHURU_TB}, {"BEM", Function() frmBEM},
        {"Monthly", Function() frmMonthly}, {"EAC", Function() frmEAC}, {"CCS", Function() frmCCS}, {"MC", Function() frmMC},
        {"Covid19", Function() frmCovid19}, {"DATIM Narrative", Function() frmComments}, {"Target", Function() frmTarget},
        {"Tracking", Function() frmTracking}, {"TAF", Function() frmTAF}}

    ''' <summary>
    ''' These forms open modally on every double-click and get their combos filled each time, with
    ''' no tab.
    ''' </summary>
    Private ReadOnly Dialogs As New Dictionary(Of String, Func(Of Form)) From {
        {"frmUserAccount", Function() frmUserAccount}, {"frmChangePassword", Function() frmChangePassword}, {"frmServer2", Function() frmServer2},
        {"frmSiteSencus", Function() frmSiteSencus}, {"frmCTC2DB", Function() frmCTC2DB}, {"frmCustomGraph", Function() frmCustomGraph},
        {"frmDATIMUpload", Function() frmDATIMUpload}, {"frmDATIMImportFile", Function() frmDATIMImportFile}, {"frmSendSMS", Function() frmSendSMS}}

    ''' <summary>
    ''' These keys open frmImportExport, which learns the chosen task from ClickOption.
    ''' </summary>
    Private ReadOnly Wizards() As String = {"DataTable", "PivotTable", "NewPivotTable", "Graph", "ExcellReport", "MonthlyReport", "Covid19Report", "DATIMReport", "EditPeriod", "CDCReport"}

    Private Sub ListView_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick, ListView2.DoubleClick, ListView3.DoubleClick, ListView4.DoubleClick
        Dim lv As ListView = CType(sender, ListView)
        ' A double-click on empty space selects nothing and is ignored.
        If lv.SelectedItems.Count = 0 Then Exit Sub
        Dim key As String = lv.SelectedItems(0).Name
        If ReportForms.ContainsKey(key) Then
            ' A tab already open is only reselected, so its form is created, embedded and filled
            ' only the first time.
            If Not TabControl1.TabPages.ContainsKey(key) Then
                Dim f As Form = ReportForms(key)()
                Dim tp As New TabPage(lv.SelectedItems(0).Text) With {.Name = key}
                ' A form must stop being top-level before it can be added to a TabPage's controls;
                ' otherwise Controls.Add throws.
                f.TopLevel = False
                f.FormBorderStyle = FormBorderStyle.None
                ' A form that sizes itself to its content (frmCTC) fights the Fill dock in Mono's layout
                ' without end and never paints; docked, it scrolls its content instead.
                f.AutoSize = False
                f.Dock = DockStyle.Fill
                tp.Controls.Add(f)
                TabControl1.TabPages.Add(tp)
                f.Show()
                FillFormCombos(f, key)
            End If
            TabControl1.SelectedTab = TabControl1.TabPages(key)
            TabControl1.Visible = True
            cmdClose.Show()
        ElseIf Wizards.Contains(key) Then
            ' ShowDialog cannot open a form that is already visible, so an open wizard is closed
            ' before it is set up again.
            If frmImportExport.Visible Then frmImportExport.Close()
            ClickOption = key
            frmImportExport.cmdOk.Text = lv.SelectedItems(0).Text
            frmImportExport.checkBulkDownload.Visible = False
            ' Both PivotTable and NewPivotTable end in "PivotTable", so the trend box shows for
            ' both.
            frmImportExport.comboGtrend.Visible = key.EndsWith("PivotTable")
            frmImportExport.LabelGTrend.Visible = key.EndsWith("PivotTable")
            frmImportExport.cmdRunDATIM.Visible = (key = "ExcellReport")
            frmImportExport.ShowDialog()
        ElseIf key = "ImportUserSettings" Then
            ImportUserSettingsToLocalFile()
        ElseIf key = "IndicatorDefinitions" Then
            RegisterIndicatorDefinitions()
        ElseIf Dialogs.ContainsKey(key) Then
            ' The factories return the same form instances as ReportForms, so a dialog's lists are
            ' bound again before each showing.
            Dim f As Form = Dialogs(key)()
            FillFormCombos(f, key)
            f.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Binds the form's region, year, period and staff lists (found by control name), with frmLoaded
    ''' False so the forms' change handlers skip their lookups while the lists are bound.
    ''' </summary>
    Private Sub FillFormCombos(ByVal f As Form, ByVal key As String)
        frmLoaded = False
        ' Controls.Find with True also searches panels and tab pages inside the form. Only the
        ' first control with each name is used, and a control that is not a ComboBox is skipped.
        For Each cName As String In {"ComboRegion", "ComboYear", "ComboQuater", "ComboFollowupMonth", "ComboARTMaturity", "NameofTraveller", "ComboStaffName", "ISName", "DPName", "EDName", "ComboIPDOPD"}
            Dim found() As Control = f.Controls.Find(cName, True)
            If found.Length = 0 OrElse Not TypeOf found(0) Is ComboBox Then Continue For
            Dim cb As ComboBox = CType(found(0), ComboBox)
            Select Case cName
                Case "ComboRegion" : FillComboboxRegion(cb)
                Case "ComboYear" : FillComboboxPeriodYear(cb)
                Case "ComboQuater"
                    ' The period list follows the form. For example, HTC gets months, LAB and KP
                    ' get the monthly semi-annual list, and CTC falls through to quarters.
                    Select Case key
                        Case "HTC", "Monthly", "PMTCT_NEW", "Tracking" : FillComboboxPeriodMonthly(cb)
                        Case "LAB", "KP" : FillComboboxPeriodMonthlySAPR(cb)
                        Case "SAPR_APR" : FillComboboxPeriod_SAPR_APR(cb)
                        Case "Covid19" : FillComboCovidPeriod(cb, Format(ReportDate, "MMdd")) ' the day, saved as YYMMDD with the year
                        Case Else : FillComboboxPeriodQuarterly(cb)
                    End Select
                Case "ComboFollowupMonth" : FillComboboxFollowupMonth(cb)
                Case "ComboARTMaturity" : FillComboboxARTMaturity(cb)
                Case "NameofTraveller", "ComboStaffName" : FillComboStaff(cb)
                Case "ISName", "DPName", "EDName" : FillComboSupervisor(cb)
                Case "ComboIPDOPD" : FillComboIPDOPD(cb)
            End Select
        Next
        ' These two forms have program lists outside the named set above, so they are bound by
        ' their key.
        If key = "Target" Then FillComboboxProgram(frmTarget.ComboProgram)
        If key = "DATIM Narrative" Then
            FillComboboxDataReviewProgram(frmComments.ComboProgram)
            ' the projects (tblFacilities.Organ) whose narratives are kept under their OrganID
            frmComments.ComboProject.ValueMember = "OrganID"
            frmComments.ComboProject.DisplayMember = "Organ"
            ' ToTable(True, ...) keeps each distinct OrganID and Organ pair once, so a project
            ' with many facilities appears only once.
            frmComments.ComboProject.DataSource = Dataset_Facilities.Tables("tblFacilities").DefaultView.ToTable(True, "OrganID", "Organ")
        End If
        frmLoaded = True
    End Sub
End Class
