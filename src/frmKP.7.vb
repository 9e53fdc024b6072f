' Builds MySQL queries that count PrEP clients per indicator for a chosen reporting period, then
' writes those counts into the matching boxes on the PrEP panel and saves them. PrEPQuery turns
' the period and year combos into a start and end date. It then unions three sub-queries: the
' latest visit per client in view_prep_other, the latest visit per client and indicator in
' prep_new_and_other, and continuing clients not already counted as new. The union goes into
' sSQL_PrEPExport, and a per-indicator count of it goes into sSQL_PrEP. ExtractPrEPReport sets the
' population category, calls PrEPQuery, runs sSQL_PrEP and matches each IndicatorName to a control
' name. Test does a similar name match for KVP indicator definitions.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmKP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by PrEPQuery to the latest-visit-per-client query on view_prep_other, which is also the
    ''' first part of the export union.
    ''' </summary>
    Dim sSQL_PrEP1 As String
    ''' <summary>
    ''' Final per-indicator count query built by PrEPQuery; an empty value tells ExtractPrEPReport
    ''' that no period was chosen.
    ''' </summary>
    Dim sSQL_PrEP As String

    Private Sub PrEPQuery()
        Dim PrevStartDate, StartDate, EndDate As String
        Dim tempdate As Date
        ' Each case builds StartDate as a first-of-month string and finds EndDate by adding the
        ' period's length in months and stepping back one day. For Feb, adding a month gives March
        ' 1 and stepping back gives the last day of February, so leap years come out right.
        Select Case ComboQuater.Text
            Case "Jan"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-01-01"
                ' The yyyy-MM-dd string is converted to a Date implicitly so DateAdd can work on
                ' it.
                tempdate = StartDate
                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Jan-Mar"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-01-01"

                tempdate = StartDate
                EndDate = Format(DateAdd("d", -1, DateAdd("M", 3, tempdate)), "yyyy-MM-dd")
            Case "Feb"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-02-01"

                tempdate = StartDate
                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Mar"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-03-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Apr"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-04-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Apr-Jun"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-04-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 3, tempdate)), "yyyy-MM-dd")
            Case "May"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-05-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Jun"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-06-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Jul"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-07-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Jul-Sep"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-07-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 3, tempdate)), "yyyy-MM-dd")
            Case "Aug"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-08-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")

            Case "Sep"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-09-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")

            Case "Oct"
                ' From Oct onward the prior October start falls in the chosen year itself, while
                ' Jan through Sep use the previous year's October.
                PrevStartDate = Val(ComboYear.Text) - 0 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-10-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Oct-Dec"
                PrevStartDate = Val(ComboYear.Text) - 0 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-10-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 3, tempdate)), "yyyy-MM-dd")

            Case "Nov"
                PrevStartDate = Val(ComboYear.Text) - 0 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-11-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            Case "Dec"
                PrevStartDate = Val(ComboYear.Text) - 0 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-12-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 1, tempdate)), "yyyy-MM-dd")
            ' Covers the six months that begin the October before the chosen year Y: Y-1-10-01
            ' plus six months is Y-04-01, minus a day gives Y-03-31.
            Case "SAPR1_Oct-Mar"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) - 1 & "-10-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 6, tempdate)), "yyyy-MM-dd")
            ' Runs from Y-04-01 to Y-09-30 of the chosen year Y, six months less one day.
            Case "SAPR2_Apr-Sep"
                PrevStartDate = Val(ComboYear.Text) - 1 & "-10-01"
                StartDate = Val(ComboYear.Text) & "-04-01"

                tempdate = StartDate

                EndDate = Format(DateAdd("d", -1, DateAdd("M", 6, tempdate)), "yyyy-MM-dd")

            ' Returns before any query string is built, and clears sSQL_PrEP so callers can tell
            ' that no query was made.
            Case Else
                MsgBox("You have not yet selected the reporting period", MsgBoxStyle.Exclamation, "Missing period")
                sSQL_PrEP = ""
                Exit Sub


        End Select
        ' For each client and indicator, keeps the row of the latest attendance inside the period.
        ' Joining back on the date keeps every row that shares that latest date. IndGroup is
        ' IndicatorName with its last eight characters cut off, and it is compared with 'PrEP_New'
        ' below.
        Dim sSQL_PrEP_New As String = "Select A.*, LEFT(A.IndicatorName,(LENGTH(A.IndicatorName)-8)) COLLATE utf8mb4_general_ci AS IndGroup from prep_new_and_other as A inner join (Select tas_patient_id,indicatorName, Max(date_attend) as LastDate from (
