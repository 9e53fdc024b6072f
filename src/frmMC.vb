''' <summary>
''' Holds a facility's VMMC counts for a chosen quarter and year, each kept per age band from 15to19
''' to 50Plus with a Total box, loaded into TableLayoutPanel3 by ViewData under the fixed service
''' point POS_MaleC. Region, district and facility combos cascade: each selection blanks the levels
''' beneath it, copies the chosen SelectedValue into a hidden ID box, fills the next combo and
''' reloads the panel. txtFacilityID is the value that ties the panel to one facility, so it is
''' emptied whenever a higher level changes. Year and quarter changes reload the panel with whatever
''' IDs are set at the time. A single KeyPress handler filters typing in every count box.
''' </summary>
Public Class frmMC
    ''' <summary>
    ''' Runs on any region change. Until frmLoaded, a flag set outside this class, is True, only the
    ''' clearing below happens, so earlier selection changes neither fill districts nor load data.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboRegion.SelectedIndexChanged
        ' District and facility IDs and texts are all blanked, so none from the previous region
        ' reaches ViewData below.
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ' While this text is empty, the district handler's guard skips its work if it is raised.
        ComboDistrict.Text = ""
        ' Setting a TextBox's Text to Nothing leaves it empty, the same as "" on the lines above.
        txtRegionID.Text = Nothing
        If frmLoaded = True Then
            ' SelectedValue is the region's value member, held as text for FillComboboxDistrict.
            ' ToString raises an exception if no region is selected.
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            ' If refilling changes the district selection, ComboDistrict_SelectedIndexChanged runs
            ' as well, filling facilities and reloading the panel in turn.
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
            ' txtFacilityID was emptied above, so this reload gets no facility ID. The quarter and
            ' year combos are passed as controls, so ViewData reads their selections at call time.
            ViewData(TableLayoutPanel3, POS_MaleC, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern one level down: it clears the facility, then acts only when district text is
    ''' present.
    ''' </summary>
    Private Sub ComboDistrict_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ' Blanked before the guard, so a district combo with empty text leaves no ID from the
        ' previous district.
        txtDistrictID.Text = Nothing
        ' VB compares "" equal to Nothing, so this is False both for Nothing and for the empty
        ' text the region handler sets.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            ' Passes the district ID and POS_MaleC, the same service point the panel loads under.
            FillComboboxFacility(ComboFacility, txtDistrictID.Text, POS_MaleC)
            ' txtFacilityID is still empty here; the facility ID reaches ViewData only once a
            ' facility is picked.
            ViewData(TableLayoutPanel3, POS_MaleC, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    ''' <summary>
    ''' Last level of the cascade, so it has nothing below to clear, only its own ID.
    ''' </summary>
    Private Sub ComboFacility_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFacility.SelectedIndexChanged
        ' Emptied first, so clearing ComboFacility.Text, as the region and district handlers do,
        ' leaves no stale facility ID.
        txtFacilityID.Text = Nothing
        If ComboFacility.Text <> Nothing Then
            ' The facility's value member becomes the ID that ViewData reads from txtFacilityID.
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewData(TableLayoutPanel3, POS_MaleC, txtFacilityID, ComboQuater, ComboYear)
        End If
    End Sub

    ''' <summary>
    ''' Year and quarter share this handler. With no frmLoaded or facility check, it reloads on
    ''' every change of either combo.
    ''' </summary>
    Private Sub ComboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboYear.SelectedIndexChanged, ComboQuater.SelectedIndexChanged
        ViewData(TableLayoutPanel3, POS_MaleC, txtFacilityID, ComboQuater, ComboYear)
    End Sub

    ''' <summary>
    ''' Every count box in the panel is wired to this one handler. That covers Surgical and Device,
    ''' screening, HTS results, CTC referral and enrolment, moderate, severe and mild adverse
    ''' events, first and second follow-ups, and referral sources and targets, each with eight age
    ''' bands and a Total box. Total boxes are filtered like the others, so they take typed input
    ''' under the same rule. A box missing from this Handles list accepts any key.
    ''' </summary>
    Private Sub VMMC_Surgical_15to19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VMMC_Surgical_15to19.KeyPress, VMMC_Surgical_20to24.KeyPress,
        VMMC_Surgical_25to29.KeyPress, VMMC_Surgical_30to34.KeyPress, VMMC_Surgical_35to39.KeyPress, VMMC_Surgical_40to44.KeyPress,
        VMMC_Surgical_45to49.KeyPress, VMMC_Surgical_50Plus.KeyPress, VMMC_Surgical_Total.KeyPress, VMMC_Device_15to19.KeyPress, VMMC_Device_20to24.KeyPress,
        VMMC_Device_25to29.KeyPress, VMMC_Device_30to34.KeyPress, VMMC_Device_35to39.KeyPress, VMMC_Device_40to44.KeyPress, VMMC_Device_45to49.KeyPress,
        VMMC_Device_50Plus.KeyPress, VMMC_Device_Total.KeyPress, VMMC_Screen_HTS_15to19.KeyPress, VMMC_Screen_HTS_20to24.KeyPress,
        VMMC_Screen_HTS_25to29.KeyPress, VMMC_Screen_HTS_30to34.KeyPress, VMMC_Screen_HTS_35to39.KeyPress, VMMC_Screen_HTS_40to44.KeyPress,
        VMMC_Screen_HTS_45to49.KeyPress, VMMC_Screen_HTS_50Plus.KeyPress, VMMC_Screen_HTS_Total.KeyPress, VMMC_Screen_HTS_Elig_15to19.KeyPress,
        VMMC_Screen_HTS_Elig_20to24.KeyPress, VMMC_Screen_HTS_Elig_25to29.KeyPress, VMMC_Screen_HTS_Elig_30to34.KeyPress, VMMC_Screen_HTS_Elig_35to39.KeyPress,
        VMMC_Screen_HTS_Elig_40to44.KeyPress, VMMC_Screen_HTS_Elig_45to49.KeyPress, VMMC_Screen_HTS_Elig_50Plus.KeyPress, VMMC_Screen_HTS_Elig_Total.KeyPress,
        VMMC_HTS_TST_NEG_15to19.KeyPress, VMMC_HTS_TST_NEG_20to24.KeyPress, VMMC_HTS_TST_NEG_25to29.KeyPress, VMMC_HTS_TST_NEG_30to34.KeyPress,
        VMMC_HTS_TST_NEG_35to39.KeyPress, VMMC_HTS_TST_NEG_40to44.KeyPress, VMMC_HTS_TST_NEG_45to49.KeyPress, VMMC_HTS_TST_NEG_50Plus.KeyPress,
        VMMC_HTS_TST_NEG_Total.KeyPress, VMMC_HTS_TST_POS_15to19.KeyPress, VMMC_HTS_TST_POS_20to24.KeyPress, VMMC_HTS_TST_POS_25to29.KeyPress,
        VMMC_HTS_TST_POS_30to34.KeyPress, VMMC_HTS_TST_POS_35to39.KeyPress, VMMC_HTS_TST_POS_40to44.KeyPress, VMMC_HTS_TST_POS_45to49.KeyPress,
        VMMC_HTS_TST_POS_50Plus.KeyPress, VMMC_HTS_TST_POS_Total.KeyPress, VMMC_HTS_Known_15to19.KeyPress, VMMC_HTS_Known_20to24.KeyPress,
        VMMC_HTS_Known_25to29.KeyPress, VMMC_HTS_Known_30to34.KeyPress, VMMC_HTS_Known_35to39.KeyPress, VMMC_HTS_Known_40to44.KeyPress,
        VMMC_HTS_Known_45to49.KeyPress, VMMC_HTS_Known_50Plus.KeyPress, VMMC_HTS_Known_Total.KeyPress, VMMC_HTS_Refused_15to19.KeyPress,
        VMMC_HTS_Refused_20to24.KeyPress, VMMC_HTS_Refused_25to29.KeyPress, VMMC_HTS_Refused_30to34.KeyPress, VMMC_HTS_Refused_35to39.KeyPress,
        VMMC_HTS_Refused_40to44.KeyPress, VMMC_HTS_Refused_45to49.KeyPress, VMMC_HTS_Refused_50Plus.KeyPress, VMMC_HTS_Refused_Total.KeyPress,
        VMMC_ReferredCTC_15to19.KeyPress, VMMC_ReferredCTC_20to24.KeyPress, VMMC_ReferredCTC_25to29.KeyPress, VMMC_ReferredCTC_30to34.KeyPress,
        VMMC_ReferredCTC_35to39.KeyPress, VMMC_ReferredCTC_40to44.KeyPress, VMMC_ReferredCTC_45to49.KeyPress, VMMC_ReferredCTC_50Plus.KeyPress,
        VMMC_ReferredCTC_Total.KeyPress, VMMC_EnrolledCTC_15to19.KeyPress, VMMC_EnrolledCTC_20to24.KeyPress, VMMC_EnrolledCTC_25to29.KeyPress,
        VMMC_EnrolledCTC_30to34.KeyPress, VMMC_EnrolledCTC_35to39.KeyPress, VMMC_EnrolledCTC_40to44.KeyPress, VMMC_EnrolledCTC_45to49.KeyPress,
        VMMC_EnrolledCTC_50Plus.KeyPress, VMMC_EnrolledCTC_Total.KeyPress, VMMC_Moderate_Infection_15to19.KeyPress, VMMC_Moderate_Infection_20to24.KeyPress,
        VMMC_Moderate_Infection_25to29.KeyPress, VMMC_Moderate_Infection_30to34.KeyPress, VMMC_Moderate_Infection_35to39.KeyPress,
        VMMC_Moderate_Infection_40to44.KeyPress, VMMC_Moderate_Infection_45to49.KeyPress, VMMC_Moderate_Infection_50Plus.KeyPress,
        VMMC_Moderate_Infection_Total.KeyPress, VMMC_Moderate_Swelling_15to19.KeyPress, VMMC_Moderate_Swelling_20to24.KeyPress,
        VMMC_Moderate_Swelling_25to29.KeyPress, VMMC_Moderate_Swelling_30to34.KeyPress, VMMC_Moderate_Swelling_35to39.KeyPress,
        VMMC_Moderate_Swelling_40to44.KeyPress, VMMC_Moderate_Swelling_45to49.KeyPress, VMMC_Moderate_Swelling_50Plus.KeyPress,
        VMMC_Moderate_Swelling_Total.KeyPress, VMMC_Moderate_Excessive_bleeding_15to19.KeyPress, VMMC_Moderate_Excessive_bleeding_20to24.KeyPress,
        VMMC_Moderate_Excessive_bleeding_25to29.KeyPress, VMMC_Moderate_Excessive_bleeding_30to34.KeyPress, VMMC_Moderate_Excessive_bleeding_35to39.KeyPress,
        VMMC_Moderate_Excessive_bleeding_40to44.KeyPress, VMMC_Moderate_Excessive_bleeding_45to49.KeyPress, VMMC_Moderate_Excessive_bleeding_50Plus.KeyPress,
        VMMC_Moderate_Excessive_bleeding_Total.KeyPress, VMMC_Moderate_Delayed_wound_healing_15to19.KeyPress,
        VMMC_Moderate_Delayed_wound_healing_20to24.KeyPress, VMMC_Moderate_Delayed_wound_healing_25to29.KeyPress,
        VMMC_Moderate_Delayed_wound_healing_30to34.KeyPress, VMMC_Moderate_Delayed_wound_healing_35to39.KeyPress,
        VMMC_Moderate_Delayed_wound_healing_40to44.KeyPress, VMMC_Moderate_Delayed_wound_healing_45to49.KeyPress,
        VMMC_Moderate_Delayed_wound_healing_50Plus.KeyPress, VMMC_Moderate_Delayed_wound_healing_Total.KeyPress,
        VMMC_Moderate_Insufficient_skin_removal_15to19.KeyPress, VMMC_Moderate_Insufficient_skin_removal_20to24.KeyPress,
        VMMC_Moderate_Insufficient_skin_removal_25to29.KeyPress, VMMC_Moderate_Insufficient_skin_removal_30to34.KeyPress,
        VMMC_Moderate_Insufficient_skin_removal_35to39.KeyPress, VMMC_Moderate_Insufficient_skin_removal_40to44.KeyPress,
        VMMC_Moderate_Insufficient_skin_removal_45to49.KeyPress, VMMC_Moderate_Insufficient_skin_removal_50Plus.KeyPress,
        VMMC_Moderate_Insufficient_skin_removal_Total.KeyPress, VMMC_Moderate_Excessive_skin_removal_15to19.KeyPress,
        VMMC_Moderate_Excessive_skin_removal_20to24.KeyPress, VMMC_Moderate_Excessive_skin_removal_25to29.KeyPress,
        VMMC_Moderate_Excessive_skin_removal_30to34.KeyPress, VMMC_Moderate_Excessive_skin_removal_35to39.KeyPress,
        VMMC_Moderate_Excessive_skin_removal_40to44.KeyPress, VMMC_Moderate_Excessive_skin_removal_45to49.KeyPress,
        VMMC_Moderate_Excessive_skin_removal_50Plus.KeyPress, VMMC_Moderate_Excessive_skin_removal_Total.KeyPress, VMMC_Moderate_Pain_15to19.KeyPress,
        VMMC_Moderate_Pain_20to24.KeyPress, VMMC_Moderate_Pain_25to29.KeyPress, VMMC_Moderate_Pain_30to34.KeyPress, VMMC_Moderate_Pain_35to39.KeyPress,
        VMMC_Moderate_Pain_40to44.KeyPress, VMMC_Moderate_Pain_45to49.KeyPress, VMMC_Moderate_Pain_50Plus.KeyPress, VMMC_Moderate_Pain_Total.KeyPress,
        VMMC_Severe_Infection_15to19.KeyPress, VMMC_Severe_Infection_20to24.KeyPress, VMMC_Severe_Infection_25to29.KeyPress,
        VMMC_Severe_Infection_30to34.KeyPress, VMMC_Severe_Infection_35to39.KeyPress, VMMC_Severe_Infection_40to44.KeyPress,
        VMMC_Severe_Infection_45to49.KeyPress, VMMC_Severe_Infection_50Plus.KeyPress, VMMC_Severe_Infection_Total.KeyPress,
        VMMC_Severe_Swelling_15to19.KeyPress, VMMC_Severe_Swelling_20to24.KeyPress, VMMC_Severe_Swelling_25to29.KeyPress, VMMC_Severe_Swelling_30to34.KeyPress,
        VMMC_Severe_Swelling_35to39.KeyPress, VMMC_Severe_Swelling_40to44.KeyPress, VMMC_Severe_Swelling_45to49.KeyPress, VMMC_Severe_Swelling_50Plus.KeyPress,
        VMMC_Severe_Swelling_Total.KeyPress, VMMC_Severe_Excessive_bleeding_15to19.KeyPress, VMMC_Severe_Excessive_bleeding_20to24.KeyPress,
        VMMC_Severe_Excessive_bleeding_25to29.KeyPress, VMMC_Severe_Excessive_bleeding_30to34.KeyPress, VMMC_Severe_Excessive_bleeding_35to39.KeyPress,
        VMMC_Severe_Excessive_bleeding_40to44.KeyPress, VMMC_Severe_Excessive_bleeding_45to49.KeyPress, VMMC_Severe_Excessive_bleeding_50Plus.KeyPress,
        VMMC_Severe_Excessive_bleeding_Total.KeyPress, VMMC_Severe_Delayed_wound_healing_15to19.KeyPress, VMMC_Severe_Delayed_wound_healing_20to24.KeyPress,
        VMMC_Severe_Delayed_wound_healing_25to29.KeyPress, VMMC_Severe_Delayed_wound_healing_30to34.KeyPress,
        VMMC_Severe_Delayed_wound_healing_35to39.KeyPress, VMMC_Severe_Delayed_wound_healing_40to44.KeyPress,
        VMMC_Severe_Delayed_wound_healing_45to49.KeyPress, VMMC_Severe_Delayed_wound_healing_50Plus.KeyPress, VMMC_Severe_Delayed_wound_healing_Total.KeyPress,
        VMMC_Severe_Insufficient_skin_removal_15to19.KeyPress, VMMC_Severe_Insufficient_skin_removal_20to24.KeyPress,
        VMMC_Severe_Insufficient_skin_removal_25to29.KeyPress, VMMC_Severe_Insufficient_skin_removal_30to34.KeyPress,
        VMMC_Severe_Insufficient_skin_removal_35to39.KeyPress, VMMC_Severe_Insufficient_skin_removal_40to44.KeyPress,
        VMMC_Severe_Insufficient_skin_removal_45to49.KeyPress, VMMC_Severe_Insufficient_skin_removal_50Plus.KeyPress,
        VMMC_Severe_Insufficient_skin_removal_Total.KeyPress, VMMC_Severe_Excessive_skin_removal_15to19.KeyPress,
        VMMC_Severe_Excessive_skin_removal_20to24.KeyPress, VMMC_Severe_Excessive_skin_removal_25to29.KeyPress,
        VMMC_Severe_Excessive_skin_removal_30to34.KeyPress, VMMC_Severe_Excessive_skin_removal_35to39.KeyPress,
        VMMC_Severe_Excessive_skin_removal_40to44.KeyPress, VMMC_Severe_Excessive_skin_removal_45to49.KeyPress,
        VMMC_Severe_Excessive_skin_removal_50Plus.KeyPress, VMMC_Severe_Excessive_skin_removal_Total.KeyPress, VMMC_Severe_Pain_15to19.KeyPress,
        VMMC_Severe_Pain_20to24.KeyPress, VMMC_Severe_Pain_25to29.KeyPress, VMMC_Severe_Pain_30to34.KeyPress, VMMC_Severe_Pain_35to39.KeyPress,
        VMMC_Severe_Pain_40to44.KeyPress, VMMC_Severe_Pain_45to49.KeyPress, VMMC_Severe_Pain_50Plus.KeyPress, VMMC_Severe_Pain_Total.KeyPress,
        VMMC_Mild_15to19.KeyPress, VMMC_Mild_20to24.KeyPress, VMMC_Mild_25to29.KeyPress, VMMC_Mild_30to34.KeyPress, VMMC_Mild_35to39.KeyPress,
        VMMC_Mild_40to44.KeyPress, VMMC_Mild_45to49.KeyPress, VMMC_Mild_50Plus.KeyPress, VMMC_Mild_Total.KeyPress, VMMC_Followup1stwithin48HRS_15to19.KeyPress,
        VMMC_Followup1stwithin48HRS_20to24.KeyPress, VMMC_Followup1stwithin48HRS_25to29.KeyPress, VMMC_Followup1stwithin48HRS_30to34.KeyPress,
        VMMC_Followup1stwithin48HRS_35to39.KeyPress, VMMC_Followup1stwithin48HRS_40to44.KeyPress, VMMC_Followup1stwithin48HRS_45to49.KeyPress,
        VMMC_Followup1stwithin48HRS_50Plus.KeyPress, VMMC_Followup1stwithin48HRS_Total.KeyPress, VMMC_Followup1stMore48HRS_15to19.KeyPress,
        VMMC_Followup1stMore48HRS_20to24.KeyPress, VMMC_Followup1stMore48HRS_25to29.KeyPress, VMMC_Followup1stMore48HRS_30to34.KeyPress,
        VMMC_Followup1stMore48HRS_35to39.KeyPress, VMMC_Followup1stMore48HRS_40to44.KeyPress, VMMC_Followup1stMore48HRS_45to49.KeyPress,
        VMMC_Followup1stMore48HRS_50Plus.KeyPress, VMMC_Followup1stMore48HRS_Total.KeyPress, VMMC_Followup1stTotal48HRS_15to19.KeyPress,
        VMMC_Followup1stTotal48HRS_20to24.KeyPress, VMMC_Followup1stTotal48HRS_25to29.KeyPress, VMMC_Followup1stTotal48HRS_30to34.KeyPress,
        VMMC_Followup1stTotal48HRS_35to39.KeyPress, VMMC_Followup1stTotal48HRS_40to44.KeyPress, VMMC_Followup1stTotal48HRS_45to49.KeyPress,
        VMMC_Followup1stTotal48HRS_50Plus.KeyPress, VMMC_Followup1stTotal48HRS_Total.KeyPress, VMMC_Followup2ndWithin7days_15to19.KeyPress,
        VMMC_Followup2ndWithin7days_20to24.KeyPress, VMMC_Followup2ndWithin7days_25to29.KeyPress, VMMC_Followup2ndWithin7days_30to34.KeyPress,
        VMMC_Followup2ndWithin7days_35to39.KeyPress, VMMC_Followup2ndWithin7days_40to44.KeyPress, VMMC_Followup2ndWithin7days_45to49.KeyPress,
        VMMC_Followup2ndWithin7days_50Plus.KeyPress, VMMC_Followup2ndWithin7days_Total.KeyPress, VMMC_Followup2ndMore7days_15to19.KeyPress,
        VMMC_Followup2ndMore7days_20to24.KeyPress, VMMC_Followup2ndMore7days_25to29.KeyPress, VMMC_Followup2ndMore7days_30to34.KeyPress,
        VMMC_Followup2ndMore7days_35to39.KeyPress, VMMC_Followup2ndMore7days_40to44.KeyPress, VMMC_Followup2ndMore7days_45to49.KeyPress,
        VMMC_Followup2ndMore7days_50Plus.KeyPress, VMMC_Followup2ndMore7days_Total.KeyPress, VMMC_Followup2ndTotal7days_15to19.KeyPress,
        VMMC_Followup2ndTotal7days_20to24.KeyPress, VMMC_Followup2ndTotal7days_25to29.KeyPress, VMMC_Followup2ndTotal7days_30to34.KeyPress,
        VMMC_Followup2ndTotal7days_35to39.KeyPress, VMMC_Followup2ndTotal7days_40to44.KeyPress, VMMC_Followup2ndTotal7days_45to49.KeyPress,
        VMMC_Followup2ndTotal7days_50Plus.KeyPress, VMMC_Followup2ndTotal7days_Total.KeyPress, VMMC_ReferredFrom_Self_Referral_15to19.KeyPress,
        VMMC_ReferredFrom_Self_Referral_20to24.KeyPress, VMMC_ReferredFrom_Self_Referral_25to29.KeyPress, VMMC_ReferredFrom_Self_Referral_30to34.KeyPress,
        VMMC_ReferredFrom_Self_Referral_35to39.KeyPress, VMMC_ReferredFrom_Self_Referral_40to44.KeyPress, VMMC_ReferredFrom_Self_Referral_45to49.KeyPress,
        VMMC_ReferredFrom_Self_Referral_50Plus.KeyPress, VMMC_ReferredFrom_Self_Referral_Total.KeyPress, VMMC_ReferredFrom_OPD_15to19.KeyPress,
        VMMC_ReferredFrom_OPD_20to24.KeyPress, VMMC_ReferredFrom_OPD_25to29.KeyPress, VMMC_ReferredFrom_OPD_30to34.KeyPress,
        VMMC_ReferredFrom_OPD_35to39.KeyPress, VMMC_ReferredFrom_OPD_40to44.KeyPress, VMMC_ReferredFrom_OPD_45to49.KeyPress,
        VMMC_ReferredFrom_OPD_50Plus.KeyPress, VMMC_ReferredFrom_OPD_Total.KeyPress, VMMC_ReferredFrom_IPD_15to19.KeyPress,
        VMMC_ReferredFrom_IPD_20to24.KeyPress, VMMC_ReferredFrom_IPD_25to29.KeyPress, VMMC_ReferredFrom_IPD_30to34.KeyPress,
        VMMC_ReferredFrom_IPD_35to39.KeyPress, VMMC_ReferredFrom_IPD_40to44.KeyPress, VMMC_ReferredFrom_IPD_45to49.KeyPress,
        VMMC_ReferredFrom_IPD_50Plus.KeyPress, VMMC_ReferredFrom_IPD_Total.KeyPress, VMMC_ReferredFrom_CITC_15to19.KeyPress,
        VMMC_ReferredFrom_CITC_20to24.KeyPress, VMMC_ReferredFrom_CITC_25to29.KeyPress, VMMC_ReferredFrom_CITC_30to34.KeyPress,
        VMMC_ReferredFrom_CITC_35to39.KeyPress, VMMC_ReferredFrom_CITC_40to44.KeyPress, VMMC_ReferredFrom_CITC_45to49.KeyPress,
        VMMC_ReferredFrom_CITC_50Plus.KeyPress, VMMC_ReferredFrom_CITC_Total.KeyPress, VMMC_ReferredFrom_CHWs_15to19.KeyPress,
        VMMC_ReferredFrom_CHWs_20to24.KeyPress, VMMC_ReferredFrom_CHWs_25to29.KeyPress, VMMC_ReferredFrom_CHWs_30to34.KeyPress,
        VMMC_ReferredFrom_CHWs_35to39.KeyPress, VMMC_ReferredFrom_CHWs_40to44.KeyPress, VMMC_ReferredFrom_CHWs_45to49.KeyPress,
        VMMC_ReferredFrom_CHWs_50Plus.KeyPress, VMMC_ReferredFrom_CHWs_Total.KeyPress, VMMC_ReferredFrom_PA_15to19.KeyPress,
        VMMC_ReferredFrom_PA_20to24.KeyPress, VMMC_ReferredFrom_PA_25to29.KeyPress, VMMC_ReferredFrom_PA_30to34.KeyPress, VMMC_ReferredFrom_PA_35to39.KeyPress,
        VMMC_ReferredFrom_PA_40to44.KeyPress, VMMC_ReferredFrom_PA_45to49.KeyPress, VMMC_ReferredFrom_PA_50Plus.KeyPress, VMMC_ReferredFrom_PA_Total.KeyPress,
        VMMC_ReferredFrom_EC_15to19.KeyPress, VMMC_ReferredFrom_EC_20to24.KeyPress, VMMC_ReferredFrom_EC_25to29.KeyPress, VMMC_ReferredFrom_EC_30to34.KeyPress,
        VMMC_ReferredFrom_EC_35to39.KeyPress, VMMC_ReferredFrom_EC_40to44.KeyPress, VMMC_ReferredFrom_EC_45to49.KeyPress, VMMC_ReferredFrom_EC_50Plus.KeyPress,
        VMMC_ReferredFrom_EC_Total.KeyPress, VMMC_ReferredFrom_BodaBoda_15to19.KeyPress, VMMC_ReferredFrom_BodaBoda_20to24.KeyPress,
        VMMC_ReferredFrom_BodaBoda_25to29.KeyPress, VMMC_ReferredFrom_BodaBoda_30to34.KeyPress, VMMC_ReferredFrom_BodaBoda_35to39.KeyPress,
        VMMC_ReferredFrom_BodaBoda_40to44.KeyPress, VMMC_ReferredFrom_BodaBoda_45to49.KeyPress, VMMC_ReferredFrom_BodaBoda_50Plus.KeyPress,
        VMMC_ReferredFrom_BodaBoda_Total.KeyPress, VMMC_ReferredFrom_MCProvider_15to19.KeyPress, VMMC_ReferredFrom_MCProvider_20to24.KeyPress,
        VMMC_ReferredFrom_MCProvider_25to29.KeyPress, VMMC_ReferredFrom_MCProvider_30to34.KeyPress, VMMC_ReferredFrom_MCProvider_35to39.KeyPress,
        VMMC_ReferredFrom_MCProvider_40to44.KeyPress, VMMC_ReferredFrom_MCProvider_45to49.KeyPress, VMMC_ReferredFrom_MCProvider_50Plus.KeyPress,
        VMMC_ReferredFrom_MCProvider_Total.KeyPress, VMMC_ReferredFrom_Total_15to19.KeyPress, VMMC_ReferredFrom_Total_20to24.KeyPress,
        VMMC_ReferredFrom_Total_25to29.KeyPress, VMMC_ReferredFrom_Total_30to34.KeyPress, VMMC_ReferredFrom_Total_35to39.KeyPress,
        VMMC_ReferredFrom_Total_40to44.KeyPress, VMMC_ReferredFrom_Total_45to49.KeyPress, VMMC_ReferredFrom_Total_50Plus.KeyPress,
        VMMC_ReferredFrom_Total_Total.KeyPress, VMMC_ReferredTo_STI_15to19.KeyPress, VMMC_ReferredTo_STI_20to24.KeyPress, VMMC_ReferredTo_STI_25to29.KeyPress,
        VMMC_ReferredTo_STI_30to34.KeyPress, VMMC_ReferredTo_STI_35to39.KeyPress, VMMC_ReferredTo_STI_40to44.KeyPress, VMMC_ReferredTo_STI_45to49.KeyPress,
        VMMC_ReferredTo_STI_50Plus.KeyPress, VMMC_ReferredTo_STI_Total.KeyPress, VMMC_ReferredTo_OtherMedical_15to19.KeyPress,
        VMMC_ReferredTo_OtherMedical_20to24.KeyPress, VMMC_ReferredTo_OtherMedical_25to29.KeyPress, VMMC_ReferredTo_OtherMedical_30to34.KeyPress,
        VMMC_ReferredTo_OtherMedical_35to39.KeyPress, VMMC_ReferredTo_OtherMedical_40to44.KeyPress, VMMC_ReferredTo_OtherMedical_45to49.KeyPress,
        VMMC_ReferredTo_OtherMedical_50Plus.KeyPress, VMMC_ReferredTo_OtherMedical_Total.KeyPress, VMMC_ReferredTo_Psychosocial_15to19.KeyPress,
        VMMC_ReferredTo_Psychosocial_20to24.KeyPress, VMMC_ReferredTo_Psychosocial_25to29.KeyPress, VMMC_ReferredTo_Psychosocial_30to34.KeyPress,
        VMMC_ReferredTo_Psychosocial_35to39.KeyPress, VMMC_ReferredTo_Psychosocial_40to44.KeyPress, VMMC_ReferredTo_Psychosocial_45to49.KeyPress,
        VMMC_ReferredTo_Psychosocial_50Plus.KeyPress, VMMC_ReferredTo_Psychosocial_Total.KeyPress
        ' Asc gives the character code, passed as a string: "5" gives "53" and Backspace gives
        ' "8". TrapKey decides from that string, and a True result sets Handled so the TextBox
        ' does not take the character.
        e.Handled = TrapKey(CStr(Asc(e.KeyChar)))
    End Sub
End Class
