#Region "Imports"

Imports System.IO
Imports System.Data
Imports System.Globalization
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Drawing
Imports Microsoft.SharePoint.Client
#End Region

Module ModConnection

    Public Server As String
    Public Server_mysql As String
    Public PublicServerIP As String
    Public LocalServerIP As String
    Public PublicServerIP_mysql As String
    Public LocalServerIP_mysql As String

    Public HSESDB As New SqlConnection
    Public HSESDB_mysql1 As New SqlConnection
    Public HSESDB1 As New SqlConnection
    Public HSESDB_PatientLevel As New SqlConnection
    Public PatientLevel As New SqlConnection
    Public HSESDB_mysql As New MySqlConnection
    Public connString6 As String = "Data Source=203.0.113.10,51922;Initial Catalog=Datastore;Network Library=DBMSSOCN; uid =sa;password = <password>"
    Public connString2 As String = "Server=myServerAddress;Database=myDataBase;Integrated Security=True; Asynchronous Processing=True;"
    Public connString3 As String = "Provider=SQLNCLI11;Server=myServerAddress;Database=myDataBase;Trusted_Connection=yes;Encrypt=yes;"
    Public ki, ci As Integer
    Public DatauseType As String
    Public connString, connString_mysql, connString1, connStringChangePassword, NewPWD As String
    Public Dataset_CP As New DataSet
    Public Dataset_Comment As New DataSet
    Public Dataset_Target As New DataSet
    Public DataSetTables As New DataSet
    Public Dataset_Facilities As New DataSet
    Public Dataset_Query As New DataSet
    Public Regions, Districts, Facilities, FacilitiesNames As String
    Public StaffName, StaffID As String
    Public ReportingQuarter, ReportingYear, ReportingPeriodQuarter, ReportingPeriodQuarterLast As String
    Public ReportingMonth, CDC_Report As String
    Public ReportingFY As String
    Public POSName, POSID, POSID_DataReview, DATIM_POSID, ReportingPeriod, ReportingPeriod1 As String
    Public Variables As String
    Public IndicatorGroup As String
    Public NewPivotPeriod As String
    Public NewPivotPeriod2 As String
    Private sSQL_tblRegion As String = "SELECT * from tblRegion"
    Private sSQL_tblDistrict As String = "SELECT * from tblDistrict"
    Private sSQL_tblFacilities As String = "SELECT * from tblFacilities"
    Private DataAdapter_tblRegion As New SqlClient.SqlDataAdapter(sSQL_tblRegion, HSESDB)
    Private DataAdapter_tblDistrict As New SqlClient.SqlDataAdapter(sSQL_tblDistrict, HSESDB)
    Private DataAdapter_tblFacilities As New SqlClient.SqlDataAdapter(sSQL_tblFacilities, HSESDB)

    Public RegionSelected, DistrictSelected, CheckRegName, CheckDisName, CheckFacName, CheckQuarter, CheckYear, CheckQYear As String

    Public Reg, Dis, Fac, PO, PO1, Mon, Yea, ReportType, Per, Prog, Fyear As Integer
    Public ActivityID, ActivityName As String


