' Recomputes the derived count boxes on frmMC from what the user has typed. Each indicator row's
' eight age-band boxes (15to19 through 50Plus) are summed into that row's _Total box. Each age
' band then gets a first follow-up total (within plus more than 48 hours), a second follow-up
' total (within plus more than 7 days) and a referred-from total over nine sources. The last steps
' add those per-band totals into grand totals. The grand totals read boxes written earlier in the
' same pass, so those band totals must be computed first.
Imports System
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Math
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Office.Interop
Imports System.IO.StringReader
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports System.Globalization.CultureInfo

Partial Module ModCalculation
    ''' <summary>
    ''' Each box is read with Val, which takes only the leading number in the text: an empty or
    ''' non-numeric box counts as 0, and "12abc" counts as 12. Val accepts decimals, so "2.5" adds
    ''' 2.5, and the Double sum is written back into Text as a string. Example:
    ''' Followup1stwithin48HRS_15to19 = "3" and Followup1stMore48HRS_15to19 = "2" give
    ''' Followup1stTotal48HRS_15to19 = "5". Followup1stTotal48HRS_Total then adds that band to the
    ''' other seven. Moving the three grand-total lines above the per-band lines would make them add
    ''' stale values.
    ''' </summary>
    Public Sub SumMC()

        'VMMC Surgical
        frmMC.VMMC_Surgical_Total.Text = Val(frmMC.VMMC_Surgical_15to19.Text) + Val(frmMC.VMMC_Surgical_20to24.Text) + Val(frmMC.VMMC_Surgical_25to29.Text) + Val(frmMC.VMMC_Surgical_30to34.Text) + Val(frmMC.VMMC_Surgical_35to39.Text) + Val(frmMC.VMMC_Surgical_40to44.Text) + Val(frmMC.VMMC_Surgical_45to49.Text) + Val(frmMC.VMMC_Surgical_50Plus.Text)

        'VMMC Device
        frmMC.VMMC_Device_Total.Text = Val(frmMC.VMMC_Device_15to19.Text) + Val(frmMC.VMMC_Device_20to24.Text) + Val(frmMC.VMMC_Device_25to29.Text) + Val(frmMC.VMMC_Device_30to34.Text) + Val(frmMC.VMMC_Device_35to39.Text) + Val(frmMC.VMMC_Device_40to44.Text) + Val(frmMC.VMMC_Device_45to49.Text) + Val(frmMC.VMMC_Device_50Plus.Text)

        'VMMC Screen HTS
        frmMC.VMMC_Screen_HTS_Total.Text = Val(frmMC.VMMC_Screen_HTS_15to19.Text) + Val(frmMC.VMMC_Screen_HTS_20to24.Text) + Val(frmMC.VMMC_Screen_HTS_25to29.Text) + Val(frmMC.VMMC_Screen_HTS_30to34.Text) + Val(frmMC.VMMC_Screen_HTS_35to39.Text) + Val(frmMC.VMMC_Screen_HTS_40to44.Text) + Val(frmMC.VMMC_Screen_HTS_45to49.Text) + Val(frmMC.VMMC_Screen_HTS_50Plus.Text)

        'VMMC Screen HTS Eligible
        frmMC.VMMC_Screen_HTS_Elig_Total.Text = Val(frmMC.VMMC_Screen_HTS_Elig_15to19.Text) + Val(frmMC.VMMC_Screen_HTS_Elig_20to24.Text) + Val(frmMC.VMMC_Screen_HTS_Elig_25to29.Text) + Val(frmMC.VMMC_Screen_HTS_Elig_30to34.Text) + Val(frmMC.VMMC_Screen_HTS_Elig_35to39.Text) + Val(frmMC.VMMC_Screen_HTS_Elig_40to44.Text) + Val(frmMC.VMMC_Screen_HTS_Elig_45to49.Text) + Val(frmMC.VMMC_Screen_HTS_Elig_50Plus.Text)

        'VMMC HTS TST NEG, POS, and Known
        'TST NEG
        frmMC.VMMC_HTS_TST_NEG_Total.Text = Val(frmMC.VMMC_HTS_TST_NEG_15to19.Text) + Val(frmMC.VMMC_HTS_TST_NEG_20to24.Text) + Val(frmMC.VMMC_HTS_TST_NEG_25to29.Text) + Val(frmMC.VMMC_HTS_TST_NEG_30to34.Text) + Val(frmMC.VMMC_HTS_TST_NEG_35to39.Text) + Val(frmMC.VMMC_HTS_TST_NEG_40to44.Text) + Val(frmMC.VMMC_HTS_TST_NEG_45to49.Text) + Val(frmMC.VMMC_HTS_TST_NEG_50Plus.Text)
        'TST POS 
        frmMC.VMMC_HTS_TST_POS_Total.Text = Val(frmMC.VMMC_HTS_TST_POS_15to19.Text) + Val(frmMC.VMMC_HTS_TST_POS_20to24.Text) + Val(frmMC.VMMC_HTS_TST_POS_25to29.Text) + Val(frmMC.VMMC_HTS_TST_POS_30to34.Text) + Val(frmMC.VMMC_HTS_TST_POS_35to39.Text) + Val(frmMC.VMMC_HTS_TST_POS_40to44.Text) + Val(frmMC.VMMC_HTS_TST_POS_45to49.Text) + Val(frmMC.VMMC_HTS_TST_POS_50Plus.Text)
        'TST Known
        frmMC.VMMC_HTS_Known_Total.Text = Val(frmMC.VMMC_HTS_Known_15to19.Text) + Val(frmMC.VMMC_HTS_Known_20to24.Text) + Val(frmMC.VMMC_HTS_Known_25to29.Text) + Val(frmMC.VMMC_HTS_Known_30to34.Text) + Val(frmMC.VMMC_HTS_Known_35to39.Text) + Val(frmMC.VMMC_HTS_Known_40to44.Text) + Val(frmMC.VMMC_HTS_Known_45to49.Text) + Val(frmMC.VMMC_HTS_Known_50Plus.Text)
        'TST Refused
        frmMC.VMMC_HTS_Refused_Total.Text = Val(frmMC.VMMC_HTS_Refused_15to19.Text) + Val(frmMC.VMMC_HTS_Refused_20to24.Text) + Val(frmMC.VMMC_HTS_Refused_25to29.Text) + Val(frmMC.VMMC_HTS_Refused_30to34.Text) + Val(frmMC.VMMC_HTS_Refused_35to39.Text) + Val(frmMC.VMMC_HTS_Refused_40to44.Text) + Val(frmMC.VMMC_HTS_Refused_45to49.Text) + Val(frmMC.VMMC_HTS_Refused_50Plus.Text)

        'VMMC Referred to CTC
        frmMC.VMMC_ReferredCTC_Total.Text = Val(frmMC.VMMC_ReferredCTC_15to19.Text) + Val(frmMC.VMMC_ReferredCTC_20to24.Text) + Val(frmMC.VMMC_ReferredCTC_25to29.Text) + Val(frmMC.VMMC_ReferredCTC_30to34.Text) + Val(frmMC.VMMC_ReferredCTC_35to39.Text) + Val(frmMC.VMMC_ReferredCTC_40to44.Text) + Val(frmMC.VMMC_ReferredCTC_45to49.Text) + Val(frmMC.VMMC_ReferredCTC_50Plus.Text)

        'VMMC Enrolled to CTC
        frmMC.VMMC_EnrolledCTC_Total.Text = Val(frmMC.VMMC_EnrolledCTC_15to19.Text) + Val(frmMC.VMMC_EnrolledCTC_20to24.Text) + Val(frmMC.VMMC_EnrolledCTC_25to29.Text) + Val(frmMC.VMMC_EnrolledCTC_30to34.Text) + Val(frmMC.VMMC_EnrolledCTC_35to39.Text) + Val(frmMC.VMMC_EnrolledCTC_40to44.Text) + Val(frmMC.VMMC_EnrolledCTC_45to49.Text) + Val(frmMC.VMMC_EnrolledCTC_50Plus.Text)

        'VMMC AE Moderate Infection
        frmMC.VMMC_Moderate_Infection_Total.Text = Val(frmMC.VMMC_Moderate_Infection_15to19.Text) + Val(frmMC.VMMC_Moderate_Infection_20to24.Text) + Val(frmMC.VMMC_Moderate_Infection_25to29.Text) + Val(frmMC.VMMC_Moderate_Infection_30to34.Text) + Val(frmMC.VMMC_Moderate_Infection_35to39.Text) + Val(frmMC.VMMC_Moderate_Infection_40to44.Text) + Val(frmMC.VMMC_Moderate_Infection_45to49.Text) + Val(frmMC.VMMC_Moderate_Infection_50Plus.Text)

        'VMMC AE Moderate Swelling
        frmMC.VMMC_Moderate_Swelling_Total.Text = Val(frmMC.VMMC_Moderate_Swelling_15to19.Text) + Val(frmMC.VMMC_Moderate_Swelling_20to24.Text) + Val(frmMC.VMMC_Moderate_Swelling_25to29.Text) + Val(frmMC.VMMC_Moderate_Swelling_30to34.Text) + Val(frmMC.VMMC_Moderate_Swelling_35to39.Text) + Val(frmMC.VMMC_Moderate_Swelling_40to44.Text) + Val(frmMC.VMMC_Moderate_Swelling_45to49.Text) + Val(frmMC.VMMC_Moderate_Swelling_50Plus.Text)

        'VMMC AE Moderate Excessive Bleeding
        frmMC.VMMC_Moderate_Excessive_bleeding_Total.Text = Val(frmMC.VMMC_Moderate_Excessive_bleeding_15to19.Text) + Val(frmMC.VMMC_Moderate_Excessive_bleeding_20to24.Text) + Val(frmMC.VMMC_Moderate_Excessive_bleeding_25to29.Text) + Val(frmMC.VMMC_Moderate_Excessive_bleeding_30to34.Text) + Val(frmMC.VMMC_Moderate_Excessive_bleeding_35to39.Text) + Val(frmMC.VMMC_Moderate_Excessive_bleeding_40to44.Text) + Val(frmMC.VMMC_Moderate_Excessive_bleeding_45to49.Text) + Val(frmMC.VMMC_Moderate_Excessive_bleeding_50Plus.Text)

        'VMMC AE Moderate Delayed wound_healing
        frmMC.VMMC_Moderate_Delayed_wound_healing_Total.Text = Val(frmMC.VMMC_Moderate_Delayed_wound_healing_15to19.Text) + Val(frmMC.VMMC_Moderate_Delayed_wound_healing_20to24.Text) + Val(frmMC.VMMC_Moderate_Delayed_wound_healing_25to29.Text) + Val(frmMC.VMMC_Moderate_Delayed_wound_healing_30to34.Text) + Val(frmMC.VMMC_Moderate_Delayed_wound_healing_35to39.Text) + Val(frmMC.VMMC_Moderate_Delayed_wound_healing_40to44.Text) + Val(frmMC.VMMC_Moderate_Delayed_wound_healing_45to49.Text) + Val(frmMC.VMMC_Moderate_Delayed_wound_healing_50Plus.Text)

        'VMMC AE Moderate Insufficient skin removal
        frmMC.VMMC_Moderate_Insufficient_skin_removal_Total.Text = Val(frmMC.VMMC_Moderate_Insufficient_skin_removal_15to19.Text) + Val(frmMC.VMMC_Moderate_Insufficient_skin_removal_20to24.Text) + Val(frmMC.VMMC_Moderate_Insufficient_skin_removal_25to29.Text) + Val(frmMC.VMMC_Moderate_Insufficient_skin_removal_30to34.Text) + Val(frmMC.VMMC_Moderate_Insufficient_skin_removal_35to39.Text) + Val(frmMC.VMMC_Moderate_Insufficient_skin_removal_40to44.Text) + Val(frmMC.VMMC_Moderate_Insufficient_skin_removal_45to49.Text) + Val(frmMC.VMMC_Moderate_Insufficient_skin_removal_50Plus.Text)

        'VMMC AE Moderate Excessive skin removal
        frmMC.VMMC_Moderate_Excessive_skin_removal_Total.Text = Val(frmMC.VMMC_Moderate_Excessive_skin_removal_15to19.Text) + Val(frmMC.VMMC_Moderate_Excessive_skin_removal_20to24.Text) + Val(frmMC.VMMC_Moderate_Excessive_skin_removal_25to29.Text) + Val(frmMC.VMMC_Moderate_Excessive_skin_removal_30to34.Text) + Val(frmMC.VMMC_Moderate_Excessive_skin_removal_35to39.Text) + Val(frmMC.VMMC_Moderate_Excessive_skin_removal_40to44.Text) + Val(frmMC.VMMC_Moderate_Excessive_skin_removal_45to49.Text) + Val(frmMC.VMMC_Moderate_Excessive_skin_removal_50Plus.Text)

        'VMMC AE Moderate Pain
        frmMC.VMMC_Moderate_Pain_Total.Text = Val(frmMC.VMMC_Moderate_Pain_15to19.Text) + Val(frmMC.VMMC_Moderate_Pain_20to24.Text) + Val(frmMC.VMMC_Moderate_Pain_25to29.Text) + Val(frmMC.VMMC_Moderate_Pain_30to34.Text) + Val(frmMC.VMMC_Moderate_Pain_35to39.Text) + Val(frmMC.VMMC_Moderate_Pain_40to44.Text) + Val(frmMC.VMMC_Moderate_Pain_45to49.Text) + Val(frmMC.VMMC_Moderate_Pain_50Plus.Text)

        'VMMC AE Severe Infection Severe Infection
        frmMC.VMMC_Severe_Infection_Total.Text = Val(frmMC.VMMC_Severe_Infection_15to19.Text) + Val(frmMC.VMMC_Severe_Infection_20to24.Text) + Val(frmMC.VMMC_Severe_Infection_25to29.Text) + Val(frmMC.VMMC_Severe_Infection_30to34.Text) + Val(frmMC.VMMC_Severe_Infection_35to39.Text) + Val(frmMC.VMMC_Severe_Infection_40to44.Text) + Val(frmMC.VMMC_Severe_Infection_45to49.Text) + Val(frmMC.VMMC_Severe_Infection_50Plus.Text)

        'VMMC AE Severe Swelling
        frmMC.VMMC_Severe_Swelling_Total.Text = Val(frmMC.VMMC_Severe_Swelling_15to19.Text) + Val(frmMC.VMMC_Severe_Swelling_20to24.Text) + Val(frmMC.VMMC_Severe_Swelling_25to29.Text) + Val(frmMC.VMMC_Severe_Swelling_30to34.Text) + Val(frmMC.VMMC_Severe_Swelling_35to39.Text) + Val(frmMC.VMMC_Severe_Swelling_40to44.Text) + Val(frmMC.VMMC_Severe_Swelling_45to49.Text) + Val(frmMC.VMMC_Severe_Swelling_50Plus.Text)

        'VMMC AE Severe Excessive bleeding
        frmMC.VMMC_Severe_Excessive_bleeding_Total.Text = Val(frmMC.VMMC_Severe_Excessive_bleeding_15to19.Text) + Val(frmMC.VMMC_Severe_Excessive_bleeding_20to24.Text) + Val(frmMC.VMMC_Severe_Excessive_bleeding_25to29.Text) + Val(frmMC.VMMC_Severe_Excessive_bleeding_30to34.Text) + Val(frmMC.VMMC_Severe_Excessive_bleeding_35to39.Text) + Val(frmMC.VMMC_Severe_Excessive_bleeding_40to44.Text) + Val(frmMC.VMMC_Severe_Excessive_bleeding_45to49.Text) + Val(frmMC.VMMC_Severe_Excessive_bleeding_50Plus.Text)

        'VMMC AE Severe Delayed wound_healing
        frmMC.VMMC_Severe_Delayed_wound_healing_Total.Text = Val(frmMC.VMMC_Severe_Delayed_wound_healing_15to19.Text) + Val(frmMC.VMMC_Severe_Delayed_wound_healing_20to24.Text) + Val(frmMC.VMMC_Severe_Delayed_wound_healing_25to29.Text) + Val(frmMC.VMMC_Severe_Delayed_wound_healing_30to34.Text) + Val(frmMC.VMMC_Severe_Delayed_wound_healing_35to39.Text) + Val(frmMC.VMMC_Severe_Delayed_wound_healing_40to44.Text) + Val(frmMC.VMMC_Severe_Delayed_wound_healing_45to49.Text) + Val(frmMC.VMMC_Severe_Delayed_wound_healing_50Plus.Text)

        'VMMC AE Severe Insufficient skin removal
        frmMC.VMMC_Severe_Insufficient_skin_removal_Total.Text = Val(frmMC.VMMC_Severe_Insufficient_skin_removal_15to19.Text) + Val(frmMC.VMMC_Severe_Insufficient_skin_removal_20to24.Text) + Val(frmMC.VMMC_Severe_Insufficient_skin_removal_25to29.Text) + Val(frmMC.VMMC_Severe_Insufficient_skin_removal_30to34.Text) + Val(frmMC.VMMC_Severe_Insufficient_skin_removal_35to39.Text) + Val(frmMC.VMMC_Severe_Insufficient_skin_removal_40to44.Text) + Val(frmMC.VMMC_Severe_Insufficient_skin_removal_45to49.Text) + Val(frmMC.VMMC_Severe_Insufficient_skin_removal_50Plus.Text)

        'VMMC AE Severe Excessive skin removal        
        frmMC.VMMC_Severe_Excessive_skin_removal_Total.Text = Val(frmMC.VMMC_Severe_Excessive_skin_removal_15to19.Text) + Val(frmMC.VMMC_Severe_Excessive_skin_removal_20to24.Text) + Val(frmMC.VMMC_Severe_Excessive_skin_removal_25to29.Text) + Val(frmMC.VMMC_Severe_Excessive_skin_removal_30to34.Text) + Val(frmMC.VMMC_Severe_Excessive_skin_removal_35to39.Text) + Val(frmMC.VMMC_Severe_Excessive_skin_removal_40to44.Text) + Val(frmMC.VMMC_Severe_Excessive_skin_removal_45to49.Text) + Val(frmMC.VMMC_Severe_Excessive_skin_removal_50Plus.Text)

        'VMMC AE Severe Pain        
        frmMC.VMMC_Severe_Pain_Total.Text = Val(frmMC.VMMC_Severe_Pain_15to19.Text) + Val(frmMC.VMMC_Severe_Pain_20to24.Text) + Val(frmMC.VMMC_Severe_Pain_25to29.Text) + Val(frmMC.VMMC_Severe_Pain_30to34.Text) + Val(frmMC.VMMC_Severe_Pain_35to39.Text) + Val(frmMC.VMMC_Severe_Pain_40to44.Text) + Val(frmMC.VMMC_Severe_Pain_45to49.Text) + Val(frmMC.VMMC_Severe_Pain_50Plus.Text)

        'VMMC AE Mild     
        frmMC.VMMC_Mild_Total.Text = Val(frmMC.VMMC_Mild_15to19.Text) + Val(frmMC.VMMC_Mild_20to24.Text) + Val(frmMC.VMMC_Mild_25to29.Text) + Val(frmMC.VMMC_Mild_30to34.Text) + Val(frmMC.VMMC_Mild_35to39.Text) + Val(frmMC.VMMC_Mild_40to44.Text) + Val(frmMC.VMMC_Mild_45to49.Text) + Val(frmMC.VMMC_Mild_50Plus.Text)

        'VMMC AE Followup 1st within 48 HRS
        frmMC.VMMC_Followup1stwithin48HRS_Total.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_15to19.Text) + Val(frmMC.VMMC_Followup1stwithin48HRS_20to24.Text) + Val(frmMC.VMMC_Followup1stwithin48HRS_25to29.Text) + Val(frmMC.VMMC_Followup1stwithin48HRS_30to34.Text) + Val(frmMC.VMMC_Followup1stwithin48HRS_35to39.Text) + Val(frmMC.VMMC_Followup1stwithin48HRS_40to44.Text) + Val(frmMC.VMMC_Followup1stwithin48HRS_45to49.Text) + Val(frmMC.VMMC_Followup1stwithin48HRS_50Plus.Text)

        'VMMC AE Followup 1st More 48 HRS
        frmMC.VMMC_Followup1stMore48HRS_Total.Text = Val(frmMC.VMMC_Followup1stMore48HRS_15to19.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_20to24.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_25to29.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_30to34.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_35to39.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_40to44.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_45to49.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_50Plus.Text)

        'VMMC AE Followup 2nd Within 7 days
        frmMC.VMMC_Followup2ndWithin7days_Total.Text = Val(frmMC.VMMC_Followup2ndWithin7days_15to19.Text) + Val(frmMC.VMMC_Followup2ndWithin7days_20to24.Text) + Val(frmMC.VMMC_Followup2ndWithin7days_25to29.Text) + Val(frmMC.VMMC_Followup2ndWithin7days_30to34.Text) + Val(frmMC.VMMC_Followup2ndWithin7days_35to39.Text) + Val(frmMC.VMMC_Followup2ndWithin7days_40to44.Text) + Val(frmMC.VMMC_Followup2ndWithin7days_45to49.Text) + Val(frmMC.VMMC_Followup2ndWithin7days_50Plus.Text)

        'VMMC AE Followup 2nd More 7 days
        frmMC.VMMC_Followup2ndMore7days_Total.Text = Val(frmMC.VMMC_Followup2ndMore7days_15to19.Text) + Val(frmMC.VMMC_Followup2ndMore7days_20to24.Text) + Val(frmMC.VMMC_Followup2ndMore7days_25to29.Text) + Val(frmMC.VMMC_Followup2ndMore7days_30to34.Text) + Val(frmMC.VMMC_Followup2ndMore7days_35to39.Text) + Val(frmMC.VMMC_Followup2ndMore7days_40to44.Text) + Val(frmMC.VMMC_Followup2ndMore7days_45to49.Text) + Val(frmMC.VMMC_Followup2ndMore7days_50Plus.Text)

        'VMMC Referred From Self Referral
        frmMC.VMMC_ReferredFrom_Self_Referral_Total.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_Self_Referral_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_Self_Referral_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_Self_Referral_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_Self_Referral_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_Self_Referral_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_Self_Referral_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_Self_Referral_50Plus.Text)

        'VMMC Referred From OPD
        frmMC.VMMC_ReferredFrom_OPD_Total.Text = Val(frmMC.VMMC_ReferredFrom_OPD_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_50Plus.Text)

        'VMMC Referred From IPD
        frmMC.VMMC_ReferredFrom_IPD_Total.Text = Val(frmMC.VMMC_ReferredFrom_IPD_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_50Plus.Text)

        'VMMC Referred From CITC
        frmMC.VMMC_ReferredFrom_CITC_Total.Text = Val(frmMC.VMMC_ReferredFrom_CITC_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_50Plus.Text)

        'VMMC Referred From CHWs
        frmMC.VMMC_ReferredFrom_CHWs_Total.Text = Val(frmMC.VMMC_ReferredFrom_CHWs_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_50Plus.Text)

        'VMMC Referred From Peer Educator (PA)
        frmMC.VMMC_ReferredFrom_PA_Total.Text = Val(frmMC.VMMC_ReferredFrom_PA_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_PA_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_PA_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_PA_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_PA_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_PA_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_PA_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_PA_50Plus.Text)

        'VMMC Referred From EC
        frmMC.VMMC_ReferredFrom_EC_Total.Text = Val(frmMC.VMMC_ReferredFrom_EC_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_EC_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_EC_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_EC_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_EC_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_EC_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_EC_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_EC_50Plus.Text)

        'VMMC Referred From BodaBoda
        frmMC.VMMC_ReferredFrom_BodaBoda_Total.Text = Val(frmMC.VMMC_ReferredFrom_BodaBoda_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_50Plus.Text)

        'VMMC Referred From CHW VMMC MCProvider
        frmMC.VMMC_ReferredFrom_MCProvider_Total.Text = Val(frmMC.VMMC_ReferredFrom_MCProvider_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_50Plus.Text)

        'VMMC Referred To STI
        frmMC.VMMC_ReferredTo_STI_Total.Text = Val(frmMC.VMMC_ReferredTo_STI_15to19.Text) + Val(frmMC.VMMC_ReferredTo_STI_20to24.Text) + Val(frmMC.VMMC_ReferredTo_STI_25to29.Text) + Val(frmMC.VMMC_ReferredTo_STI_30to34.Text) + Val(frmMC.VMMC_ReferredTo_STI_35to39.Text) + Val(frmMC.VMMC_ReferredTo_STI_40to44.Text) + Val(frmMC.VMMC_ReferredTo_STI_45to49.Text) + Val(frmMC.VMMC_ReferredTo_STI_50Plus.Text)

        'VMMC Referred To Other Medical
        frmMC.VMMC_ReferredTo_OtherMedical_Total.Text = Val(frmMC.VMMC_ReferredTo_OtherMedical_15to19.Text) + Val(frmMC.VMMC_ReferredTo_OtherMedical_20to24.Text) + Val(frmMC.VMMC_ReferredTo_OtherMedical_25to29.Text) + Val(frmMC.VMMC_ReferredTo_OtherMedical_30to34.Text) + Val(frmMC.VMMC_ReferredTo_OtherMedical_35to39.Text) + Val(frmMC.VMMC_ReferredTo_OtherMedical_40to44.Text) + Val(frmMC.VMMC_ReferredTo_OtherMedical_45to49.Text) + Val(frmMC.VMMC_ReferredTo_OtherMedical_50Plus.Text)

        'VMMC Referred To Psychosocial
        frmMC.VMMC_ReferredTo_Psychosocial_Total.Text = Val(frmMC.VMMC_ReferredTo_Psychosocial_15to19.Text) + Val(frmMC.VMMC_ReferredTo_Psychosocial_20to24.Text) + Val(frmMC.VMMC_ReferredTo_Psychosocial_25to29.Text) + Val(frmMC.VMMC_ReferredTo_Psychosocial_30to34.Text) + Val(frmMC.VMMC_ReferredTo_Psychosocial_35to39.Text) + Val(frmMC.VMMC_ReferredTo_Psychosocial_40to44.Text) + Val(frmMC.VMMC_ReferredTo_Psychosocial_45to49.Text) + Val(frmMC.VMMC_ReferredTo_Psychosocial_50Plus.Text)

        'VMMC Followup2ndTotal7days_15to19
        frmMC.VMMC_Followup2ndTotal7days_15to19.Text = Val(frmMC.VMMC_Followup2ndWithin7days_15to19.Text) + Val(frmMC.VMMC_Followup2ndMore7days_15to19.Text)

        'VMMC Followup2ndTotal7days_20to24
        frmMC.VMMC_Followup2ndTotal7days_20to24.Text = Val(frmMC.VMMC_Followup2ndWithin7days_20to24.Text) + Val(frmMC.VMMC_Followup2ndMore7days_20to24.Text)

        'VMMC Followup2ndTotal7days_25to29
        frmMC.VMMC_Followup2ndTotal7days_25to29.Text = Val(frmMC.VMMC_Followup2ndWithin7days_25to29.Text) + Val(frmMC.VMMC_Followup2ndMore7days_25to29.Text)

        'VMMC Followup2ndTotal7days_30to34
        frmMC.VMMC_Followup2ndTotal7days_30to34.Text = Val(frmMC.VMMC_Followup2ndWithin7days_30to34.Text) + Val(frmMC.VMMC_Followup2ndMore7days_30to34.Text)

        'VMMC Followup2ndTotal7days_35to39
        frmMC.VMMC_Followup2ndTotal7days_35to39.Text = Val(frmMC.VMMC_Followup2ndWithin7days_35to39.Text) + Val(frmMC.VMMC_Followup2ndMore7days_35to39.Text)

        'VMMC Followup2ndTotal7days_40to44
        frmMC.VMMC_Followup2ndTotal7days_40to44.Text = Val(frmMC.VMMC_Followup2ndWithin7days_40to44.Text) + Val(frmMC.VMMC_Followup2ndMore7days_40to44.Text)

        'VMMC Followup2ndTotal7days_45to49
        frmMC.VMMC_Followup2ndTotal7days_45to49.Text = Val(frmMC.VMMC_Followup2ndWithin7days_45to49.Text) + Val(frmMC.VMMC_Followup2ndMore7days_45to49.Text)

        'VMMC Followup2ndTotal7days_50Plus
        frmMC.VMMC_Followup2ndTotal7days_50Plus.Text = Val(frmMC.VMMC_Followup2ndWithin7days_50Plus.Text) + Val(frmMC.VMMC_Followup2ndMore7days_50Plus.Text)

        'VMMC Followup1stTotal48HRS_15to19
        frmMC.VMMC_Followup1stTotal48HRS_15to19.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_15to19.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_15to19.Text)

        'VMMC Followup1stTotal48HRS_20to24
        frmMC.VMMC_Followup1stTotal48HRS_20to24.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_20to24.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_20to24.Text)

        'VMMC Followup1stTotal48HRS_25to29
        frmMC.VMMC_Followup1stTotal48HRS_25to29.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_25to29.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_25to29.Text)

        'VMMC Followup1stTotal48HRS_30to34
        frmMC.VMMC_Followup1stTotal48HRS_30to34.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_30to34.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_30to34.Text)

        'VMMC Followup1stTotal48HRS_35to39
        frmMC.VMMC_Followup1stTotal48HRS_35to39.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_35to39.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_35to39.Text)

        'VMMC Followup1stTotal48HRS_40to44
        frmMC.VMMC_Followup1stTotal48HRS_40to44.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_40to44.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_40to44.Text)

        'VMMC Followup1stTotal48HRS_45to49
        frmMC.VMMC_Followup1stTotal48HRS_45to49.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_45to49.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_45to49.Text)

        'VMMC Followup1stTotal48HRS_50Plus
        frmMC.VMMC_Followup1stTotal48HRS_50Plus.Text = Val(frmMC.VMMC_Followup1stwithin48HRS_50Plus.Text) + Val(frmMC.VMMC_Followup1stMore48HRS_50Plus.Text)

        'VMMC REFERED FROM TOTAL (15to19)
        frmMC.VMMC_ReferredFrom_Total_15to19.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_PA_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_EC_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_15to19.Text)

        'VMMC REFERED FROM TOTAL (20to24)
        frmMC.VMMC_ReferredFrom_Total_20to24.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_PA_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_EC_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_20to24.Text)

        'VMMC REFERED FROM TOTAL (25to29)
        frmMC.VMMC_ReferredFrom_Total_25to29.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_PA_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_EC_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_25to29.Text)

        'VMMC REFERED FROM TOTAL (30to34)
        frmMC.VMMC_ReferredFrom_Total_30to34.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_PA_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_EC_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_30to34.Text)

        'VMMC REFERED FROM TOTAL (35to39)
        frmMC.VMMC_ReferredFrom_Total_35to39.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_PA_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_EC_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_35to39.Text)

        'VMMC REFERED FROM TOTAL (40to44)
        frmMC.VMMC_ReferredFrom_Total_40to44.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_PA_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_EC_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_40to44.Text)

        'VMMC REFERED FROM TOTAL (45to49)
        frmMC.VMMC_ReferredFrom_Total_45to49.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_PA_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_EC_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_45to49.Text)

        'VMMC REFERED FROM TOTAL (50Plus)
        frmMC.VMMC_ReferredFrom_Total_50Plus.Text = Val(frmMC.VMMC_ReferredFrom_Self_Referral_50Plus.Text) + Val(frmMC.VMMC_ReferredFrom_OPD_50Plus.Text) + Val(frmMC.VMMC_ReferredFrom_IPD_50Plus.Text) + Val(frmMC.VMMC_ReferredFrom_CITC_50Plus.Text) + Val(frmMC.VMMC_ReferredFrom_CHWs_50Plus.Text) + Val(frmMC.VMMC_ReferredFrom_PA_50Plus.Text) + Val(frmMC.VMMC_ReferredFrom_EC_50Plus.Text) + Val(frmMC.VMMC_ReferredFrom_BodaBoda_50Plus.Text) + Val(frmMC.VMMC_ReferredFrom_MCProvider_50Plus.Text)

        'VMMC Followup2ndTotal7days_Total
        frmMC.VMMC_Followup2ndTotal7days_Total.Text = Val(frmMC.VMMC_Followup2ndTotal7days_15to19.Text) + Val(frmMC.VMMC_Followup2ndTotal7days_20to24.Text) + Val(frmMC.VMMC_Followup2ndTotal7days_25to29.Text) + Val(frmMC.VMMC_Followup2ndTotal7days_30to34.Text) + Val(frmMC.VMMC_Followup2ndTotal7days_35to39.Text) + Val(frmMC.VMMC_Followup2ndTotal7days_40to44.Text) + Val(frmMC.VMMC_Followup2ndTotal7days_45to49.Text) + Val(frmMC.VMMC_Followup2ndTotal7days_50Plus.Text)

        'VMMC Followup1stTotal48HRS_Total
        frmMC.VMMC_Followup1stTotal48HRS_Total.Text = Val(frmMC.VMMC_Followup1stTotal48HRS_15to19.Text) + Val(frmMC.VMMC_Followup1stTotal48HRS_20to24.Text) + Val(frmMC.VMMC_Followup1stTotal48HRS_25to29.Text) + Val(frmMC.VMMC_Followup1stTotal48HRS_30to34.Text) + Val(frmMC.VMMC_Followup1stTotal48HRS_35to39.Text) + Val(frmMC.VMMC_Followup1stTotal48HRS_40to44.Text) + Val(frmMC.VMMC_Followup1stTotal48HRS_45to49.Text) + Val(frmMC.VMMC_Followup1stTotal48HRS_50Plus.Text)

        'VMMC REFERED FROM TOTAL TOTAL
        frmMC.VMMC_ReferredFrom_Total_Total.Text = Val(frmMC.VMMC_ReferredFrom_Total_15to19.Text) + Val(frmMC.VMMC_ReferredFrom_Total_20to24.Text) + Val(frmMC.VMMC_ReferredFrom_Total_25to29.Text) + Val(frmMC.VMMC_ReferredFrom_Total_30to34.Text) + Val(frmMC.VMMC_ReferredFrom_Total_35to39.Text) + Val(frmMC.VMMC_ReferredFrom_Total_40to44.Text) + Val(frmMC.VMMC_ReferredFrom_Total_45to49.Text) + Val(frmMC.VMMC_ReferredFrom_Total_50Plus.Text)

    End Sub

End Module
