Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

''' <summary>
''' Code elsewhere reads these shared values directly, so the Load routines below depend on filter
''' lists and connections being set before they run.
''' </summary>
Module ModVariables
    ''' <summary>
    ''' Comma lists written for IN (...), set by UserSettings: codes quoted ('01','02'), URSID, POSID
    ''' and ReportPeriod (YearID &amp; PeriodID) unquoted. The ...1 copies are overwritten by the wizard.
    ''' </summary>
    Public FilterRegions, FilterDistricts, FilterFacilities, FilterPOS, FilterReportPeriod As String
    Public FilterFacilities1, FilterPOS1, FilterReportPeriod1 As String
    Public FilterRegName, FilterOrganName, FilterOrganID As String
    Public ServerName, Status1, Timeremain, ClickOption As String
    ''' <summary>
    ''' This is set once, when the module is first used, so it keeps that day until code assigns it;
    ''' FillFormCombos takes its month and day for the Covid-19 period list.
    ''' </summary>
    Public ReportDate As Date = Today

    ''' <summary>
    ''' LoadCriteriadataset gives this set the AllDataValue table and keys it on URSID,
    ''' ReportPeriod, POS and IndicatorID.
    ''' </summary>
    Public Dataset_AllDataValue As New DataSet
    Public Dataset_AllDataValue1 As New DataSet
    Public DatasetAllData As New DataSet
    ''' <summary>
    ''' Its two tables are read through the patient-level connection, not HSESDB.
    ''' </summary>
    Public Dataset_PatientLevel As New DataSet

    Public sSQL_tblAllDataValue As String
    Public sSQL_tblUser As String = "SELECT * FROM tblUser"
    ''' <summary>
    ''' The access queries are also spliced into the LoadCriteriadataset table list, so changing
    ''' them changes what tblUserAccess and tblAccessType hold in Dataset_Facilities.
    ''' </summary>
    Public sSQL_tblUserAccess As String = "SELECT * FROM tblUserAccess"
    Public sSQL_tblAccessType As String = "SELECT * FROM tblAccessType"

    Public Sub LoadQuery()
        ' The QueryID key is what lets QueryIndicator_Parameter find rows with Rows.Find, so this
        ' must run before any query is resolved.
        LoadTable(Dataset_Query, "tblQueryRef", "SELECT QueryID, Category, ID, Description, QueryText FROM tblQueryRef ORDER BY QueryID", "QueryID")
    End Sub

    ''' <summary>
    ''' The QueryText of tblQueryRef row QueryID. A stored text names another stored query as {QueryID}
    ''' (e.g. "SELECT * FROM ({TX_CURR}) AS A"); each such name is replaced by that query's text, itself
    ''' resolved the same way. Braces naming no stored query, and the placeholders callers replace
    ''' (" &amp; EndDate &amp; " ...), stay as they are. Callers set loopCounter = 0 first; it counts the
    ''' expansions and stops a query that names itself.
    ''' </summary>
    Public Function QueryIndicator_Parameter(ByVal QueryID As String) As String
        Dim table As DataTable = Dataset_Query.Tables("tblQueryRef")
        ' Until LoadQuery has run there is no table, and every lookup gives the empty string.
        If table Is Nothing Then Return ""
        Dim row As DataRow = table.Rows.Find(QueryID)
        ' An unknown top-level ID also gives "", but an unknown {name} inside a text is left as
        ' written by the check in the Replace below.
        If row Is Nothing Then Return ""
        ' The counter covers every expansion in one resolution, not only depth. For example, a
        ' text naming {A} and {B}, where A names {C}, raises it by 4 in all.
        loopCounter += 1
        If loopCounter > 100 Then
            ' Once over the limit, this level returns "", which is spliced into its parent's text,
            ' and the outer calls go on.
            MsgBox("Stored query " & QueryID & " names itself", MsgBoxStyle.Critical)
            Return ""
        End If
        ' The pattern takes one run of letters, digits, underscores or hyphens inside braces, so
        ' "{TX_CURR}" gives TX_CURR, while "{a b}" or a brace-free placeholder is not touched.
        Return Regex.Replace(row("QueryText").ToString, "\{([\w\-]+)\}", Function(m) If(table.Rows.Find(m.Groups(1).Value) Is Nothing, m.Value, QueryIndicator_Parameter(m.Groups(1).Value)))
    End Function

    ''' <summary>
    ''' Fills (after emptying) one in-memory table; Keys names its primary key columns for Rows.Find.
    ''' </summary>
    Public Sub LoadTable(ByVal ds As DataSet, ByVal TableName As String, ByVal sSQL As String, Optional ByVal Keys As String = Nothing, Optional ByVal Connection As SqlConnection = Nothing)
        Try
            ' Clearing first stops rows from an earlier load from being added to or merged with
            ' the new ones; the columns and any PrimaryKey set before are kept.
            If ds.Tables.Contains(TableName) Then ds.Tables(TableName).Clear()
            ' With no connection given, the main database HSESDB is used; only the patient-level
            ' tables pass another one.
            Dim da As New SqlDataAdapter(sSQL, If(Connection, HSESDB))
            da.Fill(ds, TableName)
            ' A String compared with Nothing is also equal to "", so an empty Keys part sets no
            ' key. The comma parts are not trimmed and must match the column names exactly.
            If Keys <> Nothing Then ds.Tables(TableName).PrimaryKey = (From k In Keys.Split(","c) Select ds.Tables(TableName).Columns(k)).ToArray
        Catch ex As Exception
            ' The error is reported for this one table and then absorbed, so a caller loading many
            ' tables goes on with the next.
            MsgBox("Error loading " & TableName & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The reference tables the forms, wizards and checks read from memory.
    ''' </summary>
    Public Sub LoadCriteriadataset()
        ' tblUser.RegName holds the region's name ("Central" for several); the staff list filters on region codes.
        Dim sUser As String = "SELECT tblUser.StaffID, tblUser.FullName, tblRegion.RegionCode AS RegName FROM tblUser LEFT JOIN tblRegion ON tblUser.RegName = tblRegion.RegName WHERE tblUser.Status = 'Enabled'"
        ' Every period is paired with every year, and the pair text is matched against
        ' FilterReportPeriod, so UserSettings must have filled that list first. If the list is
        ' empty the text ends in IN (), which the server rejects, and only these period tables
        ' fail.
        Dim sPeriods As String = "SELECT CONCAT(YearID, PeriodID) AS ReportPeriodID, CONCAT(PeriodName, ' ', YearName) AS ReportPeriodName FROM tblPeriods, tblPeriodYear WHERE CONCAT(YearID, PeriodID) IN (" & FilterReportPeriod & ")"
        ' Each entry is "table|query|key columns"; an empty last part means no key. The staff
        ' query is loaded under three names so each staff combo gets its own table.
        For Each t In {"tblRegion|SELECT * FROM tblRegion|RegionCode", "tblDistrict|SELECT * FROM tblDistrict|DistrictCode",
                       "tblFacilities|SELECT * FROM tblFacilities|URSID", "tblPeriods|SELECT * FROM tblPeriods|PeriodID",
                       "tblPeriodYear|SELECT * FROM tblPeriodYear|YearID", "tblPeriodCohort|SELECT FollowupID, FollowupMonth FROM tblPeriodCohort ORDER BY FollowupID|FollowupID",
                       "tblPOS_Def|SELECT * FROM tblPOS_Definition|POSID", "tblHTC_POSName|SELECT ID, POS_Name, FilterID, Report FROM tblHTCSetup_POS ORDER BY ID|ID",
                       "tblFacilitiesPOS|SELECT DISTINCT tblFacilities.DistrictCode, P.POS1, tblFacilities.URSID, tblFacilities.Facility FROM tblFacilities INNER JOIN (SELECT URS_ID, POS1 FROM tblHTC_POS UNION SELECT URS_ID, POS2 FROM tblHTC_POS) AS P ON tblFacilities.URSID = P.URS_ID|",
                       "tblReportingPeriods|" & sPeriods & " ORDER BY ReportPeriodID DESC|",
                       "tblReportingPeriods1|" & sPeriods & " AND Frequency = 'Quarterly' ORDER BY ReportPeriodID DESC|",
                       "tblReportingPeriods2|" & sPeriods & " AND Frequency IN ('Quarterly', 'SemiAnnual', 'Annually') ORDER BY ReportPeriodID DESC|",
                       "tblChecks|SELECT * FROM tblChecks WHERE status = 'Active' ORDER BY CheckNo|CheckNo",
                       "tblIndicatorDefinition|SELECT * FROM tblIndicatorDefinition|IndicatorName",
                       "tblIndicators|SELECT IndicatorID, IndicatorName, IndicatorName AS IndicatorDecription FROM tblCDCIndicators|",
                       "tblVariables|SELECT IndicatorID AS VariableID, IndicatorName AS VariableName FROM tblIndicatorDefinition|",
                       "tblCDCIndicators|SELECT * FROM tblCDCIndicators|IndicatorID", "tblCDCIndicatorMapping|SELECT * FROM tblCDCIndicatorMapping|",
                       "tblExcellIndicatormapping|SELECT * FROM ExcelIndicatorMapping|", "tblChartDef|SELECT * FROM tblChartDef|",
                       "tblSetupAgeGroup1|SELECT * FROM tblSetupAgeGroup|", "tblDefaultingReason|SELECT * FROM tblDefaultingReason|ID",
                       "tblAccompaniedBy|" & sUser & "|", "tblUserTAF|" & sUser & "|", "tblUserSupervisor|" & sUser & "|",
                       "tblActivity|SELECT * FROM tblActivity|ID", "tblTAFID|SELECT * FROM tblTAF|",
                       "tblAccessType|" & sSQL_tblAccessType & "|AccessID", "tblUserAccess|" & sSQL_tblUserAccess & "|"}
            ' There are always three parts as long as no query text holds a "|".
            Dim p() As String = t.Split("|"c)
            ' Every table in this list goes into Dataset_Facilities, where the forms' combos and
            ' Rows.Find lookups read it.
            LoadTable(Dataset_Facilities, p(0), p(1), p(2))
        Next
        LoadTable(DataSetTables, "tblHTC_POS", "SELECT tblHTC_POS.URS_ID, tblHTC_POS.POS1, tblHTC_POS.POS2, tblPOS_Definition.Program, tblPOS_Definition.Report FROM tblHTC_POS INNER JOIN tblPOS_Definition ON tblHTC_POS.POS1 = tblPOS_Definition.POSID")
        LoadTable(DataSetTables, "tblIndicatorDefinition", "SELECT * FROM tblIndicatorDefinition")
        LoadTable(DataSetTables, "tblHTCFac_POS", "SELECT * FROM tblHTC_POS")
        LoadTable(DataSet_DataReview, "tblDataReviewIndicators", "SELECT * FROM tblDataReviewIndicators WHERE Status = 1 ORDER BY SortingOrder")
        LoadTable(DataSet_DataReview, "tblDataReviewProgram", "SELECT DISTINCT Program FROM tblDataReviewIndicators WHERE Status = 1")
        LoadTable(DataSet_DataReview, "tblTarget", "SELECT * FROM tblPEPFARTargetIndicator")
        LoadTable(DataSet_DataReview, "tblTargetProgram", "SELECT DISTINCT Program FROM tblPEPFARTargetIndicator")
        LoadTable(DataSet_DataReview, "tblTargetIndicator", "SELECT DISTINCT Program, IndicatorNameCaption FROM tblPEPFARTargetIndicator")
        LoadTable(DataSet_DataReview, "tblTargetIndicatorID", "SELECT IndicatorID, IndicatorIDescription, IndicatorNameCaption FROM tblPEPFARTargetIndicator")
        LoadTable(tblChart, "tblChart", "SELECT * FROM tblChart WHERE Active = 1 ORDER BY ChartID")
        ' With the three-column key, one target row can be found per facility, financial year and
        ' indicator.
        LoadTable(Dataset_Target, "tblPEPFARTarget", "SELECT * FROM tblPEPFARTarget", "URSID,FYear,IndicatorID")
        LoadTable(Dataset_CP, "tblStaffContact", "SELECT * FROM tblStaffContact")
        ' No key is set, so these patient-level tables can be read but not searched with
        ' Rows.Find.
        LoadTable(Dataset_PatientLevel, "tblPatients", "SELECT FormNumber AS FacilityID, PatientID FROM tblPatients", , HSESDB_PatientLevel)
        LoadTable(Dataset_PatientLevel, "tblTracingOutcome", "SELECT ID, TracingOutcome FROM tblTracingOutcome", , HSESDB_PatientLevel)
        ' AllDataValue (keyed URSID, ReportPeriod, POS, IndicatorID) and tblLogRecordUser start empty, with the adapters SaveData uses.
        Try
            InitializeDataSet_DataValue("0", "0", "0")
            With Dataset_AllDataValue.Tables("AllDataValue")
                ' The key is set after the table is built. Adding a second row with the same
                ' facility, period, service point and indicator then raises a constraint error
                ' instead of storing a duplicate.
                .PrimaryKey = { .Columns("URSID"), .Columns("ReportPeriod"), .Columns("POS"), .Columns("IndicatorID")}
            End With
        Catch ex As Exception
            MsgBox("Error loading AllDataValue" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The entries of ParentForm's four lists. Item key (Name): the TabPage name (= Save/Delete case)
    ''' of a report form, the ClickOption of a wizard, or the name of a dialog form; ParentForm's
    ''' ListView_DoubleClick opens it.
    ''' </summary>
    Public Sub LoadItems()
        With My.Forms.ParentForm
            Dim Lists() As ListView = { .ListView1, .ListView2, .ListView3, .ListView4}
            For Each lv In Lists
                ' Clearing first lets this run again without duplicating entries.
                lv.Items.Clear()
            Next
            ' Each entry is "list|key|caption|image": the list number 1 to 4 picks ListView1 to
            ' ListView4. The key must match one of ParentForm's ReportForms, Wizards or Dialogs
            ' entries, or ImportUserSettings or IndicatorDefinitions, or double-clicking it does
            ' nothing.
            For Each s In {"1|frmUserAccount|User accounts|User-Accounts.ico", "1|frmChangePassword|Change password|people.png",
                           "1|frmServer2|Connect to another server|cloud-computing.png", "1|frmSiteSencus|Site census (service points)|FingSt04.png",
                           "1|EditPeriod|Open/lock reporting periods|Completeness.jpg", "1|ImportUserSettings|Copy settings to local datafile|download.png",
                           "1|IndicatorDefinitions|Register indicator definitions|Completeness.jpg",
                           "2|DataTable|Data review slides|Waterfall.jpg", "2|PivotTable|Indicator pivot table|Waterfall.jpg",
                           "2|NewPivotTable|New pivot table|Waterfall.jpg", "2|Graph|Indicator graphs|Waterfall.jpg",
                           "2|ExcellReport|Excel report|Waterfall.jpg", "2|MonthlyReport|Monthly report|Waterfall.jpg",
                           "2|Covid19Report|Covid-19 report|coronavirus-g6f7e6d014_1920.png", "2|CDCReport|CDC site report|Waterfall.jpg",
                           "2|DATIMReport|DATIM XML upload|Upload",
                           "2|frmDATIMImportFile|DATIM import file|Upload", "2|frmDATIMUpload|DATIM API|Upload",
                           "2|frmCTC2DB|CTC2 database analysis|CD4", "2|frmCustomGraph|Custom chart|Waterfall.jpg",
                           "3|Tracking|Patient tracking|people.png", "3|TAF|Travel authorisation and trip report|people.png",
                           "3|frmSendSMS|Send SMS|people.png",
                           "4|CTC|CTC|ctc", "4|PMTCT_NEW|PMTCT|208pregnantwoman1_100243.png", "4|HTC|HTS|Testing icon.jpg",
                           "4|PE|PE / Tracing|people.png", "4|PSG|PSG|people.png", "4|PEP|PEP|NicePng_nurse-png_729897.png",
                           "4|GBV|GBV|people.png", "4|LAB|Laboratory|CD4", "4|KP|KP / PrEP / HTS_SELF|people.png",
                           "4|SAPR_APR|SAPR / APR|ctc", "4|UHURU TB|UHURU TB|AddTB", "4|BEM|BEmONC|208pregnantwoman1_100243.png",
                           "4|Monthly|Monthly report|ctc", "4|EAC|EAC|ctc", "4|CCS|Cervical cancer screening|NicePng_nurse-png_729897.png",
                           "4|MC|Male circumcision|SeekPng.com_men-icon-png_5227668.png", "4|Covid19|Covid-19|coronavirus-g6f7e6d014_1920.png",
                           "4|DATIM Narrative|DATIM narrative|ctc", "4|Target|PEPFAR targets|ctc"}
                Dim p() As String = s.Split("|"c)
                ' The item's Name is the key, its Text the caption, and the last part the image
                ' key in the list's image list.
                Lists(CInt(p(0)) - 1).Items.Add(p(1), p(2), p(3))
            Next
        End With
    End Sub

    ''' <summary>
    ''' Settings entry "Register indicator definitions": ModVariable_Definition's routines write each
    ''' form's boxes to tblIndicatorDefinition (the CTC cross-sectional grid to tblIndicatorDefinition1).
    ''' </summary>
    Public Sub RegisterIndicatorDefinitions()
        CTCVariables()
        CTCCohortVariables()
        CareVariables()
        RetentionVariables()
        MTUHA_ANCVariables()
        MTUHA_LDVariables()
        MTUHA_MCVariables()
        HTCVariables()
        PSGVariables()
        CCSVariables()
        KPVariables()
        LABVariables()
        PEPVariables()
        PEVariables()
        MCVariables()
        BEMVariables()
    End Sub
End Module
