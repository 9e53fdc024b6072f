' Builds Access SQL text that pairs the patients still counted as current on ART at the end of a
' reporting month with their latest positive TB screening result in the six months up to that
' month end. Every date bound is derived from EndDate, which is spliced into #...# literals, so it
' must be a date string that Access reads inside #. The parts are built in order: ART start dates,
' the current-on-ART set, the positive screenings, and then a join of the last two. A background
' worker handler runs the shared query loader off the UI thread.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports Microsoft.SharePoint.Client

Partial Public Class frmCTC2DB
    Inherits System.Windows.Forms.Form

    Private Function TX_TB_POS(ByVal EndDate As String) As String
        Dim SQL As String = ""
        Dim StartART As String
        ' Each patient's ART start date from the query library; a start within the six months up to
        ' the month end (the window of the TB screening below) is new on ART, an earlier one already.
        Loopcounter = 0
        StartART = QueryIndicator_Parameter("DateFirstART").Replace("""" & " & EndDate & " & """", EndDate)
        ' DateSerial(year, month of EndDate minus 5, 1) is the first day of the month five months
        ' back, so this window spans six calendar months ending with EndDate's month.
        StartART = "SELECT D.PatientID, D.DateStartART, IIf(D.DateStartART>=DateSerial(Year(DateAdd('m',-5,#" & EndDate & "#)),Month(DateAdd('m',-5,#" & EndDate & "#)),1),'New','Already') AS New_Already_ART FROM (" & StartART & ") AS D"
        ' Takes each living patient's last visit in the six months ending at month end
        ' (ARVStatusCode 1 and 5 excluded) and the earliest uncancelled appointment from the month
        ' start. Dispensed days and days to that appointment count only up to 210, else 0.
        ' DateSerial(y, m+1, 0) is the last day of month m, and subtracting the Int of a True
        ' comparison (-1) gives completed years of age. Because the second WHERE test includes the
        ' first, a patient stays when last visit plus cover (the larger of the two counts, or 30
        ' when the expected count is 0) plus 30 days of grace reaches month end. Example: last
        ' visit 60 days before month end, 30 dispensed, appointment at 45: cover 45, 45+30=75 ≥
        ' 60, kept.
        SQL = " SELECT qCurrBaseSub.PatientID, qCurrBaseSub.NumDaysDispensed, qCurrBaseSub.DateOfAppointment, qCurrBaseSub.ARVStatusCode, qCurrBaseSub.LastVisitDate, qCurrBaseSub.ExpectedDateNoDays, qCurrBaseSub.NoDays, qCurrBaseSub.NoApp, DateAdd('d',IIf([ExpectedDateNoDays]=0,30,[ExpectedDateNoDays]),[LastVisitDate]) AS ExpectedDateToCome, DateAdd('d',30,DateAdd('d',IIf([ExpectedDateNoDays]=0,30,IIf([NoDays]>[NoApp],[NoDays],[NoApp])),[LastVisitDate])) AS DateToRemoveFromCurr, IIf(NoDays>NoApp,NoDays,NoApp) AS BiggerofTheTwo, qCurrBaseSub.Sex, qCurrBaseSub.Sexshort, Switch([Age]<15, [Sexshort] & 'LT15',[Age]>=15,[Sexshort] & 'GT15') AS AgeGroup1, qCurrBaseSub.Age, qCurrBaseSub.Age_at_LastVisit, DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#)),1) AS TX_CURR_Start, DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0) AS TX_CURR_End, DateStartART.DateStartART, DateStartART.New_Already_ART
        FROM (SELECT qCurrBase.PatientID, qCurrBase.NumDaysDispensed, qCurrBase.DateOfAppointment, qCurrBase.ARVStatusCode, qCurrBase.MaxVisitDate AS LastVisitDate, IIf([NumDaysDispensed] Is Null,IIf(DateDiff('d',MaxVisitDate,DateOfAppointment)<=210,DateDiff('d',MaxVisitDate,DateOfAppointment),0),IIf([NumDaysDispensed]<=210,[NumDaysDispensed],0)) AS ExpectedDateNoDays, IIf([NumDaysDispensed]<=210,[NumDaysDispensed],0) AS NoDays, IIf(DateDiff('d',[MaxVisitDate],[DateOfAppointment])<=210,DateDiff('d',[MaxVisitDate],[DateOfAppointment]),0) AS NoApp, tblPatients.DateOfBirth, tblPatients.Sex,  Left([Sex],1) AS Sexshort, DateDiff('yyyy',[DateOfBirth],[LastVisitDate])+Int(Format([LastVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age_at_LastVisit, DateDiff('yyyy',[DateOfBirth],DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0))+Int(Format(DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0),'mmdd')<Format([DateOfBirth],'mmdd')) AS Age FROM (SELECT v1.PatientID, v1.NumDaysDispensed, v1.ARVStatusCode, MaxVisit.MaxVisitDate, qAppointments.MinDateOfAppointment AS DateOfAppointment FROM ((tblVisits AS v1 INNER JOIN (SELECT V.PatientID, Max(V.VisitDate) AS MaxVisitDate FROM tblVisits AS V WHERE (((V.VisitDate)>DateSerial(Year(DateAdd('m',-6,#" & EndDate & "#)),Month(DateAdd('m',-6,#" & EndDate & "#)),1))) and v.visitdate<=DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0) GROUP BY V.PatientID)  AS MaxVisit ON (v1.PatientID = MaxVisit.PatientID) AND (v1.VisitDate = MaxVisit.MaxVisitDate)) LEFT JOIN (SELECT tblAppointments.PatientID, Min(tblAppointments.DateOfAppointment) AS MinDateOfAppointment FROM tblAppointments WHERE (((tblAppointments.Cancelled)=0) AND ((tblAppointments.DateOfAppointment)>=DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#)),1)  and  dateappointmentgiven <=DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0) )) GROUP BY tblAppointments.PatientID)  AS qAppointments ON MaxVisit.PatientID = qAppointments.PatientID) INNER JOIN tblPatients ON MaxVisit.PatientID = tblPatients.PatientID WHERE (((v1.ARVStatusCode) Not In (1,5)) AND ((tblPatients.DateOfDeath) Is Null Or (tblPatients.DateOfDeath)>DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0))))  AS qCurrBase INNER JOIN tblPatients ON qCurrBase.PatientID = tblPatients.PatientID)  AS qCurrBaseSub LEFT JOIN (" & StartART & ") AS DateStartART ON qCurrBaseSub.PatientID = DateStartART.PatientID
        WHERE (((DateAdd('d',IIf([ExpectedDateNoDays]=0,30,IIf([NoDays]>[NoApp],[NoDays],[NoApp])),[LastVisitDate]))>=DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0))) OR (((DateAdd('d',30,DateAdd('d',IIf([ExpectedDateNoDays]=0,30,IIf([NoDays]>[NoApp],[NoDays],[NoApp])),[LastVisitDate])))>=DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0)))"

        Dim SamplePositive As String = ""
        ' Visits whose screening result is one of the listed positive codes, within the same
        ' six-month window used for New_Already_ART.
        SamplePositive = " SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.TBScreeningID
        FROM tblVisits
        WHERE (((tblVisits.VisitDate)>=DateSerial(Year(DateAdd('m',-5,#" & EndDate & "#)),Month(DateAdd('m',-5,#" & EndDate & "#)),1) And (tblVisits.VisitDate)<=DateSerial(Year(DateAdd('m',0,#" & EndDate & "#)),Month(DateAdd('m',0,#" & EndDate & "#))+1,0)) AND ((tblVisits.TBScreeningID) In ('SS+','GX+ve','CXR+','TB LAM +ve'))) "

        Dim SamplePositive1 As String = ""
        ' Reduces the positive visits to one latest positive visit date per patient.
        SamplePositive1 = " SELECT SamplePositive.PatientID, Max(SamplePositive.VisitDate) AS MaxOfVisitDate
        FROM (" & SamplePositive & ") AS SamplePositive
        GROUP BY SamplePositive.PatientID
        "
        ' Joining back on patient and date recovers the screening code of that latest positive
        ' visit; two positive visits on the same date give two rows.
        SamplePositive1 = " Select a.PatientID, a.MaxOfVisitDate, TBScreeningID FROM (" & SamplePositive1 & ") AS a inner join (" & SamplePositive & ") AS b on a.patientID=b.patientID and a.MaxOfVisitDate=b.VisitDate "

        Dim TB_POS As String = ""
        ' The returned text begins at the column list, with no SELECT keyword before it, and the
        ' inner join keeps only current patients who have a positive screening.
        TB_POS = " PatientID, MaxOfVisitDate, TBScreeningID
        FROM (" & SQL & ") AS TX_CURR_Monthly2 INNER JOIN (" & SamplePositive1 & ") AS SamplePositive1 ON TX_CURR_Monthly2.PatientID = SamplePositive1.PatientID
        "
        Return TB_POS
    End Function

    ''' <summary>
    ''' Runs on the worker's thread, so LoadQuery here does not block the form while it runs.
    ''' </summary>
    Private Sub BackgroundWorkerAll_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerAll.DoWork
        ModVariables.LoadQuery()
    End Sub

    Private Sub cmdRefresh_Click(sender As Object, e As EventArgs) Handles cmdRefresh.Click

    End Sub
End Class
