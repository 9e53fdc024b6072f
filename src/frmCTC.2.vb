' Keeps a form's indicator panels in step with the region, district, facility, quarter and year
' the user picks, calling ViewData once per panel whenever a selection changes. Selections
' cascade: a region fills the district list, a district fills the facility list, and the id held
' in txtFacilityID is what every ViewData call reads. Clearing a parent selection empties the
' child ids first, so those panels are refreshed with an empty facility id. clearCD4 rebuilds two
' summary labels from four count boxes after each refresh. One handler screens keystrokes for the
' many entry boxes, printing copies Panel1 onto a single page, and cmdCTC2_Click loads a chosen
' file and runs one cross-sectional extraction and fourteen cohort extractions.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Microsoft.Win32

Partial Public Class frmCTC
    Inherits System.Windows.Forms.Form


    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        ' Child ids and combo texts are cleared before anything is refilled, so a district or
        ' facility left from the old region never reaches ViewData.
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""

        ' The region id stays empty unless frmLoaded is True, so events raised while it is False
        ' only clear the boxes and refresh nothing.
        txtRegionID.Text = Nothing

        If frmLoaded Then

            ' SelectedValue must be set here, because calling ToString on a Nothing value throws.
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ' txtFacilityID was emptied above, so each panel is refreshed with an empty facility
            ' id. Panel 4, which follows ComboFollowupMonth, is not refreshed on a region change.
            ViewData(TableLayoutPanel3, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel13, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel18, POS_Retention, txtFacilityID, ComboQuater, ComboYear)

            ViewData(TableLayoutPanel14, POS_Care, txtFacilityID, ComboQuater, ComboYear)
            ' Panel 15 takes ComboARTMaturity's selected value in place of a fixed POS constant,
            ' so what it shows follows that combo.
            ViewData(TableLayoutPanel15, ComboARTMaturity.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
            ' Called after the ViewData calls because it reads count boxes that those refreshes
            ' may have filled.
            clearCD4()

        End If
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' In VB, comparing a String with Nothing treats Nothing as an empty string, so this is a
        ' non-empty test.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            FillComboboxFacility(ComboFacility, txtDistrictID.Text, 31)

            ViewData(TableLayoutPanel3, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel13, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)

            ViewData(TableLayoutPanel14, POS_Care, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel15, ComboARTMaturity.SelectedValue, txtFacilityID, ComboQuater, ComboYear)

            clearCD4()
        End If
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        ' The id is reset first, so an empty facility selection leaves txtFacilityID empty rather
        ' than holding the previous facility.
        txtFacilityID.Text = Nothing
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString

            ViewData(TableLayoutPanel3, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel13, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
            ' The facility handler and the quarter and year handlers are the ones that also
            ' refresh panel 4 from the current follow-up month.
            ViewData(TableLayoutPanel4, ComboFollowupMonth.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel18, POS_Retention, txtFacilityID, ComboQuater, ComboYear)

            ViewData(TableLayoutPanel14, POS_Care, txtFacilityID, ComboQuater, ComboYear)
            ViewData(TableLayoutPanel15, ComboARTMaturity.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
            clearCD4()
        End If
    End Sub


    Private Sub ComboFollowupMonth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFollowupMonth.SelectedIndexChanged
        ' A follow-up month change only affects panel 4. cmdCTC2_Click sets SelectedValue in a
        ' loop, which re-enters this handler each time the selection changes.
        ViewData(TableLayoutPanel4, ComboFollowupMonth.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
        clearCD4()
    End Sub

    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged

        ViewData(TableLayoutPanel3, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel13, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel4, ComboFollowupMonth.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel18, POS_Retention, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel14, POS_Care, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel15, ComboARTMaturity.SelectedValue, txtFacilityID, ComboQuater, ComboYear)

        ' APR runs only on period changes, from this handler and the quarter handler, after all
        ' panels are refreshed.
        APR()
        clearCD4()
    End Sub

    ''' <summary>
    ''' Builds "selected/total" strings. For example, NumberCD4Base_350 = 12 and NumberCD4Base = 40
    ''' give "12/40", and two empty boxes give "/".
    ''' </summary>
    Private Sub clearCD4()
        CD4Base.Text = Nothing
        CD4Followup.Text = Nothing
        CD4Base.Text = NumberCD4Base_350.Text & "/" & NumberCD4Base.Text
        CD4Followup.Text = NumberCD4Followup_350.Text & "/" & NumberCD4Followup.Text
    End Sub

    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel3, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel13, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel4, ComboFollowupMonth.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel18, POS_Retention, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel14, POS_Care, txtFacilityID, ComboQuater, ComboYear)
        ViewData(TableLayoutPanel15, ComboARTMaturity.SelectedValue, txtFacilityID, ComboQuater, ComboYear)
        APR()
        clearCD4()
    End Sub

    ''' <summary>
    ''' Renders Panel1 into an off-screen bitmap sized to its DisplayRectangle and draws it at the
    ''' page's top-left corner. The panel's handle and the bitmap's device context are passed to
    ''' SendMessage.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim g As Graphics = e.Graphics
        Dim bmp As New Bitmap(Panel1.DisplayRectangle.Width, Panel1.DisplayRectangle.Height)
        Dim memoryGraphics As Graphics = Graphics.FromImage(bmp)
        Dim dc As IntPtr = memoryGraphics.GetHdc()
        SendMessage(Panel1.Handle, &H317, dc, &H36)
        ' The device context is released before the bitmap is drawn onto the page.
        memoryGraphics.ReleaseHdc(dc)
        g.DrawImage(bmp, 0, 0)
        g.Dispose()
        ' Printing stops after this one page, so any part of the bitmap beyond the printable area
        ' is not printed.
        e.HasMorePages = False
        memoryGraphics.Dispose()
        bmp.Dispose()
    End Sub


    Private Sub frmCTC_Load(sender As Object, e As EventArgs)
        ' Fills the quarter list. No Handles clause is attached here.
        FillComboboxPeriodQuarterly(ComboQuater)
    End Sub

    ''' <summary>
    ''' Refills the facility list from both the region and district ids, then refreshes panel 3
    ''' only. Without a district, nothing happens.
    ''' </summary>
    Private Sub ComboCTCType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCTCType.SelectedIndexChanged
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            FillComboboxFacilityALL_CTC(ComboFacility, txtRegionID.Text, txtDistrictID.Text)

            ViewData(TableLayoutPanel3, POS_Quarterly, txtFacilityID, ComboQuater, ComboYear)

        End If
    End Sub

    Private Sub Capture_KeyPress(sender As Object, e As KeyPressEventArgs) Handles LTF_34.KeyPress, Death_33.KeyPress, TO_32.KeyPress, MLT1_110.KeyPress, Stop_31.KeyPress, M1to4_110.KeyPress, M5to14_110.KeyPress, M15Plus_110.KeyPress, FLT1_110.KeyPress, F1to4_110.KeyPress, F5to14_110.KeyPress, F15Plus_110.KeyPress, FLT1_17.KeyPress, F1to4_17.KeyPress, F5to14_17.KeyPress, F15Plus_17.KeyPress, M1to4_17.KeyPress, M5to14_17.KeyPress, M15Plus_17.KeyPress, MLT1_16.KeyPress, M1to4_16.KeyPress, M5to14_16.KeyPress, M15Plus_16.KeyPress, F15Plus_24.KeyPress, F5to14_25.KeyPress, F1to4_25.KeyPress, F15Plus_25.KeyPress, F5to14_24.KeyPress, F1to4_24.KeyPress, FLT1_16.KeyPress, FLT1_25.KeyPress, F1to4_16.KeyPress, Preg_25.KeyPress, Preg_24.KeyPress, FLT1_24.KeyPress, M15Plus_25.KeyPress, F5to14_16.KeyPress, M5to14_25.KeyPress, F5to14_21.KeyPress, M1to4_25.KeyPress, F15Plus_16.KeyPress, M15Plus_24.KeyPress, MLT1_25.KeyPress, Preg_19.KeyPress, M5to14_24.KeyPress, F15Plus_19.KeyPress, F5to14_19.KeyPress, F1to4_19.KeyPress, M1to4_24.KeyPress, FLT1_19.KeyPress, MLT1_24.KeyPress, M15Plus_19.KeyPress, M5to14_19.KeyPress, M1to4_19.KeyPress, MLT1_19.KeyPress, Preg_18.KeyPress, F15Plus_18.KeyPress, F5to14_18.KeyPress, F1to4_18.KeyPress, FLT1_18.KeyPress, M15Plus_18.KeyPress, M5to14_18.KeyPress, Preg_22.KeyPress, M1to4_18.KeyPress, F15Plus_22.KeyPress, Preg_211.KeyPress, MLT1_18.KeyPress, F15Plus_21.KeyPress, F15Plus_211.KeyPress, Preg_210.KeyPress, F15Plus_210.KeyPress, F5to14_211.KeyPress, F5to14_210.KeyPress, F1to4_211.KeyPress, F1to4_21.KeyPress, FLT1_211.KeyPress, F1to4_210.KeyPress, Preg_15.KeyPress, FLT1_21.KeyPress, F15Plus_15.KeyPress, FLT1_210.KeyPress, M15Plus_22.KeyPress, M15Plus_211.KeyPress, M1to4_22.KeyPress, F5to14_22.KeyPress, M5to14_211.KeyPress, F5to14_15.KeyPress, F1to4_14.KeyPress, M1to4_211.KeyPress, M15Plus_210.KeyPress, FLT1_22.KeyPress, MLT1_211.KeyPress, M5to14_210.KeyPress, F5to14_11.KeyPress, F1to4_15.KeyPress, FLT1_15.KeyPress, M1to4_210.KeyPress, M15Plus_21.KeyPress, MLT1_210.KeyPress, F1to4_22.KeyPress, Preg_21.KeyPress, M5to14_21.KeyPress, MLT1_21.KeyPress, M1to4_21.KeyPress, M15Plus_15.KeyPress, M5to14_15.KeyPress, M1to4_15.KeyPress, MLT1_15.KeyPress, M5to14_22.KeyPress, Preg_14.KeyPress, F15Plus_14.KeyPress, F5to14_14.KeyPress, FLT1_14.KeyPress, MLT1_22.KeyPress, M5to14_14.KeyPress, MLT1_14.KeyPress, BFeed_22.KeyPress, Preg_12.KeyPress, F15Plus_12.KeyPress, F15Plus_11.KeyPress, F1to4_11.KeyPress, FLT1_11.KeyPress, M1to4_12.KeyPress, M15Plus_12.KeyPress, M15Plus_14.KeyPress, M1to4_14.KeyPress, MLT1_11.KeyPress, M15Plus_11.KeyPress, M1to4_11.KeyPress, M5to14_11.KeyPress, FLT1_12.KeyPress, F5to14_12.KeyPress, MLT1_12.KeyPress, M5to14_12.KeyPress, F1to4_12.KeyPress, MLT1_17.KeyPress, Preg_112.KeyPress, Preg_11.KeyPress, Preg_110.KeyPress, Preg_16.KeyPress, MLT1_111.KeyPress, M1to4_111.KeyPress, M5to14_111.KeyPress, M15Plus_111.KeyPress, FLT1_111.KeyPress, F1to4_111.KeyPress, F5to14_111.KeyPress, F15Plus_111.KeyPress, Preg_17.KeyPress, Preg_111.KeyPress, OriginCohortFollowup.KeyPress, OriginCohortBase.KeyPress, DiedFollowup.KeyPress, DiedBase.KeyPress, StoppedFollowup.KeyPress, StoppedBase.KeyPress, Origin1stlineBase.KeyPress, NetCurrentBase.KeyPress, TOFollowup.KeyPress, TOBase.KeyPress, TIBase.KeyPress, NetCurrentFollowup.KeyPress, Origin1stlineFollowup.KeyPress, TIFollowup.KeyPress, Alternate1stlineBase.KeyPress, Alternate2ndlineBase.KeyPress, LTFBase.KeyPress, Alternate1stlineFollowup.KeyPress, Alternate2ndlineFollowup.KeyPress, LTFfollowup.KeyPress, WorkingBase.KeyPress, WorkingFollowup.KeyPress, AmbulatoryBase.KeyPress, AmbulatoryFollowup.KeyPress, BedriddenBase.KeyPress, BedriddenFollowup.KeyPress, ARVPickup.KeyPress, NumberCD4Followup_350.KeyPress, NumberCD4Followup.KeyPress, NumberCD4Base_350.KeyPress, NumberCD4Base.KeyPress, Den_MLT5.KeyPress, Num_MLT5.KeyPress, Den_M5to14.KeyPress, Num_M5to14.KeyPress, Den1_M15to19.KeyPress, Num1_M15to19.KeyPress, Den_M20Plus.KeyPress, Num_M20Plus.KeyPress, Den_FLT5.KeyPress, Num_FLT5.KeyPress, Den_F5to14.KeyPress, Num_F5to14.KeyPress, Den1_F15to19.KeyPress, Num1_F15to19.KeyPress, Den_F20Plus.KeyPress, Num_F20Plus.KeyPress, Den_Pregnant.KeyPress, Num_Pregnant.KeyPress, Den_BreastFeed.KeyPress, Num_BreastFeed.KeyPress, F1to4_NewCare.KeyPress, F5to9_NewCare.KeyPress, MLT1_NewCare.KeyPress, M1to4_NewCare.KeyPress, M5to9_NewCare.KeyPress, M10to14_NewCare.KeyPress, M15to19_NewCare.KeyPress, FLT1_NewCare.KeyPress, F15to19_NewCare.KeyPress, F10to14_NewCare.KeyPress, M50Plus_NewCare.KeyPress, M25to49_NewCare.KeyPress, M20to24_NewCare.KeyPress, F20to24_NewCare.KeyPress, F25to49_NewCare.KeyPress, F50Plus_NewCare.KeyPress, F5to9_IPT.KeyPress, M15to19_IPT.KeyPress, M20to24_IPT.KeyPress, M25to49_IPT.KeyPress, M10to14_IPT.KeyPress, MLT1_IPT.KeyPress, M1to4_IPT.KeyPress, M5to9_IPT.KeyPress, M50Plus_IPT.KeyPress, F15to19_IPT.KeyPress, F20to24_IPT.KeyPress, F25to49_IPT.KeyPress, F10to14_IPT.KeyPress, FLT1_IPT.KeyPress, F1to4_IPT.KeyPress, MLT1_NewART.KeyPress, M1to4_NewART.KeyPress, M5to9_NewART.KeyPress, M20to24_NewART.KeyPress, M25to49_NewART.KeyPress, M50Plus_NewART.KeyPress, FLT1_NewART.KeyPress, F5to9_NewART.KeyPress, F1to4_NewART.KeyPress, F10to14_NewART.KeyPress, F15to19_NewART.KeyPress, F20to24_NewART.KeyPress, F25to49_NewART.KeyPress, F50Plus_NewART.KeyPress, M15to19_NewART.KeyPress, M10to14_NewART.KeyPress, M15to19_RecCare.KeyPress, MLT1_RecCare.KeyPress, M1to4_RecCare.KeyPress, M5to9_RecCare.KeyPress, F20to24_RecCare.KeyPress, F15to19_RecCare.KeyPress, F10to14_RecCare.KeyPress, F5to9_RecCare.KeyPress, F1to4_RecCare.KeyPress, FLT1_RecCare.KeyPress, M50Plus_RecCare.KeyPress, M25to49_RecCare.KeyPress, M20to24_RecCare.KeyPress, F25to49_RecCare.KeyPress, M10to14_RecCare.KeyPress, F50Plus_RecCare.KeyPress, F50Plus_TBScreen.KeyPress, F25to49_TBScreen.KeyPress, F20to24_TBScreen.KeyPress, F15to19_TBScreen.KeyPress, F10to14_TBScreen.KeyPress, F5to9_TBScreen.KeyPress, F1to4_TBScreen.KeyPress, FLT1_TBScreen.KeyPress, M50Plus_TBScreen.KeyPress, M25to49_TBScreen.KeyPress, M20to24_TBScreen.KeyPress, M15to19_TBScreen.KeyPress, M10to14_TBScreen.KeyPress, M5to9_TBScreen.KeyPress, M1to4_TBScreen.KeyPress, MLT1_TBScreen.KeyPress, F50Plus_IPT.KeyPress
        ' TrapKey receives the key's character code as a decimal string, so typing "5" passes
        ' "53". When it returns True, the key is marked handled and does not reach the box.
        e.Handled = TrapKey(CStr(Asc(e.KeyChar)))
    End Sub

    Private Sub cmdCTC2_Click(sender As Object, e As EventArgs) Handles cmdCTC2.Click

        ' The date string built at 217 is in day, abbreviated month, year order, and it is read
        ' with the process's current culture.
        Dim valueDebutT, valueFinT, valueFollowup As Integer

        ' All three of facility, quarter and year must be non-empty. With And rather than AndAlso,
        ' all three comparisons run, which is harmless here because they have no side effects.
        If txtFacilityID.Text <> Nothing And ComboQuater.Text <> Nothing And ComboYear.Text <> Nothing Then
            ' When the period is locked for this facility, the method returns before any file is
            ' asked for or read.
            If EditPeriodPOS(txtFacilityID, ComboQuater, ComboYear, POS_Quarterly) = False Then
                MsgBox("The facility you have selected  is disabled for any adding/editing for the selected period", vbInformation, "Access denied")
                Exit Sub
            End If

            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                ' The chosen path is stored in DBPathsourceFileName before the cross-sectional
                ' extraction and the cohort loops run.
                DBPathsourceFileName = OpenFileDialog1.FileName
                Extract_CrossSectional()

                ' Each id from 32 to 38 is selected in ComboFollowupMonth and mapped to a
                ' follow-up length in months and a pair of bounds passed on as valueDebutT and
                ' valueFinT. The mapping is 6→4..7, 12→10..13, 24→22..25, 36→34..37, 48→46..49,
                ' 60→58..61 and 72→68..71.
                For i As Integer = 32 To 38
                    ComboFollowupMonth.SelectedValue = i
                    If i = 32 Then
                        valueFollowup = 6
                        valueDebutT = 4
                        valueFinT = 7
                    ElseIf i = 33 Then
                        valueFollowup = 12
                        valueDebutT = 10
                        valueFinT = 13
                    ElseIf i = 34 Then
                        valueFollowup = 24
                        valueDebutT = 22
                        valueFinT = 25
                    ElseIf i = 35 Then
                        valueFollowup = 36
                        valueDebutT = 34
                        valueFinT = 37
                    ElseIf i = 36 Then
                        valueFollowup = 48
                        valueDebutT = 46
                        valueFinT = 49
                    ElseIf i = 37 Then
                        valueFollowup = 60
                        valueDebutT = 58
                        valueFinT = 61
                    ElseIf i = 38 Then
                        valueFollowup = 72
                        valueDebutT = 68
                        valueFinT = 71
                    End If

                    Dim agenotification As String = ">=15"
                    ' The first three characters of the quarter text are used as the month name,
                    ' on the first day, in the selected year. A quarter text beginning "Jul" gives
                    ' "01/Jul/<year>". Text that does not convert to a Date makes this assignment
                    ' throw.
                    Dim dateRef As Date = "01/" + Mid(ComboQuater.Text, 1, 3) + "/" + ComboYear.Text
                    ' The eligibility window opens valueFollowup months before the reference date
                    ' and closes three months later. For a reference of 1 Jul and a follow-up of
                    ' 6, the window runs from 1 Jan to 1 Apr of the same year.
                    Dim dateDebutEligible As Date = dateRef.AddMonths(-valueFollowup)
                    Dim dateFinEligible As Date = dateDebutEligible.AddMonths(3)
                    ' Both bounds are passed as "dd/MMM/yyyy" text, and the month abbreviation
                    ' comes from the current culture.
                    Dim dateStartEligible As String = Format(dateDebutEligible, "dd/MMM/yyyy")
                    Dim dateLastEligible As String = Format(dateFinEligible, "dd/MMM/yyyy")
                    ' Each iteration produces one cohort extraction for adults (">=15"), so the
                    ' seven ids give seven calls in order of increasing follow-up length.
                    Extract_Cohort(dateStartEligible, dateLastEligible, valueDebutT, valueFinT, agenotification)

                Next

                ' Repeats the same follow-up mapping for ids 81 to 87, pairing each with the same
                ' window and bounds as the matching id in the first loop.
                For i As Integer = 81 To 87
                    ComboFollowupMonth.SelectedValue = i
                    If i = 81 Then
                        valueFollowup = 6
                        valueDebutT = 4
                        valueFinT = 7
                    ElseIf i = 82 Then
                        valueFollowup = 12
                        valueDebutT = 10
                        valueFinT = 13
                    ElseIf i = 83 Then
                        valueFollowup = 24
                        valueDebutT = 22
                        valueFinT = 25
                    ElseIf i = 84 Then
                        valueFollowup = 36
                        valueDebutT = 34
                        valueFinT = 37
                    ElseIf i = 85 Then
                        valueFollowup = 48
                        valueDebutT = 46
                        valueFinT = 49
                    ElseIf i = 86 Then
                        valueFollowup = 60
                        valueDebutT = 58
                        valueFinT = 61
                    ElseIf i = 87 Then
                        valueFollowup = 72
                        valueDebutT = 68
                        valueFinT = 71
                    End If

                    ' The under-15 band is the only value that differs from the adult loop. The
                    ' reference date and window are built the same way.
                    Dim agenotification As String = "<15"
                    Dim dateRef As Date = "01/" + Mid(ComboQuater.Text, 1, 3) + "/" + ComboYear.Text
                    Dim dateDebutEligible As Date = dateRef.AddMonths(-valueFollowup)
                    Dim dateFinEligible As Date = dateDebutEligible.AddMonths(3)
                    Dim dateStartEligible As String = Format(dateDebutEligible, "dd/MMM/yyyy")
                    Dim dateLastEligible As String = Format(dateFinEligible, "dd/MMM/yyyy")
                    ' These seven calls run after all seven adult calls, giving fourteen
                    ' Extract_Cohort calls per click once a file is chosen.
                    Extract_Cohort(dateStartEligible, dateLastEligible, valueDebutT, valueFinT, agenotification)

                Next
            End If
        End If
    End Sub

End Class