Select * from prep_new_and_other where date_attend>='" & StartDate & "' and date_attend<='" & EndDate & "') as view_Other group by tas_patient_id,indicatorName) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate and A.indicatorName=B.indicatorName
"
        ' Clients whose latest in-period row falls in the PrEP_New group; used only to exclude
        ' them from the continuing-client count.
        Dim sSQL_PrEP_New_Patients As String = "Select A.tas_patient_id,A.IndGroup from (" & sSQL_PrEP_New & ") as A Where A.IndGroup='PrEP_New' COLLATE utf8mb4_general_ci"
        ' Unlike the query above, this groups by client alone, so each client contributes the rows
        ' of one latest visit regardless of indicator.
        sSQL_PrEP1 = "Select A.*, LEFT(IndicatorName,(LENGTH(IndicatorName)-8)) COLLATE utf8mb4_general_ci AS IndGroup from view_prep_other as A inner join (Select tas_patient_id, Max(date_attend) as LastDate from (
Select * from view_prep_other where date_attend>='" & StartDate & "' and date_attend<='" & EndDate & "') as view_Other group by tas_patient_id) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate
"
        ' A client qualifies by attending within the period, or by attending earlier with pills
        ' lasting past EndDate. The latest qualifying visit per client is kept.
        Dim sSQL_PrEP_CT As String = "Select A.* from prep_ct_with_prep_new as A inner join (Select tas_patient_id, Max(date_attend) as LastDate from (
Select * from prep_ct_with_prep_new where ((date_attend>='" & StartDate & "' and date_attend<='" & EndDate & "') or ( date_attend<'" & StartDate & "' and end_pills_date>'" & EndDate & "'))) as view_Other group by tas_patient_id) as B on A.tas_patient_id=B.tas_patient_id and A.date_attend=B.LastDate
"
        ' The left join with the null test drops every client found in the PrEP_New list, and the
        ' remaining rows are labelled PrEP_CT through a fixed column list.
        Dim sSQL_PrEP_CTOnly As String = "Select A.tas_patient_id,	A.uic,usrid,A.sex,A.date_attend,A.hfr_code,A.Status,A.kvp_category,A.indicatorName, 'PrEP_CT' COLLATE utf8mb4_general_ci AS IndGroup from (" & sSQL_PrEP_CT & ") as A left join (" & sSQL_PrEP_New_Patients & ")  as B on A.tas_patient_id=B.tas_patient_id where B.tas_patient_id is null
