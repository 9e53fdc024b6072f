Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Threading.Thread
Partial Public Class frmCTC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills and saves the retention grid once for each cohort followed 12, 24, 36, 48, 60 and 72
    ''' months. It then fills and saves the viral load grid on frmLab.
    ''' </summary>
    Private Sub ExtractSAPR()
        ' rds1 carries the grouped counts of each cohort pass and is then reused for the viral
        ' load counts, so it is closed before a new query is opened on it.
        Dim rds1, rds3 As ADODB.Recordset
        ' One ADODB connection serves the whole routine. Each pass hands it to ConnectDatabase2.
        ' The viral load query after the loop runs on it as the last pass left it, so every exit
        ' path closes it only if it is still open.
        Dim cnn As New ADODB.Connection
        ' Sql1 is rebuilt on every pass, because m, CurrentM and the date bounds are spliced into
        ' its text. It is then overwritten once more by the viral load query.
        Dim Sql1, FileName As String
        ' Starts at 0 so the first increment inside the loop gives 1 before any date bound is
        ' built. Within a pass, m is always 12 times count.
        Dim count As Integer = 0
        ' These hold the cohort window bounds as day/month-name/year text on each pass. After the
        ' loop they are reused for the viral load window in month-first form, so their values
        ' there come only from the viral load calculation.
        Dim TextDate1, TextDate2 As String
        ' POS_Retention is raised at the top of each pass, so the six cohorts save at positions
        ' 102 to 107.
        ModAllPrograms.POS_Retention = 101
        ' m is the follow-up length in months. It steps by 12 up to 72, giving six passes.
        Dim m% = 12
        ' CurrentM is placed inside an SQL IN (...) list, so it must stay a plain list of integers
        ' joined by commas.
        Dim CurrentM, CurrentMPrevious, CurrentMPrevious1 As String
        ' The test sits at the bottom, so the body runs for m = 12, 24, 36, 48, 60 and 72 and
        ' stops once m reaches 84. Any Exit Sub inside also skips the viral load section below.
        Do
            ' With m = 12 this gives "10,11,12": the months after start in which a visit counts
            ' the patient as current.
            CurrentM = $"{m% - 2},{m% - 1},{m%}"
            ' POS_Retention is a shared module field that ShowResults and SaveData receive during
            ' this pass, so it is raised before either is called. It is reset to 101 on every call
            ' of this routine, so repeated runs write to the same six positions again.
            ModAllPrograms.POS_Retention = ModAllPrograms.POS_Retention + 1
            ' count is 1 on the first pass and sets how many years the date window is moved back.
            count = count + 1
            ' The month is written as a name, so the # literal is not read month first like the
            ' numeric literals in the viral load query.
            Select Case ComboQuater.Text
                ' Each Case needs the combo text to match exactly. The first three quarters all
                ' start on 1 October, so the first cohort window grows with the quarter: 6, 9 or
                ' 12 months long.
                Case "Jan-Mar"
                    ' With ComboYear 2018 the first pass covers 01/Oct/2016 to 31/Mar/2017, and
                    ' each later pass moves both bounds back one year. Val gives 0 for text that
                    ' does not start with digits.
                    TextDate1 = $"01/Oct/{Val(ComboYear.Text) - (count + 1)}"
                    ' The end bound is one year later than the start bound, so the window runs
                    ' from October into the following year.
                    TextDate2 = $"31/Mar/{Val(ComboYear.Text) - count}"
                Case "Apr-Jun"
                    ' For 2018 the first Apr-Jun pass covers 01/Oct/2016 to 30/Jun/2017, a
                    ' nine-month window. The m = 24 pass covers 01/Oct/2015 to 30/Jun/2016.
                    TextDate1 = $"01/Oct/{Val(ComboYear.Text) - (count + 1)}"
                    TextDate2 = $"30/Jun/{Val(ComboYear.Text) - count}"
                Case "Jul-Sep"
                    ' For 2018 the first Jul-Sep pass takes a full year, 01/Oct/2016 to
                    ' 30/Sep/2017. With m = 12 the latest starter in that window reaches twelve
                    ' months on 30/Sep/2018.
                    TextDate1 = $"01/Oct/{Val(ComboYear.Text) - (count + 1)}"
                    TextDate2 = $"30/Sep/{Val(ComboYear.Text) - count}"
                Case "Oct-Dec"
                    ' Oct-Dec spans only three months of one year. For 2018 the first pass covers
                    ' 01/Oct/2017 to 31/Dec/2017.
                    TextDate1 = $"01/Oct/{Val(ComboYear.Text) - count}"
                    ' On the second pass, with count = 2, the same 2018 choice gives 01/Oct/2016
                    ' to 31/Dec/2016.
                    TextDate2 = $"31/Dec/{Val(ComboYear.Text) - count}"
                ' Any other quarter text gives equal bounds, so the cohort filter can match only
                ' that one day.
                Case Else
                    TextDate1 = $"01/01/01"
                    TextDate2 = $"01/01/01"

            End Select

            ' Each pass counts one yearly cohort: patients whose ART start date falls between
            ' TextDate1 and TextDate2, followed for m months.
            Sql1 = "SELECT Cohort_Retention.AgeGroup, Count(Cohort_Retention.PatientID) AS Total FROM " _
                & "(SELECT * FROM (SELECT AgeAtStartART.PatientID, AgeAtStartART.Age, AgeAtStartART.FirstVisitDate, AgeAtStartART.Sex," _
                & "IIf([Age]<1 And [Sex]='Male','Den_MLT1',IIf([Age]<1 And [Sex]='Female','Den_FLT1',IIf([Age]<5 And [Sex]='Male','Den_M1to4',IIf([Age]<5 And [Sex]='Female','Den_F1to4'," _
                & "IIf([Age]<10 And [Sex]='Male','Den_M5to9',IIf([Age]<10 And [Sex]='Female','Den_F5to9'," _
                & " IIf([Age]<15 And [Sex]='Male','Den_M10to14',IIf([Age]<15 And [Sex]='Female','Den_F10to14',IIf([Age]<20 And [Sex]='Male','Den_M15to19',IIf([Age]<20 And [Sex]='Female','Den_F15to19'," _
                & "  IIf([Age]<25 And [Sex]='Male','Den_M20to24',IIf([Age]<25 And [Sex]='Female','Den_F20to24',NULL)))))))))))) AS AgeGroup1," _
                & " IIf([Age]<25,NULL,IIf([Age]<30 And [Sex]='Male','Den_M25to29',IIf([Age]<30 And [Sex]='Female','Den_F25to29'," _
                & " IIf([Age]<35 And [Sex]='Male','Den_M30to34',IIf([Age]<35 And [Sex]='Female','Den_F30to34',IIf([Age]<40 And [Sex]='Male','Den_M35to39',IIf([Age]<40 And [Sex]='Female','Den_F35to39'," _
                & " IIf([Age]<45 And [Sex]='Male','Den_M40to44',IIf([Age]<45 And [Sex]='Female','Den_F40to44',IIf([Age]<50 And [Sex]='Male','Den_M45to49',IIf([Age]<50 And [Sex]='Female','Den_F45to49'," _
                & " IIf([Age]>=50 And [Sex]='Male','Den_M50Plus',IIf([Age]>=50 And [Sex]='Female','Den_F50Plus',NULL))))))))))))) AS AgeGroup2," _
                & " IIf([AgeGroup1] is null,[AgeGroup2],[AgeGroup1]) AS AgeGroup, AgeAtStartART.TI, AgeAtStartART.FirstVisitDate1, DateDiff('m',[FirstVisitDate],[FirstVisitDate1]) AS MTi," _
                & " CohortStatus2.MTo FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age," _
                & " FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1," _
                & " tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate," _
                & " IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate," _
                & " tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART LEFT JOIN" _
                & " (SELECT CohortStatus1.PatientID, Status.Status, CohortStatus1.M AS MTo FROM (SELECT CohortStatus.PatientID, Max(CohortStatus.StatusDate) AS StatusDate, Max(CohortStatus.M) AS M FROM (SELECT AgeAtStartART.PatientID," _
                & " AgeAtStartART.FirstVisitDate, tblStatus.StatusDate, DateDiff('m',[FirstVisitDate],[StatusDate]) AS M FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age, FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic," _
                & " IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate," _
                & " tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART INNER JOIN tblStatus ON AgeAtStartART.PatientID = tblStatus.PatientID WHERE " _
                & $"(((DateDiff('m',[FirstVisitDate],[StatusDate]))>=0 And (DateDiff('m',[FirstVisitDate],[StatusDate]))<={m%})))  AS CohortStatus GROUP BY CohortStatus.PatientID)  AS CohortStatus1 INNER JOIN" _
                & " (SELECT tblStatus.PatientID, tblStatus.StatusDate, tblStatus.Status FROM tblStatus)  AS Status ON (CohortStatus1.PatientID = Status.PatientID) AND (CohortStatus1.StatusDate = Status.StatusDate) WHERE (((Status.Status)='Transferred to another clinic')))  AS CohortStatus2 ON AgeAtStartART.PatientID = CohortStatus2.PatientID WHERE " _
                & $"(((AgeAtStartART.FirstVisitDate)>=#{TextDate1}# And (AgeAtStartART.FirstVisitDate)<=#{TextDate2}#) AND ((DateDiff('m',[FirstVisitDate],[FirstVisitDate1]))<={m%}) AND ((CohortStatus2.MTo) Is Null))) AS CohortART_Den UNION" _
                & " SELECT * FROM (SELECT AgeAtStartART.PatientID, AgeAtStartART.Age, AgeAtStartART.FirstVisitDate, AgeAtStartART.Sex," _
                & " IIf([Age]<1 And [Sex]='Male','Num_MLT1',IIf([Age]<1 And [Sex]='Female','Num_FLT1',IIf([Age]<5 And [Sex]='Male','Num_M1to4',IIf([Age]<5 And [Sex]='Female','Num_F1to4',IIf([Age]<10 And [Sex]='Male','Num_M5to9',IIf([Age]<10 And [Sex]='Female','Num_F5to9'," _
                & " IIf([Age]<15 And [Sex]='Male','Num_M10to14',IIf([Age]<15 And [Sex]='Female','Num_F10to14',IIf([Age]<20 And [Sex]='Male','Num_M15to19',IIf([Age]<20 And [Sex]='Female','Num_F15to19'," _
                & "  IIf([Age]<25 And [Sex]='Male','Num_M20to24',IIf([Age]<25 And [Sex]='Female','Num_F20to24',NULL)))))))))))) AS AgeGroup1," _
                & " IIf([Age]<25,NULL,IIf([Age]<30 And [Sex]='Male','Num_M25to29',IIf([Age]<30 And [Sex]='Female','Num_F25to29'," _
                & " IIf([Age]<35 And [Sex]='Male','Num_M30to34',IIf([Age]<35 And [Sex]='Female','Num_F30to34',IIf([Age]<40 And [Sex]='Male','Num_M35to39',IIf([Age]<40 And [Sex]='Female','Num_F35to39'," _
                & " IIf([Age]<45 And [Sex]='Male','Num_M40to44',IIf([Age]<45 And [Sex]='Female','Num_F40to44',IIf([Age]<50 And [Sex]='Male','Num_M45to49',IIf([Age]<50 And [Sex]='Female','Num_F45to49'," _
                & " IIf([Age]>=50 And [Sex]='Male','Num_M50Plus',IIf([Age]>=50 And [Sex]='Female','Num_F50Plus',NULL))))))))))))) AS AgeGroup2, IIf([AgeGroup1] is null,[AgeGroup2],[AgeGroup1]) AS AgeGroup," _
                & " AgeAtStartART.TI, AgeAtStartART.FirstVisitDate1, DateDiff('m',[FirstVisitDate],[FirstVisitDate1]) AS MTi, CohortStatus2.MTo FROM ((SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age," _
                & " FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, " _
                & "IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART LEFT JOIN (SELECT CohortStatus1.PatientID, Status.Status, CohortStatus1.M AS MTo FROM (SELECT CohortStatus.PatientID, Max(CohortStatus.StatusDate) AS StatusDate, Max(CohortStatus.M) AS M FROM " _
                & "(SELECT AgeAtStartART.PatientID, AgeAtStartART.FirstVisitDate, tblStatus.StatusDate, DateDiff('m',[FirstVisitDate],[StatusDate]) AS M FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age, FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID," _
                & " FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, " _
                & "tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART INNER JOIN tblStatus ON AgeAtStartART.PatientID = tblStatus.PatientID WHERE " _
                & $"(((DateDiff('m',[FirstVisitDate],[StatusDate]))>=0 And (DateDiff('m',[FirstVisitDate],[StatusDate]))<={m%})))  AS CohortStatus GROUP BY CohortStatus.PatientID)  AS CohortStatus1 INNER JOIN (SELECT tblStatus.PatientID, tblStatus.StatusDate, tblStatus.Status FROM tblStatus)  AS Status ON (CohortStatus1.StatusDate = Status.StatusDate) AND (CohortStatus1.PatientID = Status.PatientID) WHERE " _
                & "(((Status.Status)='Transferred to another clinic')))  AS CohortStatus2 ON AgeAtStartART.PatientID = CohortStatus2.PatientID) INNER JOIN" _
                & " (SELECT Cohort_Current.PatientID, Max(Cohort_Current.M) AS MaxOfM FROM (SELECT FirstVisitART1.PatientID, DateDiff('m',[FirstVisitDate],[VisitDate]) AS M FROM (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate," _
                & " tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 LEFT JOIN tblVisits ON FirstVisitART1.PatientID = tblVisits.PatientID WHERE " _
                & $"(((DateDiff('m',[FirstVisitDate],[VisitDate])) In ({CurrentM}))))  AS Cohort_Current GROUP BY Cohort_Current.PatientID)  AS Cohort_Current1 ON AgeAtStartART.PatientID = Cohort_Current1.PatientID WHERE " _
                & $"(((AgeAtStartART.FirstVisitDate)>=#{TextDate1}# And (AgeAtStartART.FirstVisitDate)<=#{TextDate2}#) AND ((DateDiff('m',[FirstVisitDate],[FirstVisitDate1]))<={m%}) AND ((CohortStatus2.MTo) Is Null))) AS CohortART_Num UNION" _
                & " SELECT * FROM (SELECT CohortART_Den.PatientID, CohortART_Den.Age, CohortART_Den.FirstVisitDate, CohortART_Den.Sex, '' AS Agegroup1, '' AS Agegroup2," _
                & " IIf([ARVReasonCode]=213,'Den_Preg','Den_BFeed') AS AgeGroup, CohortART_Den.TI, CohortART_Den.FirstVisitDate1, CohortART_Den.MTi, CohortART_Den.MTo" _
                & " FROM (SELECT AgeAtStartART.PatientID, AgeAtStartART.Age, AgeAtStartART.FirstVisitDate, AgeAtStartART.Sex, '' AS AgeGroup, AgeAtStartART.TI, AgeAtStartART.FirstVisitDate1, DateDiff('m',[FirstVisitDate],[FirstVisitDate1]) AS MTi, CohortStatus2.MTo" _
                & " FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age, FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID," _
                & " FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART LEFT JOIN " _
                & "(SELECT CohortStatus1.PatientID, Status.Status, CohortStatus1.M AS MTo FROM (SELECT CohortStatus.PatientID, Max(CohortStatus.StatusDate) AS StatusDate, Max(CohortStatus.M) AS M FROM " _
                & "(SELECT AgeAtStartART.PatientID, AgeAtStartART.FirstVisitDate, tblStatus.StatusDate, DateDiff('m',[FirstVisitDate],[StatusDate]) AS M FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age, FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN " _
                & "(SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM " _
                & "(SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART INNER JOIN tblStatus ON AgeAtStartART.PatientID = tblStatus.PatientID " _
                    & $"WHERE (((DateDiff('m',[FirstVisitDate],[StatusDate]))>=0 And (DateDiff('m',[FirstVisitDate],[StatusDate]))<={m%})))  AS CohortStatus GROUP BY CohortStatus.PatientID)  AS CohortStatus1 INNER JOIN (SELECT tblStatus.PatientID, tblStatus.StatusDate, tblStatus.Status FROM tblStatus)  AS Status ON (CohortStatus1.PatientID = Status.PatientID) AND (CohortStatus1.StatusDate = Status.StatusDate)" _
                    & " WHERE (((Status.Status)='Transferred to another clinic')))  AS CohortStatus2 ON AgeAtStartART.PatientID = CohortStatus2.PatientID" _
                    & $" WHERE (((AgeAtStartART.FirstVisitDate)>=#{TextDate1}# And (AgeAtStartART.FirstVisitDate)<=#{TextDate2}#) AND ((DateDiff('m',[FirstVisitDate],[FirstVisitDate1]))<={m%}) AND ((CohortStatus2.MTo) Is Null)))  AS CohortART_Den" _
                & " INNER JOIN (SELECT Preg_Breast.PatientID, Min(Preg_Breast.VisitDate) AS MinOfVisitDate, Min(Preg_Breast.ARVReasonCode) AS ARVReasonCode FROM (SELECT tblARVReasons.PatientID, tblARVReasons.VisitDate, tblARVReasons.ARVReasonCode FROM tblARVReasons WHERE (((tblARVReasons.ARVReasonCode) In (213,214))))  AS Preg_Breast GROUP BY Preg_Breast.PatientID)  AS Preg_Breast1 ON (CohortART_Den.PatientID = Preg_Breast1.PatientID) AND" _
                & " (CohortART_Den.FirstVisitDate = Preg_Breast1.MinOfVisitDate)) AS CohortPreg_Breast_Den" _
                & " UNION SELECT * FROM (SELECT CohortART_Num.PatientID, CohortART_Num.Age, CohortART_Num.FirstVisitDate, CohortART_Num.Sex, '' AS Agegroup1, '' AS Agegroup2," _
                & " IIf([ARVReasonCode]=213,'Num_Preg','Num_BFeed') AS AgeGroup, CohortART_Num.TI, CohortART_Num.FirstVisitDate1, CohortART_Num.MTi, CohortART_Num.MTo" _
                & " FROM (SELECT Preg_Breast.PatientID, Min(Preg_Breast.VisitDate) AS MinOfVisitDate, Min(Preg_Breast.ARVReasonCode) AS ARVReasonCode FROM (SELECT tblARVReasons.PatientID, tblARVReasons.VisitDate, tblARVReasons.ARVReasonCode FROM tblARVReasons WHERE (((tblARVReasons.ARVReasonCode) In (213,214))))  AS Preg_Breast GROUP BY Preg_Breast.PatientID)  AS Preg_Breast1 INNER JOIN (SELECT AgeAtStartART.PatientID, AgeAtStartART.Age, AgeAtStartART.FirstVisitDate, AgeAtStartART.Sex," _
                & " IIf([Age]<1 And [Sex]='Male','Num_MLT1',IIf([Age]<1 And [Sex]='Female','Num_FLT1',IIf([Age]<5 And [Sex]='Male','Num_M1to4',IIf([Age]<5 And [Sex]='Female','Num_F1to4',IIf([Age]<10 And [Sex]='Male','Num_M5to9',IIf([Age]<10 And [Sex]='Female','Num_F5to9'," _
                & " IIf([Age]<15 And [Sex]='Male','Num_M10to14',IIf([Age]<15 And [Sex]='Female','Num_F10to14',IIf([Age]<20 And [Sex]='Male','Num_M15to19',IIf([Age]<20 And [Sex]='Female','Num_F15to19'," _
                & "  IIf([Age]<25 And [Sex]='Male','Num_M20to24',IIf([Age]<25 And [Sex]='Female','Num_F20to24',NULL)))))))))))) AS AgeGroup1," _
                & " IIf([Age]<25,NULL,IIf([Age]<30 And [Sex]='Male','Num_M25to29',IIf([Age]<30 And [Sex]='Female','Num_F25to29'," _
                & " IIf([Age]<35 And [Sex]='Male','Num_M30to34',IIf([Age]<35 And [Sex]='Female','Num_F30to34',IIf([Age]<40 And [Sex]='Male','Num_M35to39',IIf([Age]<40 And [Sex]='Female','Num_F35to39'," _
                & " IIf([Age]<45 And [Sex]='Male','Num_M40to44',IIf([Age]<45 And [Sex]='Female','Num_F40to44',IIf([Age]<50 And [Sex]='Male','Num_M45to49',IIf([Age]<50 And [Sex]='Female','Num_F45to49'," _
                & " IIf([Age]>=50 And [Sex]='Male','Num_M50Plus',IIf([Age]>=50 And [Sex]='Female','Num_F50Plus',NULL))))))))))))) AS AgeGroup2, IIf([AgeGroup1] is null,[AgeGroup2],[AgeGroup1]) AS AgeGroup," _
                & " AgeAtStartART.TI, AgeAtStartART.FirstVisitDate1, DateDiff('m',[FirstVisitDate],[FirstVisitDate1]) AS MTi, CohortStatus2.MTo FROM ((SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age," _
                & " FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, " _
                & "IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART LEFT JOIN (SELECT CohortStatus1.PatientID, Status.Status, CohortStatus1.M AS MTo FROM " _
                & "(SELECT CohortStatus.PatientID, Max(CohortStatus.StatusDate) AS StatusDate, Max(CohortStatus.M) AS M FROM " _
                & "(SELECT AgeAtStartART.PatientID, AgeAtStartART.FirstVisitDate, tblStatus.StatusDate, DateDiff('m',[FirstVisitDate],[StatusDate]) AS M FROM (SELECT tblPatients.PatientID, DateDiff('yyyy',[DateOfBirth],[FirstVisitDate])+Int(Format([FirstVisitDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age, FirstVisitART1.FirstVisitDate, tblPatients.Sex, tblPatients.TransferInID, FirstVisitART1.TI, FirstVisitART1.FirstVisitDate1 FROM tblPatients INNER JOIN " _
                & "(SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM " _
                & "(SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 ON tblPatients.PatientID = FirstVisitART1.PatientID)  AS AgeAtStartART INNER JOIN tblStatus ON AgeAtStartART.PatientID = tblStatus.PatientID WHERE " _
                & $"(((DateDiff('m',[FirstVisitDate],[StatusDate]))>=0 And (DateDiff('m',[FirstVisitDate],[StatusDate]))<={m%})))  AS CohortStatus GROUP BY CohortStatus.PatientID)  AS CohortStatus1 INNER JOIN (SELECT tblStatus.PatientID, tblStatus.StatusDate, tblStatus.Status FROM tblStatus)  AS Status ON (CohortStatus1.StatusDate = Status.StatusDate) AND (CohortStatus1.PatientID = Status.PatientID) WHERE " _
                & "(((Status.Status)='Transferred to another clinic')))  AS CohortStatus2 ON AgeAtStartART.PatientID = CohortStatus2.PatientID) INNER JOIN" _
                & " (SELECT Cohort_Current.PatientID, Max(Cohort_Current.M) AS MaxOfM FROM (SELECT FirstVisitART1.PatientID, DateDiff('m',[FirstVisitDate],[VisitDate]) AS M FROM (SELECT FirstVisitART.PatientID, FirstVisitART.FirstVisitDate1, tblStartARTanotherClinic.DateStartARTAtAnotherClinic, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],[DateStartARTAtAnotherClinic],[FirstVisitdate1]) AS FirstVisitDate, IIf([DateStartARTAtAnotherClinic]<[FirstVisitdate1],'Yes','No') AS TI FROM (SELECT OnARTVisits.PatientID, Min(OnARTVisits.VisitDate) AS FirstVisitDate1 FROM (SELECT tblVisits.PatientID, tblVisits.VisitDate, tblVisits.ARVStatusCode FROM tblVisits WHERE (((tblVisits.ARVStatusCode) not In (1,5))))  AS OnARTVisits GROUP BY OnARTVisits.PatientID)  AS FirstVisitART LEFT JOIN tblStartARTanotherClinic ON FirstVisitART.PatientID = tblStartARTanotherClinic.PatientID)  AS FirstVisitART1 LEFT JOIN tblVisits ON FirstVisitART1.PatientID = tblVisits.PatientID WHERE " _
                & $"(((DateDiff('m',[FirstVisitDate],[VisitDate])) In ({CurrentM}))))  AS Cohort_Current GROUP BY Cohort_Current.PatientID)  AS Cohort_Current1 ON AgeAtStartART.PatientID = Cohort_Current1.PatientID WHERE " _
                & $"(((AgeAtStartART.FirstVisitDate)>=#{TextDate1}# And (AgeAtStartART.FirstVisitDate)<=#{TextDate2}#) AND ((DateDiff('m',[FirstVisitDate],[FirstVisitDate1]))<={m%}) AND ((CohortStatus2.MTo) Is Null)))  AS CohortART_Num ON (Preg_Breast1.MinOfVisitDate = CohortART_Num.FirstVisitDate) AND (Preg_Breast1.PatientID = CohortART_Num.PatientID)) AS CohortPreg_Breast_Num)  AS Cohort_Retention GROUP BY Cohort_Retention.AgeGroup;"
            ' The database path is the file name last chosen in OpenFileDialog1, and the same file
            ' is opened for every cohort pass.
            FileName = OpenFileDialog1.FileName
            ' The connection is opened again on every pass. A failure ends the whole routine,
            ' while cohorts already saved stay saved.
            If ConnectDatabase2(cnn, FileName) = False Then MsgBox("Error: Connecting Database", vbExclamation, "Wrong database") : Exit Sub

            ' str receives the eight-digit site code built from tblconfig below.
            Dim len As Integer, str$
            ' A separate recordset keeps the configuration lookup apart from rds1, which carries
            ' the cohort counts.
            Dim rds5 As ADODB.Recordset
            ' Each code is padded to two digits. For example, region 3, district 12, facility 5
            ' and health centre 1 give "03120501".
            Dim Sql22 As String = "SELECT Format([RegionCode],'00') AS RegionCode1, Format([DistrictCode],'00') AS DistrictCode1, Format([facilitycode],'00') AS FacilityCode1, Format([HealthCentreCode],'00') AS HealthCentreCode1 FROM tblconfig"
            ' The configuration query runs on the connection just opened. If ConnectRS1 returns
            ' False, str keeps its previous value and the pass still goes on to the cohort counts.
            If ConnectRS1(cnn, rds5, Sql22, True) Then
                ' Only the current row is read, so when tblconfig has several rows the first one
                ' returned supplies the code. With no rows, str is left as it was.
                If rds5.RecordCount > 0 Then str = CStr(rds5!RegionCode1 & rds5!DistrictCode1 & rds5!FacilityCode1 & rds5!HealthCentreCode1)

                ' Closing and releasing rds5 here means each pass starts its configuration lookup
                ' with a fresh recordset.
                rds5.Close()
                rds5 = Nothing
            End If
            ' The cohort query joins four blocks by UNION. Each block takes as ART start the
            ' earlier of two dates: the first visit whose ARVStatusCode is not 1 or 5, and any
            ' start date recorded at another clinic. A patient with no other-clinic record takes
            ' the own first visit, because an Access IIf with a Null test returns its false part.
            ' A patient stays in the cohort only if the first ART visit here is at most m months
            ' after that start and the latest status within 0 to m months is not 'Transferred to
            ' another clinic'.
            If ConnectRS1(cnn, rds1, Sql1, True) Then
                ' Each row is one label with its patient count. Den_ labels hold the whole cohort
                ' by sex and age at ART start. Num_ labels hold only those with at least one visit
                ' in months m-2 to m after start. Den_Preg, Den_BFeed, Num_Preg and Num_BFeed hold
                ' cohort members whose earliest reason 213 or 214 falls on the ART start date.
                ' These are split by the lowest such code, so a patient with both codes counts as
                ' Preg.
                rds1.MoveFirst()

                ' Groups with no patients return no row, so any box not named in the results keeps
                ' whatever this call leaves in it.
                ClearControls(Me.TableLayoutPanel15)

                ' Every block writes its own label into AgeGroup, so UNION never merges rows
                ' across blocks. A woman can therefore be counted both in an age box and in a Preg
                ' or BFeed box.
                While rds1.EOF = False
                    ' The two selected values are joined as text before conversion, so 2018 and 1
                    ' give 20181. A join that is not numeric throws.
                    Dim Test As Integer = ComboYear.SelectedValue & ComboQuater.SelectedValue, POS As Integer

                    ' ShowResults gets the same facility box, the same Test value and this pass's
                    ' position for every row, since none of them changes inside the loop.
                    ShowResults(txtFacilityID, Test, ModAllPrograms.POS_Retention)
                    With ModVariables.Dataset_AllDataValue.Tables("AllDataValue")

                        ' Only text boxes with TabStop set are matched, by exact name. The first
                        ' match takes the count and the search stops.
                        For Each Ctrl As Control In TableLayoutPanel15.Controls

                            ' Labels and other controls that are not text boxes are passed over.
                            If TypeOf Ctrl Is System.Windows.Forms.TextBox Then
                                ' A text box with TabStop off is never filled, even when its name
                                ' equals a label.
                                If Ctrl.TabStop = True Then
                                    ' Age is counted in whole years at ART start. DateDiff('yyyy')
                                    ' counts year boundaries, and Access stores True as -1, so the
                                    ' Int term takes one off before the birthday. A woman born
                                    ' 15/Jun/1990 who started on 01/Mar/2018 gives 28 - 1 = 27, so
                                    ' her label is Den_F25to29 and she lands in the box of that
                                    ' name.
                                    If Ctrl.Name = rds1!AgeGroup Then
                                        ' The count replaces what ClearControls left, so the grid
                                        ' shows only the current cohort when SaveData reads it.
                                        Ctrl.Text = rds1!Total
                                        ' The search ends at the first matching box, so a later
                                        ' box with the same name would not be filled.
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    End With
                    ' Without this step EOF never turns True and the loop does not end.
                    rds1.MoveNext()
                End While
                ' rds1 is closed so the next pass, or the viral load query, can open it again with
                ' new SQL.
                rds1.Close()

            End If

            ' The grid is already filled when this check runs. But nothing is saved, and the
            ' remaining cohorts and the viral load section are skipped.
            If TabControl2.Enabled = False Then
                ' The check comes after the grid is filled, so this message can appear with counts
                ' already on screen. It appears at most once, since the routine ends right after
                ' it.
                MsgBox("This report is only reported during SAPR (Jan-Mar) and APR(Jul-Sep)", vbCritical, "Wrong entry")
                ' Calling Close on an ADO connection that is not open raises an error, so the
                ' state is tested first.
                If cnn.State = 1 Then cnn.Close()
                Exit Sub
            End If
            ' A True result from Checks ends the routine, so later cohorts and the viral load
            ' figures are not saved. Earlier cohorts stay saved.
            If Checks(ModAllPrograms.Program_Retention, Me.TableLayoutPanel15) Then
                ' The open connection is released before leaving, as on the other early exits in
                ' this routine.
                If cnn.State = 1 Then cnn.Close()
                Exit Sub
            End If
            ' Every cohort reuses the same grid, so each one is saved here before the next pass
            ' clears and refills it.
            SaveData(Me.TableLayoutPanel15, ModAllPrograms.POS_Retention, txtFacilityID, Me.ComboQuater, Me.ComboYear, "Retention")
            ' The next follow-up length. After 72 this becomes 84, which ends the loop. The new m
            ' also sets the status window, the transfer-in limit and the CurrentM months of the
            ' next pass.
            m = m + 12
        Loop While m <= 72
        ' Viral load figures use each patient's latest 'VRL' test that has a numeric result, of the
        ' 24 months up to the end of the chosen quarter. A result below 1000 counts as suppressed.
        Dim VLEnd As Date = DateSerial(Val(ComboYear.Text), 3 * (Array.IndexOf({"Jan-Mar", "Apr-Jun", "Jul-Sep", "Oct-Dec"}, ComboQuater.Text) + 1) + 1, 0)
        ' VLEnd uses day 0, which DateSerial turns into the last day of the month before. For
        ' Jul-Sep 2018 the month is 10, so VLEnd is 30/Sep/2018. Oct-Dec gives month 13, which
        ' rolls into the next year and yields 31/Dec. The window then starts one day later, moved
        ' back 24 months, here 01/Oct/2016. The escaped slashes keep '/' whatever the system date
        ' separator is, and month-first text is how Access reads a # date literal.
        TextDate1 = VLEnd.AddDays(1).AddMonths(-24).ToString("M\/d\/yyyy") : TextDate2 = VLEnd.ToString("M\/d\/yyyy")
        ' The viral load query joins four blocks by UNION. Each is built on the same subquery of
        ' VRL tests in the window with a numeric result, joined to each patient's latest test
        ' date. RVT rows count every such patient by sex and age at the test date. RVS rows count
        ' those with a result under 1000. RVTPreg and RVSPreg count women whose visit on that same
        ' date records NowPregnant = 'Yes', so these women are also counted in their age box.
        Sql1 = "SELECT Viral.AgeGroup, Count(Viral.PatientID) AS Total FROM (Select * from (Select HVLTest.PatientID, IIf([ResultNumeric]<1000,'Yes','No') As Suppressed, tblPatients.Sex," _
        & " DateDiff('yyyy',[DateOfBirth],[TestDate])+Int(Format([TestDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age," _
        & " IIf([Age]<1 And [Sex]='Male','RVTMLT1',IIf([Age]<1 And [Sex]='Female','RVTFLT1',IIf([Age]<5 And [Sex]='Male','RVTM1to4',IIf([Age]<5 And [Sex]='Female','RVTF1to4',IIf([Age]<10 And [Sex]='Male','RVTM5to9',IIf([Age]<10 And [Sex]='Female','RVTF5to9',IIf([Age]<15 And [Sex]='Male','RVTM10to14',IIf([Age]<15 And [Sex]='Female','RVTF10to14',IIf([Age]<20 And [Sex]='Male','RVTM15to19',IIf([Age]<20 And [Sex]='Female','RVTF15to19',IIf([Age]<25 And [Sex]='Male','RVTM20to24',IIf([Age]<25 And [Sex]='Female','RVTF20to24',Null)))))))))))) AS AgeGroup1," _
        & " IIf([Age]<25,Null,IIf([Age]<30 And [Sex]='Male','RVTM25to29',IIf([Age]<30 And [Sex]='Female','RVTF25to29',IIf([Age]<35 And [Sex]='Male','RVTM30to34',IIf([Age]<35 And [Sex]='Female','RVTF30to34',IIf([Age]<40 And [Sex]='Male','RVTM35to39',IIf([Age]<40 And [Sex]='Female','RVTF35to39',IIf([Age]<45 And [Sex]='Male','RVTM40to44',IIf([Age]<45 And [Sex]='Female','RVTF40to44',IIf([Age]<50 And [Sex]='Male','RVTM45to49',IIf([Age]<50 And [Sex]='Female','RVTF45to49',IIf([Age]>=50 And [Sex]='Male','RVTM50Plus',IIf([Age]>=50 And [Sex]='Female','RVTF50Plus',Null))))))))))))) AS AgeGroup2," _
        & " IIf([AgeGroup1] Is Null,[AgeGroup2],[AgeGroup1]) AS AgeGroup FROM ((Select tblTests.PatientID, tblTests.TestDate, tblTests.ResultNumeric FROM tblTests" _
        & " WHERE (((tblTests.TestTypeID)='VRL') And ((tblTests.TestDate)>=#" & TextDate1 & "# And (tblTests.TestDate)<=#" & TextDate2 & "#) And ((tblTests.ResultNumeric) Is Not Null)))" _
        & "  As HVLTest INNER JOIN (Select HVLTest.PatientID, Max(HVLTest.TestDate) As LastTestDate FROM (Select tblTests.PatientID, tblTests.TestDate, tblTests.ResultNumeric" _
        & " FROM tblTests WHERE (((tblTests.TestTypeID)='VRL') And ((tblTests.TestDate)>=#" & TextDate1 & "# And (tblTests.TestDate)<=#" & TextDate2 & "#) And ((tblTests.ResultNumeric) Is Not Null)))" _
        & "  As HVLTest GROUP BY HVLTest.PatientID)  As LatestTestDate On (HVLTest.PatientID = LatestTestDate.PatientID) And (HVLTest.TestDate = LatestTestDate.LastTestDate)) INNER JOIN tblPatients On HVLTest.PatientID = tblPatients.PatientID)" _
        & " As Viral_Den UNION Select * from (Select HVLTest.PatientID, IIf([ResultNumeric]<1000,'Yes','No') As Suppressed, tblPatients.Sex," _
        & " DateDiff('yyyy',[DateOfBirth],[TestDate])+Int(Format([TestDate],'mmdd')<Format([DateOfBirth],'mmdd')) AS Age," _
        & " IIf([Age]<1 And [Sex]='Male','RVSMLT1',IIf([Age]<1 And [Sex]='Female','RVSFLT1',IIf([Age]<5 And [Sex]='Male','RVSM1to4',IIf([Age]<5 And [Sex]='Female','RVSF1to4',IIf([Age]<10 And [Sex]='Male','RVSM5to9',IIf([Age]<10 And [Sex]='Female','RVSF5to9',IIf([Age]<15 And [Sex]='Male','RVSM10to14',IIf([Age]<15 And [Sex]='Female','RVSF10to14',IIf([Age]<20 And [Sex]='Male','RVSM15to19',IIf([Age]<20 And [Sex]='Female','RVSF15to19',IIf([Age]<25 And [Sex]='Male','RVSM20to24',IIf([Age]<25 And [Sex]='Female','RVSF20to24',Null)))))))))))) AS AgeGroup1," _
        & " IIf([Age]<25,Null,IIf([Age]<30 And [Sex]='Male','RVSM25to29',IIf([Age]<30 And [Sex]='Female','RVSF25to29',IIf([Age]<35 And [Sex]='Male','RVSM30to34',IIf([Age]<35 And [Sex]='Female','RVSF30to34',IIf([Age]<40 And [Sex]='Male','RVSM35to39',IIf([Age]<40 And [Sex]='Female','RVSF35to39',IIf([Age]<45 And [Sex]='Male','RVSM40to44',IIf([Age]<45 And [Sex]='Female','RVSF40to44',IIf([Age]<50 And [Sex]='Male','RVSM45to49',IIf([Age]<50 And [Sex]='Female','RVSF45to49',IIf([Age]>=50 And [Sex]='Male','RVSM50Plus',IIf([Age]>=50 And [Sex]='Female','RVSF50Plus',Null))))))))))))) AS AgeGroup2," _
                & " IIf([AgeGroup1] Is Null,[AgeGroup2],[AgeGroup1]) AS AgeGroup FROM ((SELECT tblTests.PatientID, tblTests.TestDate, tblTests.ResultNumeric FROM tblTests" _
                & " WHERE (((tblTests.TestTypeID)='VRL') And ((tblTests.TestDate)>=#" & TextDate1 & "# And (tblTests.TestDate)<=#" & TextDate2 & "#) And ((tblTests.ResultNumeric) Is Not Null)))" _
                & "  AS HVLTest INNER JOIN (SELECT HVLTest.PatientID, Max(HVLTest.TestDate) AS LastTestDate FROM (SELECT tblTests.PatientID, tblTests.TestDate, tblTests.ResultNumeric" _
                & " FROM tblTests WHERE (((tblTests.TestTypeID)='VRL') And ((tblTests.TestDate)>=#" & TextDate1 & "# And (tblTests.TestDate)<=#" & TextDate2 & "#) And ((tblTests.ResultNumeric) Is Not Null)))" _
                & "  AS HVLTest GROUP BY HVLTest.PatientID)  AS LatestTestDate ON (HVLTest.TestDate = LatestTestDate.LastTestDate) And (HVLTest.PatientID = LatestTestDate.PatientID)) INNER JOIN tblPatients ON" _
                & " HVLTest.PatientID = tblPatients.PatientID WHERE (((IIf([ResultNumeric]<1000,'Yes','No'))='Yes')))" _
                & " As Viral_Num UNION Select * from (Select HVLTest.PatientID, IIf([ResultNumeric]<1000,'Yes','No') As Suppressed, tblPatients.Sex, '' As Age, '' As AgeGroup1, '' As AgeGroup2, IIf(([NowPregnant])='Yes','RVTPreg',Null) As AgeGroup" _
                & " FROM (((Select tblTests.PatientID, tblTests.TestDate, tblTests.ResultNumeric FROM tblTests WHERE (((tblTests.TestTypeID)='VRL')" _
                & " And ((tblTests.TestDate)>=#" & TextDate1 & "# And (tblTests.TestDate)<=#" & TextDate2 & "#) And ((tblTests.ResultNumeric) Is Not Null)))  As HVLTest INNER JOIN (Select HVLTest.PatientID, Max(HVLTest.TestDate) As LastTestDate FROM (Select tblTests.PatientID, tblTests.TestDate, tblTests.ResultNumeric" _
                & " FROM tblTests WHERE (((tblTests.TestTypeID)='VRL') And ((tblTests.TestDate)>=#" & TextDate1 & "# And (tblTests.TestDate)<=#" & TextDate2 & "#) And ((tblTests.ResultNumeric) Is Not Null)))  As HVLTest GROUP BY HVLTest.PatientID)  As LatestTestDate On (HVLTest.PatientID = LatestTestDate.PatientID) And (HVLTest.TestDate = LatestTestDate.LastTestDate)) INNER JOIN tblPatients On HVLTest.PatientID = tblPatients.PatientID) LEFT JOIN tblVisits On (LatestTestDate.PatientID = tblVisits.PatientID) And (LatestTestDate.LastTestDate = tblVisits.VisitDate) WHERE (((tblPatients.Sex)='Female') And ((tblVisits.NowPregnant)='Yes')))" _
                & " As Viral_DenPreg UNION Select * from (Select HVLTest.PatientID, IIf([ResultNumeric]<1000,'Yes','No') As Suppressed, tblPatients.Sex, '' As Age, '' As AgeGroup1, '' As AgeGroup2, IIf(([NowPregnant]='Yes') And" _
                & " ([Suppressed]='Yes'),'RVSPreg',Null) As AgeGroup FROM (((Select tblTests.PatientID, tblTests.TestDate, tblTests.ResultNumeric FROM tblTests WHERE (((tblTests.TestTypeID)='VRL')" _
                & " And ((tblTests.TestDate)>=#" & TextDate1 & "# And (tblTests.TestDate)<=#" & TextDate2 & "#) And ((tblTests.ResultNumeric) Is Not Null)))  As HVLTest INNER JOIN (Select HVLTest.PatientID, Max(HVLTest.TestDate) As LastTestDate FROM (Select tblTests.PatientID, tblTests.TestDate, tblTests.ResultNumeric" _
                & " FROM tblTests WHERE (((tblTests.TestTypeID)='VRL') And ((tblTests.TestDate)>=#" & TextDate1 & "# And (tblTests.TestDate)<=#" & TextDate2 & "#) And ((tblTests.ResultNumeric) Is Not Null)))  As HVLTest GROUP BY HVLTest.PatientID)  As LatestTestDate On (HVLTest.TestDate = LatestTestDate.LastTestDate) And (HVLTest.PatientID = LatestTestDate.PatientID)) INNER JOIN tblPatients On HVLTest.PatientID = tblPatients.PatientID) LEFT JOIN tblVisits On (LatestTestDate.LastTestDate = tblVisits.VisitDate) And (LatestTestDate.PatientID = tblVisits.PatientID)" _
                & " WHERE (((IIf([ResultNumeric]<1000,'Yes','No'))='Yes') And ((tblPatients.Sex)='Female') And ((tblVisits.NowPregnant)='Yes')))" _
                & " As Viral_NumPreg)  As Viral GROUP BY Viral.AgeGroup;"

        ' No new connection is opened here. The query runs on cnn as the last retention pass left
        ' it open.
        If ConnectRS1(cnn, rds1, Sql1, True) Then
            ' Rows carry labels such as RVTF25to29, RVSM50Plus, RVTPreg or RVSPreg, each with its
            ' count.
            rds1.MoveFirst()

            ' Viral load groups with no tests return no row, so their boxes keep whatever this
            ' call leaves in them.
            ClearControls(frmLab.TableLayoutPanel2)

            ' Every label row is read until EOF, and each row fills at most one box.
            While rds1.EOF = False
                ' Test is built from the same two selections as in the cohort passes, so
                ' ShowResults sees the same value here.
                Dim Test As Integer = ComboYear.SelectedValue & ComboQuater.SelectedValue, POS As Integer

                ' The position here is POS_VL, which this routine reads but never changes, unlike
                ' POS_Retention.
                ShowResults(txtFacilityID, Test, ModAllPrograms.POS_VL)
                With ModVariables.Dataset_AllDataValue.Tables("AllDataValue")

                    ' The RVT and RVS labels must equal the box names on frmLab.TableLayoutPanel2,
                    ' or their counts are dropped.
                    For Each Ctrl As Control In frmLab.TableLayoutPanel2.Controls

                        If TypeOf Ctrl Is System.Windows.Forms.TextBox Then
                            ' As in the cohort grid, only boxes with TabStop set can take a count.
                            If Ctrl.TabStop = True Then
                                If Ctrl.Name = rds1!AgeGroup Then
                                    ' The count replaces the cleared value, and the search stops
                                    ' at the first box with that name.
                                    Ctrl.Text = rds1!Total
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                End With
                ' Advancing on each row is what lets the loop reach EOF.
                rds1.MoveNext()
            End While
            ' rds1 is closed after the last row. The connection stays open until the end of the
            ' routine.
            rds1.Close()

        End If
        ' The viral load grid is already filled here, but it is not saved when this check fails.
        If TabControl2.Enabled = False Then
            ' The message repeats the cohort check and appears only after the viral load boxes
            ' have been filled.
            MsgBox("This report Is only reported during SAPR (Jan-Mar) And APR(Jul-Sep)", vbCritical, "Wrong entry")
            ' The connection is still open from the cohort loop, so it is closed before leaving.
            If cnn.State = 1 Then cnn.Close()
            Exit Sub
        End If

        ' The viral load grid on frmLab is saved at position POS_VL under the name "Viral Load".
        ' Unlike the cohort grids, no Checks call runs before this save.
        SaveData(frmLab.TableLayoutPanel2, ModAllPrograms.POS_VL, txtFacilityID, Me.ComboQuater, Me.ComboYear, "Viral Load")

        ' 1 is adStateOpen.
        If cnn.State = 1 Then cnn.Close()
    End Sub

End Class