#Region " Open files from the server "
    Public Function ConnectLocalFile() As Boolean
        Dim Ok As Boolean = False
        If CurrentUser.UserName = "admin122" Or CurrentUser.UserName = "admin" Then
            connString = "Data Source=Localhost\SQLEXPRESS,51922;Initial Catalog=DatastoreV1; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='sa';password = '<password>'"
            connString = "Data Source=Localhost\SQLEXPRESS,51933;Initial Catalog=DatastoreV1; Integrated Security=false; Encrypt=yes;TrustServerCertificate=true; uid ='sa';password = '<password>'"
        Else
            connString = "Data Source=.\SQLEXPRESS;AttachDbFilename= " & My.Application.Info.DirectoryPath & "\DataStore.mdf;Integrated Security=True;User Instance=True"
        End If

        If HSESDB1.State = ConnectionState.Open Then
            HSESDB1.Close()
        End If
        HSESDB1.ConnectionString = connString
        Try
            HSESDB1.Open()
            Ok = True
        Catch ex As Exception
            If HSESDB1.State <> ConnectionState.Open Then
                Ok = False
                MsgBox("The database file is not found", MsgBoxStyle.Information, "Error connecting the local database")
            Else
            End If
        End Try
        Return Ok
    End Function

    Public sqlPeriod, sqlPeriodic, sqlYear As String
    Public Sub sSQLParameter(ByVal sqlperiod1 As String, ByVal sqlyear1 As String)
        sqlPeriod = sqlperiod1
        sqlYear = sqlyear1
    End Sub

    Public Sub sSQLParameter2(ByVal sqlperiod1 As String, ByVal sqlyear1 As String)
        sqlPeriodic = sqlperiod1
    End Sub
    Public Sub PopulateDataset()

        Dim sSQL_tblCohort6 As String = "SELECT tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, CD4Base, OriginalCohortBase, CD4Followup, [Original1stLineFollowup]+[Alternate1stLineFollowup]+[2ndLineFollowup] AS Current6Month, [Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4)) AS Period, tblFacilities.URSID " &
            "FROM tblFacilities INNER JOIN tblCohort ON tblFacilities.URSID = tblCohort.Facility " &
            "WHERE (([Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4)) In (" & sqlPeriod & ")) AND ([FollowupMonth]='6') AND ((tblFacilities.URSID) In (" & Facilities & "))) " &
            "ORDER BY tblFacilities.URSID, [Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4));"

        Dim sSQL_tblCohort12 As String = "SELECT tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, CD4Base, OriginalCohortBase, CD4Followup, [Original1stLineFollowup]+[Alternate1stLineFollowup]+[2ndLineFollowup] AS Current6Month, [OriginalCohortFollowup]+[TIFollowup]-[TOFollowup] AS NetCurrentCohort12, [Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4)) AS Period, tblFacilities.URSID " &
                "FROM tblFacilities INNER JOIN tblCohort ON tblFacilities.URSID = tblCohort.Facility " &
                "WHERE (([Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4)) In (" & sqlPeriod & ")) AND ([FollowupMonth]='12') AND ((tblFacilities.URSID) In (" & Facilities & "))) " &
                "ORDER BY tblFacilities.URSID, [Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4));"

        Dim sSQL_tblNACP As String = "SELECT tblFacilities.Region, tblFacilities.District, tblFacilities.Facility,  [Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4)) AS Period, " &
                " tblNACP.*, tblFacilities.URSID, IIf([tblNACP].[Quarter]='Oct-Dec',1+[tblNACP].[QuarterYear], [tblNACP].[QuarterYear]) AS Year1 " &
            "FROM tblFacilities INNER JOIN tblNACP ON tblFacilities.URSID = tblNACP.Facility " &
            "WHERE (([Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4)) In (" & sqlPeriod & ")) AND ((tblFacilities.URSID) In (" & Facilities & "))) " &
                "ORDER BY tblFacilities.region, tblFacilities.URSID, [Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4));"

        Dim sSQL_tblComment As String = " SELECT [ReportQuarter] + ' ' + CAST([ReportYear] as NVARCHAR(4)) AS Period, " &
                " tblComments.* FROM tblComments " &
                "WHERE (([ReportQuarter] + ' ' + CAST([ReportYear] as NVARCHAR(4)) In (" & sqlPeriod & ")) AND ((tblComments.URSID) In (" & Facilities & "))) " &
                "ORDER BY tblComments.URSID, [ReportQuarter] + ' ' + CAST([ReportYear] as NVARCHAR(4));"

        Dim sSQL_tblPepfarTarget2 As String = " SELECT tblPEPFARTarget.* FROM tblPEPFARTarget WHERE ((FYear In (" & Fyear & ")) AND ((URSID) In (" & Facilities & "))) ORDER BY URSID, FYear;"
        Dim sSQL_tblMTUHA_MC As String = "SELECT MTUHA.*, MotherChild.*, MTUHA.URSID AS a1URSID, MTUHA.Period AS a1Period " &
            "FROM (SELECT tblMTUHA_MC.URSID AS URSID1, [ReportMonth] + ' ' + CAST([ReportYear] AS NVARCHAR(4)) AS Period1, tblMTUHA_MC.MC01, tblMTUHA_MC.MC02, tblMTUHA_MC.MC03, tblMTUHA_MC.MC04, tblMTUHA_MC.MC05, tblMTUHA_MC.MC06, tblMTUHA_MC.MC07, tblMTUHA_MC.MC08, tblMTUHA_MC.MC09, tblMTUHA_MC.MC10, tblMTUHA_MC.MC11, tblMTUHA_MC.MC12, tblMTUHA_MC.MC13, tblMTUHA_MC.MC14, tblMTUHA_MC.MC15, tblMTUHA_MC.MC16, tblMTUHA_MC.MC17, tblMTUHA_MC.MC18, tblMTUHA_MC.MC19 " &
            "FROM tblMTUHA_MC)  AS MotherChild INNER JOIN (SELECT tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, tblFacilities.URSID, IIf([tblMTUHA_ANC].[ReportMonth]='Jan' Or [tblMTUHA_ANC].[ReportMonth]='Feb' Or [tblMTUHA_ANC].[ReportMonth]='Mar','Jan-Mar ' + CAST([tblMTUHA_ANC].[ReportYear] as NVARCHAR(4)),IIf([tblMTUHA_ANC].[ReportMonth]='Apr' Or [tblMTUHA_ANC].[ReportMonth]='May' Or [tblMTUHA_ANC].[ReportMonth]='Jun','Apr-Jun ' + CAST([tblMTUHA_ANC].[ReportYear] as NVARCHAR(4)),IIf([tblMTUHA_ANC].[ReportMonth]='Jul' Or [tblMTUHA_ANC].[ReportMonth]='Aug' Or [tblMTUHA_ANC].[ReportMonth]='Sep','Jul-Sep ' + CAST([tblMTUHA_ANC].[ReportYear] as NVARCHAR(4)),IIf([tblMTUHA_ANC].[ReportMonth]='Oct' Or [tblMTUHA_ANC].[ReportMonth]='Nov' Or [tblMTUHA_ANC].[ReportMonth]='Dec','Oct-Dec ' + CAST([tblMTUHA_ANC].[ReportYear] as NVARCHAR(4)),'')))) AS Period, Sum(tblMTUHA_ANC.ANC2a_U20) AS ANC2a_U20, Sum(tblMTUHA_ANC.ANC2b_U20) AS ANC2b_U20, Sum(tblMTUHA_ANC.ANC2c_U20) AS ANC2c_U20, Sum(tblMTUHA_ANC.ANC2d_U20) AS ANC2d_U20, Sum(tblMTUHA_ANC.ANC2e_U20) AS ANC2e_U20,  Sum(tblMTUHA_ANC.ANC5a_U20) AS ANC5a_U20, Sum(tblMTUHA_ANC.ANC5b_U20) AS ANC5b_U20, Sum(tblMTUHA_ANC.ANC5c_U20) AS ANC5c_U20, Sum(tblMTUHA_ANC.ANC5d_U20) AS ANC5d_U20, Sum(tblMTUHA_ANC.ANC5e_U20) AS ANC5e_U20, Sum(tblMTUHA_ANC.ANC5f_U20) AS ANC5f_U20, Sum(tblMTUHA_ANC.ANC5g_U20) AS ANC5g_U20, Sum(tblMTUHA_ANC.ANC5h_U20) AS ANC5h_U20, Sum(tblMTUHA_ANC.ANC5i_U20) AS ANC5i_U20, Sum(tblMTUHA_ANC.ANC5j_U20) AS ANC5j_U20, Sum(tblMTUHA_ANC.ANC5k_U20) AS ANC5k_U20, Sum(tblMTUHA_ANC.ANC5l_U20) AS ANC5l_U20, Sum(tblMTUHA_ANC.ANC5m_U20) AS ANC5m_U20, Sum(tblMTUHA_ANC.ANC5n_U20) AS ANC5n_U20, Sum(tblMTUHA_ANC.ANC5o_U20) AS ANC5o_U20, Sum(tblMTUHA_LD.LD2a_U20) AS LD2a_U20, Sum(tblMTUHA_LD.LD2b_U20) AS LD2b_U20, Sum(tblMTUHA_LD.LD2c_U20) AS LD2c_U20, Sum(tblMTUHA_LD.LD2d_U20) AS LD2d_U20, Sum(tblMTUHA_LD.LD2e_U20) AS LD2e_U20, Sum(tblMTUHA_LD.LD8a_U20) AS LD8a_U20, Sum(tblMTUHA_LD.LD8b_U20) AS LD8b_U20, Sum(tblMTUHA_LD.LD8c_U20) AS LD8c_U20, Sum(tblMTUHA_LD.LD8d_U20) AS LD8d_U20, Sum(tblMTUHA_LD.LD8e_U20) AS LD8e_U20, Sum(tblMTUHA_LD.LD8f_U20) AS LD8f_U20, Sum(tblMTUHA_LD.LD8g_U20) AS LD8g_U20, Sum(tblMTUHA_LD.LD8h_U20) AS LD8h_U20, Sum(tblMTUHA_ANC.ANC2a_G20) AS ANC2a_G20, Sum(tblMTUHA_ANC.ANC2b_G20) AS ANC2b_G20, Sum(tblMTUHA_ANC.ANC2c_G20) AS ANC2c_G20, Sum(tblMTUHA_ANC.ANC2d_G20) AS ANC2d_G20, Sum(tblMTUHA_ANC.ANC2e_G20) AS ANC2e_G20, Sum(tblMTUHA_ANC.ANC5a_G20) AS ANC5a_G20, Sum(tblMTUHA_ANC.ANC5b_G20) AS ANC5b_G20, Sum(tblMTUHA_ANC.ANC5c_G20) AS ANC5c_G20, Sum(tblMTUHA_ANC.ANC5d_G20) AS ANC5d_G20, Sum(tblMTUHA_ANC.ANC5e_G20) AS ANC5e_G20, Sum(tblMTUHA_ANC.ANC5f_G20) AS ANC5f_G20, Sum(tblMTUHA_ANC.ANC5g_G20) AS ANC5g_G20, Sum(tblMTUHA_ANC.ANC5h_G20) AS ANC5h_G20, Sum(tblMTUHA_ANC.ANC5i_G20) AS ANC5i_G20, Sum(tblMTUHA_ANC.ANC5j_G20) AS ANC5j_G20, Sum(tblMTUHA_ANC.ANC5k_G20) AS ANC5k_G20, Sum(tblMTUHA_ANC.ANC5l_G20) AS ANC5l_G20, Sum(tblMTUHA_ANC.ANC5m_G20) AS ANC5m_G20, Sum(tblMTUHA_ANC.ANC5n_G20) AS ANC5n_G20, Sum(tblMTUHA_ANC.ANC5o_G20) AS ANC5o_G20, Sum(tblMTUHA_LD.LD2a_G20) AS LD2a_G20, Sum(tblMTUHA_LD.LD2b_G20) AS LD2b_G20, Sum(tblMTUHA_LD.LD2c_G20) AS LD2c_G20, Sum(tblMTUHA_LD.LD2d_G20) AS LD2d_G20, Sum(tblMTUHA_LD.LD2e_G20) AS LD2e_G20, Sum(tblMTUHA_LD.LD8a_G20) AS LD8a_G20, Sum(tblMTUHA_LD.LD8b_G20) AS LD8b_G20, Sum(tblMTUHA_LD.LD8c_G20) AS LD8c_G20, Sum(tblMTUHA_LD.LD8d_G20) AS LD8d_G20, Sum(tblMTUHA_LD.LD8e_G20) AS LD8e_G20, Sum(tblMTUHA_LD.LD8f_G20) AS LD8f_G20, Sum(tblMTUHA_LD.LD8g_G20) AS LD8g_G20, Sum(tblMTUHA_LD.LD8h_G20) AS LD8h_G20, Sum(tblMTUHA_LD.LD9f_U20) AS LD9f_U20, Sum(tblMTUHA_LD.LD9f_G20) AS LD9f_G20 , Sum(tblMTUHA_LD.LD9g_U20) AS LD9g_U20, Sum(tblMTUHA_LD.LD9g_G20) AS LD9g_G20 , Sum(tblMTUHA_LD.LD10f_U20) AS LD10f_U20, Sum(tblMTUHA_LD.LD10f_G20) AS LD10f_G20, Sum(tblMTUHA_LD.LD10g_U20) AS LD10g_U20, Sum(tblMTUHA_LD.LD10g_G20) AS LD10g_G20 " &
            "FROM tblFacilities INNER JOIN (tblMTUHA_ANC INNER JOIN tblMTUHA_LD ON (tblMTUHA_ANC.ReportYear = tblMTUHA_LD.ReportYear) AND ([tblMTUHA_ANC].[ReportMonth] = tblMTUHA_LD.ReportMonth) AND (tblMTUHA_ANC.URSID = tblMTUHA_LD.URSID)) ON tblFacilities.URSID = tblMTUHA_ANC.URSID GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, tblFacilities.URSID, IIf([tblMTUHA_ANC].[ReportMonth]='Jan' Or [tblMTUHA_ANC].[ReportMonth]='Feb' Or [tblMTUHA_ANC].[ReportMonth]='Mar','Jan-Mar ' + CAST([tblMTUHA_ANC].[ReportYear] as NVARCHAR(4)),IIf([tblMTUHA_ANC].[ReportMonth]='Apr' Or [tblMTUHA_ANC].[ReportMonth]='May' Or [tblMTUHA_ANC].[ReportMonth]='Jun','Apr-Jun ' + CAST([tblMTUHA_ANC].[ReportYear] as NVARCHAR(4)),IIf([tblMTUHA_ANC].[ReportMonth]='Jul' Or [tblMTUHA_ANC].[ReportMonth]='Aug' Or [tblMTUHA_ANC].[ReportMonth]='Sep','Jul-Sep ' + CAST([tblMTUHA_ANC].[ReportYear] as NVARCHAR(4)),IIf([tblMTUHA_ANC].[ReportMonth]='Oct' Or [tblMTUHA_ANC].[ReportMonth]='Nov' Or [tblMTUHA_ANC].[ReportMonth]='Dec','Oct-Dec ' + CAST([tblMTUHA_ANC].[ReportYear] as NVARCHAR(4)),'')))))  AS MTUHA ON (MotherChild.URSID1 = MTUHA.URSID) AND (MotherChild.Period1 = MTUHA.Period) WHERE (((MTUHA.URSID) In (" & Facilities & ")) AND ((MTUHA.Period) In (" & sqlPeriod & ")))"

        Dim sSQL_tblNew_positive As String = "SELECT tblFacilities.URSID, tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, NewEnrolees.NewEnrolled, HIV_Positive.HIVPositive, HIV_Positive.Period " &
            "FROM ((SELECT tblHTC.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))) AS Period, Sum([TC093]+[TC095]+[TC096]+[TC097]+[TC099]+[TC101]+[TC102]+[TC103]) AS HIVPositive FROM tblHTC GROUP BY tblHTC.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))) HAVING (((Sum([TC093]+[TC095]+[TC096]+[TC097]+[TC099]+[TC101]+[TC102]+[TC103])) Is Not Null)))  AS HIV_Positive INNER JOIN (SELECT tblNACP.Facility, [Quarter] + ' ' + CAST([QuarterYear] as NVARCHAR(4)) AS Period1, [12_M<1]+[12_M1-4]+[12_M5-14]+[12_M>15]+[12_F<1]+[12_F1-4]+[12_F5-14]+[12_F>15] AS NewEnrolled FROM tblNACP)  AS NewEnrolees ON (HIV_Positive.URSID = NewEnrolees.Facility) AND (HIV_Positive.Period = NewEnrolees.Period1)) INNER JOIN tblFacilities ON HIV_Positive.URSID = tblFacilities.URSID WHERE (((tblFacilities.URSID) In (" & Facilities & ")) AND ((tblFacilities.CareANDTreatment)=1) AND ((tblFacilities.OptionB) Is Null) AND ((HIV_Positive.Period) In (" & sqlPeriod & ")));"

        Dim sSQL_tblHTCTesting As String = "SELECT tblHTC.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))) AS Period, Sum([TC023]+[TC024]+[TC025]+[TC062]+[TC063]+[TC064]+[TC017]+[TC018]+[TC019]+[TC056]+[TC057]+[TC058]+[TC021]+[TC060]+[TC015]+[TC054]) AS Tested, tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "FROM tblFacilities INNER JOIN tblHTC ON tblFacilities.URSID = tblHTC.URSID " &
            "GROUP BY tblHTC.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))), tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "HAVING (((tblHTC.URSID) In (" & Facilities & ")) AND ((IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),''))))) In (" & sqlPeriod & ")) AND ((Sum([TC023]+[TC024]+[TC025]+[TC062]+[TC063]+[TC064]+[TC017]+[TC018]+[TC019]+[TC056]+[TC057]+[TC058]+[TC021]+[TC060]+[TC015]+[TC054])) Is Not Null));"

        Dim sSQL_tblAdmission As String = "SELECT tblFacilities.URSID, tblFacilities.Region, tblFacilities.District, tblFacilities.Facility, HTCAdmissio.Period, HTCAdmissio.POS, HTCAdmissio.PedsN, HTCAdmissio.AdultsN, HTCAdmiss.Adults, HTCAdmiss.Peds, HTCAdmiss.Total " &
        "FROM ((SELECT tblAdmission.URSID, [ReportQuarter] +  ' ' + CAST([ReportYear] as NVARCHAR(4)) AS Period, tblAdmission.POS, tblAdmission.Adults, tblAdmission.Peds, tblAdmission.Total FROM tblAdmission)  AS HTCAdmiss INNER JOIN (SELECT HTCAdm.URSID, HTCAdm.Period, HTCAdm.POS, Sum(HTCAdm.PedsN) AS PedsN, Sum(HTCAdm.AdultsN) AS AdultsN FROM (SELECT tblHTCSetup_POS.ID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))) AS Period, IIf([ID] In (5,6,7,8,9),'IPD','OPD') AS POS, [TC015]+[TC021]+[TC054]+[TC060] AS PedsN, [TC017]+[TC018]+[TC019]+[TC056]+[TC057]+[TC058]+[TC023]+[TC024]+[TC025]+[TC062]+[TC063]+[TC064] AS AdultsN, tblHTC.URSID " &
            "FROM tblHTCSetup_POS INNER JOIN (tblHTC_POS INNER JOIN tblHTC ON tblHTC_POS.POS2 = tblHTC.POS) ON tblHTCSetup_POS.ID = tblHTC_POS.POS1 " &
            "WHERE (((tblHTCSetup_POS.ID)<>1) AND ((IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),''))))) In (" & sqlPeriod & ")) AND (([TC017]+[TC018]+[TC019]+[TC056]+[TC057]+[TC058]+[TC023]+[TC024]+[TC025]+[TC062]+[TC063]+[TC064]) Is Not Null)))  AS HTCAdm GROUP BY HTCAdm.URSID, HTCAdm.Period, HTCAdm.POS)  AS HTCAdmissio ON (HTCAdmiss.URSID = HTCAdmissio.URSID) AND (HTCAdmiss.Period = HTCAdmissio.Period) AND (HTCAdmiss.POS = HTCAdmissio.POS)) INNER JOIN tblFacilities ON HTCAdmiss.URSID = tblFacilities.URSID " &
            "WHERE (((tblFacilities.URSID) In (" & Facilities & ")));"

        Dim sSQL_tblPE As String = "SELECT tblPE.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))) AS Period, Sum([PE009]+[PE034]+[PE059]+[PE084]+[PE109]+[PE134]+[PE159]+[PE184]+[PE209]+[PE234]) AS ARTFoundAlive, Sum([PE008]+[PE033]+[PE058]+[PE083]+[PE108]+[PE133]+[PE158]+[PE183]+[PE208]+[PE233]) AS PreARTFoundAlive, Sum([PE025]+[PE050]+[PE075]+[PE100]+[PE125]+[PE150]+[PE175]+[PE200]+[PE225]+[PE250]) AS ARTbackCTC, Sum([PE024]+[PE049]+[PE074]+[PE099]+[PE124]+[PE149]+[PE174]+[PE199]+[PE224]+[PE249]) AS PreARTBackCTC, tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "FROM tblFacilities INNER JOIN tblPE ON tblFacilities.URSID = tblPE.URSID " &
            "GROUP BY tblPE.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))), tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "HAVING (((tblPE.URSID) In (" & Facilities & ")) AND ((IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),''))))) In (" & sqlPeriod & ")));"

        Dim sSQL_tblPSG As String = "SELECT tblFacilities.Region, tblFacilities.District, tblFacilities.Facility,  [ReportMonth] + ' ' + CAST([ReportYear] as NVARCHAR(4)) AS Period, " &
            " tblPSG.*, tblFacilities.URSID, IIf([tblPSG].[ReportMonth]='Oct-Dec',1+[tblPSG].[ReportYear], [tblPSG].[ReportYear]) AS Year1 " &
            "FROM tblFacilities INNER JOIN tblPSG ON tblFacilities.URSID = tblPSG.URSID " &
            "WHERE (([ReportMonth] + ' ' + CAST([ReportYear] as NVARCHAR(4)) In (" & sqlPeriod & ")) AND ((tblFacilities.URSID) In (" & Facilities & "))) " &
                "ORDER BY tblFacilities.URSID, [ReportMonth] + ' ' + CAST([ReportYear] as NVARCHAR(4));"

        Dim sSQL_tblCCS As String = "SELECT tblCCS.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))) AS Period, Sum([CCS01_1A]) AS NewScreen, Sum([CCS01_2A]+[CCS01_3A]) AS FUScreen, tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "FROM tblFacilities INNER JOIN tblCCS ON tblFacilities.URSID = tblCCS.URSID " &
            "GROUP BY tblCCS.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))), tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "HAVING (((tblCCS.URSID) In (" & Facilities & ")) AND ((IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),''))))) In (" & sqlPeriod & ")));"

        Dim sSQL_tblKP As String = "SELECT tblKP.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))) AS Period, Sum([KP04_PWID_M]+[KP04_PWID_F]) AS NewReached_PWID, Sum([KP04_SW_M]+[KP04_SW_F]) AS NewReached_SW, Sum([KP04_MSM_M]) AS NewReached_MSM, Sum([KP04_OVP_M]+[KP04_OVP_F]) AS NewReached_OVP, Sum([KP51_PWID_M]+[KP51_PWID_F]) AS NewTestPos_PWID, Sum([KP51_SW_M]+[KP51_SW_F]) AS NewTestPos_SW, Sum([KP51_MSM_M]) AS NewTestPos_MSM, Sum([KP51_OVP_M]+[KP51_OVP_F]) AS NewTestPos_OVP, Sum([KP52_PWID_M]+[KP52_PWID_F]) AS NewTestNeg_PWID, Sum([KP52_SW_M]+[KP52_SW_F]) AS NewTestNeg_SW, Sum([KP52_MSM_M]) AS NewTestNeg_MSM, Sum([KP52_OVP_M]+[KP52_OVP_F]) AS NewTestNeg_OVP, Sum([KP07_PWID_M]+[KP07_PWID_F]) AS EnrolledCTC_PWID, Sum([KP07_SW_M]+[KP07_SW_F]) AS EnrolledCTC_SW, Sum([KP07_MSM_M]) AS EnrolledCTC_MSM, Sum([KP07_OVP_M]+[KP07_OVP_F]) AS EnrolledCTC_OVP, Sum([KP01_PWID_M]+[KP01_PWID_F]+[KP02_PWID_M]+[KP02_PWID_F]+[KP03_PWID_M]+[KP03_PWID_F]) AS KPReached_PWID, Sum([KP01_SW_M]+[KP01_SW_F]+[KP02_SW_M]+[KP02_SW_F]+[KP03_SW_M]+[KP03_SW_F]) AS KPReached_SW, Sum([KP01_MSM_M]+[KP02_MSM_M]+[KP03_MSM_M]) AS KPReached_MSM, Sum([KP01_OVP_M]+[KP01_OVP_F]+[KP02_OVP_M]+[KP02_OVP_F]+[KP03_OVP_M]+[KP03_OVP_F]) AS KPReached_OVP, tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "FROM tblFacilities INNER JOIN tblKP ON tblFacilities.URSID = tblKP.URSID " &
            "GROUP BY tblKP.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))), tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "HAVING (((tblKP.URSID) In (" & Facilities & ")) AND ((IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),''))))) In (" & sqlPeriod & ")));"

        Dim sSQL_tblLab As String = "SELECT tblLab.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))) AS Period, Sum([Lab1]) AS RapidTest, Sum([Lab4]) AS CD4Test, Sum([Lab11]) AS ALTTest, Sum([Lab12]) AS CreatinineTest, Sum([Lab13]) AS HematologyTest, tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "FROM tblFacilities INNER JOIN tblLab ON tblFacilities.URSID = tblLab.URSID " &
            "GROUP BY tblLab.URSID, IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),'')))), tblFacilities.Region, tblFacilities.District, tblFacilities.Facility " &
            "HAVING (((tblLab.URSID) In (" & Facilities & ")) AND ((IIf([ReportMonth] In ('Jan','Feb','Mar'),'Jan-Mar ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Apr','May','Jun'),'Apr-Jun ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Jul','Aug','Sep'),'Jul-Sep ' + CAST([ReportYear] as NVARCHAR(4)),IIf([ReportMonth] In ('Oct','Nov','Dec'),'Oct-Dec ' + CAST([ReportYear] as NVARCHAR(4)),''))))) In (" & sqlPeriod & ")));"

        Dim DataAdapter_tblNACP_2 As New SqlClient.SqlDataAdapter(sSQL_tblNACP, HSESDB)
        Dim DataAdapter_tblComment_2 As New SqlClient.SqlDataAdapter(sSQL_tblComment, HSESDB)
        Dim DataAdapter_tblPepfarTarget_2 As New SqlClient.SqlDataAdapter(sSQL_tblPepfarTarget2, HSESDB)
        Dim DataAdapter_tblMTUHA_MC As New SqlClient.SqlDataAdapter(sSQL_tblMTUHA_MC, HSESDB)
        Dim DataAdapter_tblCohort6 As New SqlClient.SqlDataAdapter(sSQL_tblCohort6, HSESDB)
        Dim DataAdapter_tblCohort12 As New SqlClient.SqlDataAdapter(sSQL_tblCohort12, HSESDB)
        Dim DataAdapter_tblNew_Pos As New SqlClient.SqlDataAdapter(sSQL_tblNew_positive, HSESDB)
        Dim DataAdapter_tblHTCTesting As New SqlClient.SqlDataAdapter(sSQL_tblHTCTesting, HSESDB)
        Dim DataAdapter_tblAdmission As New SqlClient.SqlDataAdapter(sSQL_tblAdmission, HSESDB)
        Dim DataAdapter_tblPE As New SqlClient.SqlDataAdapter(sSQL_tblPE, HSESDB)
        Dim DataAdapter_tblPSG As New SqlClient.SqlDataAdapter(sSQL_tblPSG, HSESDB)
        Dim DataAdapter_tblCCS As New SqlClient.SqlDataAdapter(sSQL_tblCCS, HSESDB)
        Dim DataAdapter_tblKP As New SqlClient.SqlDataAdapter(sSQL_tblKP, HSESDB)
        Dim DataAdapter_tblLab As New SqlClient.SqlDataAdapter(sSQL_tblLab, HSESDB)


        Dataset_CP.Locale = System.Globalization.CultureInfo.InvariantCulture
        'Call data to the various tables 

        DataAdapter_tblNACP_2.Fill(Dataset_CP, "tblNACP")
        DataAdapter_tblComment_2.Fill(Dataset_CP, "tblComments")
        DataAdapter_tblPepfarTarget_2.Fill(Dataset_CP, "tblPEPFARTarget")
        DataAdapter_tblCohort6.Fill(Dataset_CP, "tblCohort6")
        DataAdapter_tblCohort12.Fill(Dataset_CP, "tblCohort12")
        DataAdapter_tblMTUHA_MC.Fill(Dataset_CP, "tblPMTCT")
        DataAdapter_tblNew_Pos.Fill(Dataset_CP, "NewEnrolledHivPositive")
        DataAdapter_tblHTCTesting.Fill(Dataset_CP, "HTCTesting")
        DataAdapter_tblAdmission.Fill(Dataset_CP, "tblAdmission")
        DataAdapter_tblPE.Fill(Dataset_CP, "tblPE")
        DataAdapter_tblPSG.Fill(Dataset_CP, "tblPSG")
        DataAdapter_tblCCS.Fill(Dataset_CP, "tblCCS")
        DataAdapter_tblKP.Fill(Dataset_CP, "tblKP")
        DataAdapter_tblLab.Fill(Dataset_CP, "tblLab")
        LoadComments()
    End Sub

    Private Sub PrintRows(ByVal dataSet As DataSet)

        Dim table As DataTable
        Dim row As DataRow
        Dim column As DataColumn
        For Each table In dataSet.Tables
            ' Print each tables data using the string 
            ' representation of the objects in each cell.
            For Each row In table.Rows
                For Each column In table.Columns
                    Console.WriteLine(row(column))
                Next
            Next
        Next
    End Sub

    Public Sub LoadTarget()
        Dataset_Target.Clear()
        Dim sSQL_tblPepfarTargetProgram As String = "SELECT Distinct(tblPEPFARTargetIndicator.Program)FROM tblPEPFARTargetIndicator"
        Dim DataAdapter_tblPepfarTargetProgram As New SqlClient.SqlDataAdapter(sSQL_tblPepfarTargetProgram, HSESDB)
        DataAdapter_tblPepfarTargetProgram.Fill(Dataset_Target, "tblPEPFARTargetProgram")
        Dim sSQL_tblPepfarTargetIndicator As String = "SELECT DISTINCT tblPEPFARTargetIndicator.IndicatorName, tblPEPFARTargetIndicator.Program FROM tblPEPFARTargetIndicator;"
        Dim DataAdapter_tblPepfarTargetIndicator As New SqlClient.SqlDataAdapter(sSQL_tblPepfarTargetIndicator, HSESDB)
        DataAdapter_tblPepfarTargetIndicator.Fill(Dataset_Target, "tblPEPFARTargetIndicator1")
        Dim sSQL_tblPepfarTargetIndicatorDesc As String = "SELECT DISTINCT(tblPEPFARTargetIndicator.IndicatorIDescription), tblPEPFARTargetIndicator.IndicatorID, tblPEPFARTargetIndicator.IndicatorName FROM tblPEPFARTargetIndicator;"
        Dim DataAdapter_tblPepfarTargetIndicatorDesc As New SqlClient.SqlDataAdapter(sSQL_tblPepfarTargetIndicatorDesc, HSESDB)
        DataAdapter_tblPepfarTargetIndicatorDesc.Fill(Dataset_Target, "tblPEPFARTargetIndicatorDesc")

    End Sub

    Public Sub LoadComments()
        Dataset_Comment.Clear()

        Dim sSQL_tblComment As String = "SELECT * from tblComments Where URSID IN (" & FilterFacilities1 & ") and ReportPeriod IN (" & FilterReportPeriod1 & ")"
        Dim DataAdapter_tblComment As New SqlClient.SqlDataAdapter(sSQL_tblComment, HSESDB)

        DataAdapter_tblComment.FillSchema(Dataset_Comment, SchemaType.Source, "tblComments")
        DataAdapter_tblComment.Fill(Dataset_Comment, "tblComments")

    End Sub

    Public Sub LoadDataset()

    End Sub


#End Region

End Module
