Imports System.Net
Module Main
    ''' <summary>
    ''' Reads the command line as five "|"-separated fields: executable, base URL, "?"-separated
    ''' file names, arguments and a command prefix. With too few fields, indexing throws and the sub
    ''' returns without any message. Each listed file is set aside and downloaded again, then the
    ''' executable is started and the leftover ".old" files are removed.
    ''' </summary>
    Public Sub Main1()
        Dim exe As String
        Dim uri As String
        Dim files() As String
        Dim args As String
        Dim cmd As String
        Dim WC As New WebClient()
        Try
            Dim cmds() As String = Split(Command, "|")
            exe = cmds(0)
            uri = cmds(1)
            files = Split(cmds(2), "?")
            args = cmds(3)
            cmd = cmds(4)
        Catch ex As Exception
            Return
        End Try
        Try
            For i As Integer = 0 To files.Length - 1
                Try
                    ' Renaming the current copy frees its path for DownloadFile. The new name is
                    ' the milliseconds since midnight plus ".old", for example "45296123.5.old". A
                    ' failed move, such as a missing or locked file or a name clash, is ignored so
                    ' the download still runs.
                    IO.File.Move(Application.StartupPath & "\" & files(i), Application.StartupPath & "\" & Now.TimeOfDay.TotalMilliseconds & ".old")
                Catch ex2 As Exception
                End Try
                ' The file name is appended directly to uri, so uri must already end with a
                ' separator, for example a base ending in "/" followed by "a.dll".
                WC.DownloadFile(uri & files(i), Application.StartupPath & "\" & files(i))
            Next
            ' cmd and args are joined with no space between them, so any separator must already be
            ' inside one of the fields. The launch comes only after every download has finished.
            Process.Start(exe, cmd & args)
            ' Dir with a pattern starts the listing, and each Dir() with no argument returns the
            ' next match, ending with an empty string. Files that are still locked fail to delete
            ' and are skipped.
            Dim delfiles As String = Dir(Application.StartupPath & "\*.old")
            Do Until delfiles = ""
                Try
                    IO.File.Delete(Application.StartupPath & "\" & delfiles)
                Catch ex2 As Exception
                End Try
                delfiles = Dir()
            Loop
        Catch ex As Exception
            ' The first failed download or launch stops the remaining files and skips the ".old"
            ' cleanup.
            MsgBox("There was a problem runing the Auto Update." & vbCr & "Please Contact [contact info]" & vbCr & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Builds SQL text but does not run it. Patients in the previous period's TX_CURR set are
    ''' left-joined to the current set, and only those absent from it are kept (B.PatientID Is
    ''' Null). In each template, the literal text " &amp; EndDate &amp; " is replaced with the given
    ''' date.
    ''' </summary>
    Public Function NET_LOSS(EndDate As String, EndDate_Previous As String) As String
        Loopcounter = 0
        Dim TX_CURR = QueryIndicator_Parameter("TX_CURR")
        TX_CURR = TX_CURR.Replace("""" & " & EndDate & " & """", EndDate)
        Loopcounter = 0
        Dim TX_CURR_Previous = QueryIndicator_Parameter("TX_CURR")
        TX_CURR_Previous = TX_CURR_Previous.Replace("""" & " & EndDate & " & """", EndDate_Previous)
        Loopcounter = 0
        Dim DateFirstART = QueryIndicator_Parameter("DateFirstART")
        DateFirstART = DateFirstART.Replace("""" & " & EndDate & " & """", EndDate)
        Loopcounter = 0
        Dim Status_EndMonth = QueryIndicator_Parameter("Status_EndMonth")
        Status_EndMonth = Status_EndMonth.Replace("""" & " & EndDate & " & """", EndDate)

        ' Status is checked before days. For example, LostDays 120 with no matching status gives
        ' 'TX_ML_LTFG3_' plus the age group, and 90 gives LTFL3. A value of 180 or more gives
        ' LTFG6, as does a null LostDays, because IIf treats a null comparison as false.
        Dim sqlQuery As String = "Select A.PatientID,A.Sex,A.Age, A.AgeGroup_65Plus,DateDiff('d',C.DateStartART,A.LastVisitDate) AS LostDays,D.status, 
                        IIf([Status]='Died','TX_ML_Death_' & A.AgeGroup_65Plus,IIf([Status]='Transferred to another clinic','TX_ML_TO_' & A.AgeGroup_65Plus,IIf([Status]='Opted out','TX_ML_Stopped_' & A.AgeGroup_65Plus,IIf([LostDays]<91,'TX_ML_LTFL3_' & A.AgeGroup_65Plus,IIf([LostDays]>90 and [LostDays]<180,'TX_ML_LTFG3_' & A.AgeGroup_65Plus,
                        'TX_ML_LTFG6_' & A.AgeGroup_65Plus))))) as AgeGroup, ('" & EndDate & "') as TX_ML_EndDate
                        FROM (((" & TX_CURR_Previous & ")  as A left join (" & TX_CURR & ") AS B ON A.PatientID=B.PatientID) left Join (" & DateFirstART & ") AS C ON A.PatientID=C.PatientID) Left join (" & Status_EndMonth & ") AS D On A.PatientID=D.PatientID Where B.PatientID Is Null"
        NET_LOSS = sqlQuery
    End Function
    ''' <summary>
    ''' Does the reverse of NET_LOSS: it keeps patients in the current set who are absent from the
    ''' previous one. Status is read at EndDate_Previous here. It also joins a CD4 result set and an
    ''' IIT set.
    ''' </summary>
    Public Function NET_GAIN(EndDate As String, EndDate_Previous As String, StartDate As String, MonthNumber As Integer) As String

        Loopcounter = 0
        Dim TX_CURR = QueryIndicator_Parameter("TX_CURR")
        TX_CURR = TX_CURR.Replace("""" & " & EndDate & " & """", EndDate)
        Loopcounter = 0
        Dim TX_CURR_Previous = QueryIndicator_Parameter("TX_CURR")
        TX_CURR_Previous = TX_CURR_Previous.Replace("""" & " & EndDate & " & """", EndDate_Previous)
        Loopcounter = 0
        Dim DateFirstART = QueryIndicator_Parameter("DateFirstART")
        DateFirstART = DateFirstART.Replace("""" & " & EndDate & " & """", EndDate)
        Loopcounter = 0
        Dim Status_EndMonth = QueryIndicator_Parameter("Status_EndMonth")
        Status_EndMonth = Status_EndMonth.Replace("""" & " & EndDate & " & """", EndDate_Previous)

        Loopcounter = 0
        Dim HVL = QueryIndicator_Parameter("CD4Test_Final")
        HVL = HVL.Replace("""" & " & EndDate & " & """", EndDate)
        ' This template has two placeholders, one for the end date and one for the start date.
        HVL = HVL.Replace("""" & " & StartDate & " & """", StartDate)

        Loopcounter = 0
        Dim IIT_NonApplicableCases = QueryIndicator_Parameter("IIT")
        IIT_NonApplicableCases = IIT_NonApplicableCases.Replace("""" & " & EndDate & " & """", EndDate)
        IIT_NonApplicableCases = IIT_NonApplicableCases.Replace("""" & " & MonthNumber & " & """", MonthNumber)

        ' The dates sit inside # delimiters, so they must be in a form the SQL engine reads as
        ' date literals. TX_NEW_RTT is chosen in this order: started ART in the period without
        ' transfer-in, then transfer-in starting here in the period, then transferred out, then an
        ' interruption of 12 months or less with no result, and otherwise the age group plus
        ' AgeCat.
        Dim sqlQuery As String = "Select A.PatientID,A.Sex,A.Age, A.AgeGroup_65Plus,DateDiff('d',C.DateStartART,A.LastVisitDate) AS LostDays,D.status,C.DateStartART,C.TI, 
iif(DateStartART>#" & EndDate_Previous & "# and DateStartART<=#" & EndDate & "# and TI='No','No',iif(FirstARVAtThisFacility>#" & EndDate_Previous & "# and FirstARVAtThisFacility<=#" & EndDate & "# and TI='Yes','No',iif(Status='Transferred to another clinic','No',IIF(A.PatientID is not null,'Yes','No')))) as TX_RTT,
iif(DateStartART>#" & EndDate_Previous & "# and DateStartART<=#" & EndDate & "# and TI='No','TX_RTT_TXNEW_' & A.AgeGroup_65Plus,iif(FirstARVAtThisFacility>#" & EndDate_Previous & "# and FirstARVAtThisFacility<=#" & EndDate & "# and TI='Yes','TX_RTT_TIART_' & A.AgeGroup_65Plus,iif(Status='Transferred to another clinic','TX_RTT_TOReturn_' & A.AgeGroup_65Plus,IIF([TX_Interuption_Months]<=12 and [HVLResults] is null,'TX_RTT_' & A.AgeGroup_65Plus & '_CD4NotElig','TX_RTT_' & A.AgeGroup_65Plus & [AgeCat])))) as TX_NEW_RTT,
TX_Interuption_Months, IndicatorName,
                         (#" & EndDate & "#) as TX_RTT_EndDate
                        FROM (((((" & TX_CURR & ")  as A 
                        left join (" & TX_CURR_Previous & ") AS B ON A.PatientID=B.PatientID) 
                        left Join (" & DateFirstART & ") AS C ON A.PatientID=C.PatientID) 
                        Left join (" & Status_EndMonth & ") AS D On A.PatientID=D.PatientID)
                        Left join (" & HVL & ") AS E On A.PatientID=E.PatientID)
                        Left join (" & IIT_NonApplicableCases & ") AS F On A.PatientID=F.PatientID

Where B.PatientID Is Null"
        NET_GAIN = sqlQuery
    End Function
End Module
