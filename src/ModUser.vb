Imports System.Data.SqlClient

''' <summary>
''' Holds the logged-in user, the right names and the session filters. UserSettings fills these
''' after login, and UserAllowedTo and DataEntryFrozen read them.
''' </summary>
Module ModUser
    ''' <summary>
    ''' These texts are compared, ignoring case, with the AccessName values that UserSettings loads
    ''' into CurrentUser.Rights.
    ''' </summary>
    Public Const CanAddCTCReport As String = "Can Add CTC Report"
    Public Const CanAddPMTCTReport As String = "Can Add PMTCT Report"
    Public Const CanAddHTCReport As String = "Can Add HTC Report"
    Public Const CanAddPEReport As String = "Can Add PE Report"
    Public Const CanAddPSGReport As String = "Can Add PSG Report"
    Public Const CanAddPEPReport As String = "Can Add PEP Report"
    Public Const CanAddLABReport As String = "Can Add LAB Report"
    Public Const CanAddPTReport As String = "Can Add PT Report"
    Public Const CanAddVLReport As String = "Can Add VL Report"
    Public Const CanAddTBReport As String = "Can Add TB Report"
    Public Const CanAddBEMONCReport As String = "Can Add BEMONC Report"
    Public Const CanAddCCSReport As String = "Can Add CCS Report"
    Public Const CanAddMCReport As String = "Can Add MC Report"
    Public Const CanAddComments As String = "Can Add Comments"
    Public Const CanAddTarget As String = "Can Add Target"

    Public CurrentUser As New UserClass
    Public StatusQuarter As String
    Public SaveEditUser As String
    Public lvKey As String
    Public AllowUserAccess As Boolean
    ''' <summary>
    ''' Nothing, the minimum Date, stands for "no row in tblDataEntryStatus"; DataEntryFrozen and
    ''' UserSettings test for it.
    ''' </summary>
    Public DataEntryEndDate As Date
    Public DataAdapter_tblUser As New SqlDataAdapter(sSQL_tblUser, HSESDB)

    ''' <summary>
    ''' An administrator may do everything; other users hold the rights granted in tblUserAccess.
    ''' </summary>
    Public Function UserAllowedTo(ByVal Right As String) As Boolean
        ' A user type of "Administrator" in any letter case passes every check.
        Return LCase(CurrentUser.UserType) = "administrator" OrElse CurrentUser.Rights.Contains(Right, StringComparer.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Frozen once the end date of the current row of tblDataEntryStatus has passed; no row means open.
    ''' </summary>
    Public Function DataEntryFrozen() As Boolean
        Return DataEntryEndDate <> Nothing AndAlso Now > DataEntryEndDate
    End Function

    Public Sub LogRecord(ByVal Operation As String)
        ' URSID, Period and POS are written as 0, so a log row records only the user name and the
        ' operation.
        Dim cmd As New SqlCommand("INSERT INTO tblLogRecordUser (UserName, URSID, Period, POS, Operation) VALUES (@UserName, 0, 0, 0, @Operation)", HSESDB)
        cmd.Parameters.AddWithValue("@UserName", CurrentUser.UserName)
        cmd.Parameters.AddWithValue("@Operation", Operation)
        ' The connection is closed again only if this method opened it, so a caller's open
        ' connection stays open.
        Dim WasClosed As Boolean = HSESDB.State <> ConnectionState.Open
        Try
            If WasClosed Then HSESDB.Open()
            cmd.ExecuteNonQuery()
            If WasClosed Then HSESDB.Close()
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown.
            MsgBox(Err.Description)
        End Try
    End Sub

    Public Sub ViewUser(ByVal UserName As String)
        ' Doubling each single quote keeps a name with an apostrophe inside the DataTable.Select
        ' string literal.
        Dim rows() As DataRow = Dataset_Facilities.Tables("tblUser").Select("UserName='" & Replace(UserName, "'", "''") & "'")
        If rows.Length = 0 Then Exit Sub
        frmAddUser.txtUserName.Text = rows(0)("UserName").ToString
        frmAddUser.txtFullName.Text = rows(0)("FullName").ToString
        frmAddUser.cmbType.Text = rows(0)("UserType").ToString
        frmAddUser.txtRegion.Text = rows(0)("RegName").ToString
        ' The stored password is encoded, so the box starts empty.
        frmAddUser.txtPassword.Text = Nothing
    End Sub

    ''' <summary>
    ''' After the password check: the user's name, type and rights, the lists of regions, districts,
    ''' facilities, POS and periods the user may see (all of them for an administrator or a user of
    ''' region "Central"), and the data-entry status. Lists are written for IN (...).
    ''' </summary>
    Public Sub UserSettings()
        Dim rows() As DataRow = Dataset_Facilities.Tables("tblUser").Select("UserName='" & Replace(CurrentUser.UserName, "'", "''") & "'")
        ' With no matching row, FullName, UserType and FilterRegName keep their earlier values.
        If rows.Length > 0 Then
            CurrentUser.FullName = rows(0)("FullName").ToString
            CurrentUser.UserType = rows(0)("UserType").ToString
            FilterRegName = rows(0)("RegName").ToString
        End If
        ' AllRegions = 1 makes each "@AllRegions = 1 OR" condition match every region, for
        ' administrators and for blank or Central regions.
        Dim AllRegions As Integer = If(LCase(CurrentUser.UserType) = "administrator" Or FilterRegName = "" Or FilterRegName = "Central", 1, 0)
        Dim Params As New Dictionary(Of String, Object) From {{"@UserName", CurrentUser.UserName}, {"@RegName", FilterRegName}, {"@AllRegions", AllRegions}}
        Dim InRegion As String = " INNER JOIN tblRegion ON X.RegionCode = tblRegion.RegionCode WHERE @AllRegions = 1 OR tblRegion.RegName = @RegName"

        CurrentUser.Rights = ReadList("SELECT tblAccessType.AccessName FROM tblUserAccess INNER JOIN tblAccessType ON tblUserAccess.AccessID = tblAccessType.AccessID WHERE tblUserAccess.UserName = @UserName", Params)
        ' Region and district codes are quoted and facility, POS and period IDs are not. An empty
        ' list becomes '' or 0, so an IN (...) list never ends up empty.
        FilterRegions = ListText(ReadList("SELECT RegionCode FROM tblRegion WHERE @AllRegions = 1 OR RegName = @RegName", Params), "'", "''")
        FilterDistricts = ListText(ReadList("SELECT X.DistrictCode FROM tblDistrict AS X" & InRegion, Params), "'", "''")
        FilterFacilities = ListText(ReadList("SELECT X.URSID FROM tblFacilities AS X" & InRegion, Params), "", "0")
        ' Only the first facility's organ name and ID are kept, or Nothing when no facility
        ' matches.
        FilterOrganName = ReadList("SELECT X.Organ FROM tblFacilities AS X" & InRegion, Params).FirstOrDefault
        FilterOrganID = ReadList("SELECT X.OrganID FROM tblFacilities AS X" & InRegion, Params).FirstOrDefault
        FilterPOS = ListText(ReadList("SELECT POSID FROM tblPOS_Definition", Params), "", "0")

        ' A period is open to the user once its last month (the last 3 letters of PeriodName) has begun.
        ReportDate = Today
        Dim Periods As New List(Of String)
        ' The two tables are cross-joined, so every period is paired with every year, and each key
        ' is the YearID text followed by the PeriodID text.
        For Each row As DataRow In ReadTable("SELECT YearID, PeriodID, PeriodName, YearName FROM tblPeriods, tblPeriodYear", Params).Rows
            ' InStr gives the 1-based position of the month's name. "Mar" is at 7, and 7 \ 3 + 1 =
            ' 3. "Dec" is at 34, giving 12. A name that is not found gives 0, which becomes
            ' January.
            Dim Month As Integer = InStr("JanFebMarAprMayJunJulAugSepOctNovDec", Right(row("PeriodName").ToString, 3)) \ 3 + 1
            If New Date(CInt(row("YearName")), Month, 1) <= ReportDate Then Periods.Add(row("YearID").ToString & row("PeriodID").ToString)
        Next
        FilterReportPeriod = ListText(Periods, "", "0")
        FilterFacilities1 = FilterFacilities
        FilterPOS1 = FilterPOS
        FilterReportPeriod1 = FilterReportPeriod

        StatusQuarter = ""
        DataEntryEndDate = Nothing
        For Each row As DataRow In ReadTable("SELECT StatusQuarter, EndDate FROM tblDataEntryStatus", Params).Rows
            ' The row with the latest EndDate sets both the end date and StatusQuarter.
            If row("EndDate") > DataEntryEndDate Then
                DataEntryEndDate = row("EndDate")
                StatusQuarter = row("StatusQuarter").ToString
            End If
        Next
        Status1 = "Reporting period: " & StatusQuarter
        If DataEntryEndDate = Nothing Then
            Timeremain = ""
        ElseIf DataEntryFrozen() Then
            Timeremain = "Time Left: 0"
        Else
            Timeremain = "Time Left: " & DateDiff(DateInterval.Day, Now, DataEntryEndDate) & " days"
        End If
        My.Forms.ParentForm.DataEntryStatus.Text = If(DataEntryFrozen(), "Data Entry: Frozen", "Data Entry: Open")
        ' Each call writes one Login row.
        LogRecord("Login")
    End Sub

    Private Function ReadTable(ByVal sSQL As String, ByVal Params As Dictionary(Of String, Object)) As DataTable
        Dim da As New SqlDataAdapter(sSQL, HSESDB)
        For Each p In Params
            ' A parameter is added only when its name appears in the SQL text, so one dictionary
            ' can serve every query.
            If sSQL.Contains(p.Key) Then da.SelectCommand.Parameters.AddWithValue(p.Key, p.Value)
        Next
        ReadTable = New DataTable
        da.Fill(ReadTable)
    End Function

    Private Function ReadList(ByVal sSQL As String, ByVal Params As Dictionary(Of String, Object)) As List(Of String)
        Return (From r As DataRow In ReadTable(sSQL, Params).Rows Where Not IsDBNull(r(0)) Select Value = r(0).ToString).ToList
    End Function

    Private Function ListText(ByVal Items As List(Of String), ByVal Quote As String, ByVal Empty As String) As String
        ' For example, {"12","15"} gives "12,15" with an empty Quote and "'12','15'" with "'";
        ' quotes inside an item are doubled.
        Return If(Items.Count > 0, String.Join(",", Items.Select(Function(s) Quote & s.Replace("'", "''") & Quote)), Empty)
    End Function
End Module

''' <summary>
''' The logged-in user (ModUser.CurrentUser).
''' </summary>
Public Class UserClass
    Public UserName, FullName, Password, UserType As String
    Public Rights As New List(Of String)
End Class