"
        ' Val yields 0 for blank or non-numeric text, so such input falls to the unfiltered branch
        ' covering all facilities. When filtering, the facility ID passes through Val and is
        ' inserted as a number.
        If Val(txtFacilityID.Text) > 0 Then
            If Len(ComboPrEP_PopCategory.Text) = 0 Then
                sSQL_PrEPExport = "Select A.* from (" & sSQL_PrEP1 & ") as A Where A.usrid=" & Val(txtFacilityID.Text) & "
                UNION
                          Select A.* from (" & sSQL_PrEP_New & ") as A Where A.usrid=" & Val(txtFacilityID.Text) & "
                           UNION
                          Select A.* from (" & sSQL_PrEP_CTOnly & ") as A Where A.usrid=" & Val(txtFacilityID.Text) & "
                           "
            Else
                ' The category text is escaped with MySqlHelper.EscapeString before being placed
                ' inside quotes, and the same filter is repeated on all three parts of the union.
                sSQL_PrEPExport = "Select A.* from (" & sSQL_PrEP1 & ") as A Where A.usrid=" & Val(txtFacilityID.Text) & " and A.kvp_category='" & MySqlHelper.EscapeString(ComboPrEP_PopCategory.Text) & "' COLLATE utf8mb4_general_ci
                           UNION
                          Select A.* from (" & sSQL_PrEP_New & ") as A Where A.usrid=" & Val(txtFacilityID.Text) & " and A.kvp_category='" & MySqlHelper.EscapeString(ComboPrEP_PopCategory.Text) & "' COLLATE utf8mb4_general_ci
                           UNION
                          Select A.* from (" & sSQL_PrEP_CTOnly & ") as A Where A.usrid=" & Val(txtFacilityID.Text) & " and A.kvp_category='" & MySqlHelper.EscapeString(ComboPrEP_PopCategory.Text) & "' COLLATE utf8mb4_general_ci
                          "
            End If
        Else
            ' No facility or category filter is applied, so all rows from the three parts are
            ' combined.
            sSQL_PrEPExport = "Select A.* from (" & sSQL_PrEP1 & ") as A 
                              UNION
                              Select A.* from(" & sSQL_PrEP_New & ") As A 
                              UNION
                              Select A.* from (" & sSQL_PrEP_CTOnly & ") as A 
                              "
        End If

        ' UNION, not UNION ALL, removes identical rows across the three parts before rows are
        ' counted per IndicatorName.
        sSQL_PrEP = "Select IndicatorName, count(tas_patient_id) as Total from (" & sSQL_PrEPExport & ") as C Group by IndicatorName"

    End Sub
    ''' <summary>
    ''' Runs one full query-and-save cycle for each PrEP population category listed in tblHTC_POS
    ''' for the selected facility.
    ''' </summary>
    Private Sub ExtractPrEPReport()
        Dim writerows As DataRow
        ' The facility value is concatenated into the DataTable filter unquoted, so it has to be
        ' numeric for Select to parse it.
        For Each writerows In DataSetTables.Tables("tblHTC_POS").Select("Program='PrEP' and URS_ID=" & ComboFacility.SelectedValue & "")
            ' Setting SelectedValue changes the combo's Text, which PrEPQuery reads as the
            ' category filter for this pass.
            ComboPrEP_PopCategory.SelectedValue = writerows("POS1")
            POSID1.Text = writerows("POS1")
            Loopcounter = 0
            PrEPQuery()
            ' With no period selected, the whole loop stops, so no category is queried or saved.
            If sSQL_PrEP = "" Then Exit Sub
            frmCTC2DB.CustomQuery.Text = sSQL_PrEP
            frmCTC2DB.CustomQuery.Refresh()
            Dim objcommand2 As New MySql.Data.MySqlClient.MySqlCommand
            With objcommand2
                .Connection = HSESDB_mysql
                .CommandText = sSQL_PrEP
            End With
            Dim dataset As MySql.Data.MySqlClient.MySqlDataReader
            ' Runs on the shared HSESDB_mysql connection. The reader is closed before SaveData and
            ' before the next category opens another reader on the same connection.
            dataset = objcommand2.ExecuteReader
            ClearControls(TableLayoutPanel_PrEP)

            While dataset.Read()
                Dim Ctrl As Control = Me.TableLayoutPanel_PrEP
                Dim dr
                dr = Dataset_AllDataValue.Tables("AllDataValue")
                ' Walks the panel's controls in tab order and skips those without TabStop. The
                ' first control whose trimmed name matches the indicator, ignoring case, receives
                ' Total, and indicators with no matching control are skipped.
                Do While Not Ctrl Is Nothing
                    Ctrl = Me.TableLayoutPanel_PrEP.GetNextControl(Ctrl, True)
                    If Ctrl Is Nothing Then Exit Do
                    If (Ctrl.TabStop) Then
                        If Trim(Ctrl.Name).ToLower() = Trim(dataset("IndicatorName")).ToLower() Then
                            Ctrl.Text = dataset("Total")

                            Exit Do

                        End If
                    End If


                Loop
            End While
            dataset.Close()

            ' Saves the panel's values under this row's category ID, the facility, period and
            ' year, and the row's Report value.
            SaveData(TableLayoutPanel_PrEP, CInt(ComboPrEP_PopCategory.SelectedValue), txtFacilityID, ComboQuater, ComboYear, writerows("Report").ToString)
        Next
    End Sub
    ''' <summary>
    ''' Loads KVP indicator definitions from the SQL Server connection and shows a message box for
    ''' each one that has a same-named control on the KVP panel.
    ''' </summary>
    Private Sub Test()
        Dim II As Integer = 0


        Dim sSQL_IndicatorDefinition1 As String = "Select * from tblIndicatorDefinition where Program='KVP' order by IndicatorID asc "
        Dim dAdapter_IndDef As SqlDataAdapter = New SqlDataAdapter(sSQL_IndicatorDefinition1, HSESDB)
        dAdapter_IndDef.Fill(DataSetTables, "tblIndicatorDefinition")
        Dim writerows As DataRow
        For Each writerows In DataSetTables.Tables("tblIndicatorDefinition").Select("Program='KVP'")

            ' II counts definitions in IndicatorID order, so each message pairs an ID with its
            ' position in that order.
            II = II + 1
            Dim Ctrl As Control = Me.TableLayoutPanel_KVP
            Do While Not Ctrl Is Nothing
                Ctrl = Me.TableLayoutPanel_KVP.GetNextControl(Ctrl, True)
                If Ctrl Is Nothing Then Exit Do
                If (Ctrl.TabStop) Then
                    If Trim(Ctrl.Name).ToLower() = Trim(writerows("IndicatorName")).ToLower() Then
                        MsgBox(writerows("IndicatorID") & " : " & II & "")
                        Exit Do
                    End If
                End If
            Loop
        Next


    End Sub
End Class
