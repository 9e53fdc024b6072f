Imports System.Reflection

Partial Module ModCalculation

    ''' <summary>
    ''' frmPMTCT_new (frmPMTCT): the sub-totals its labels spell out (2a+2b, 2a+2b+2c, ...) per age
    ''' column, L&D 2 as (2a/1) x 100, then every row's _Total = under 20 + 20 and above.
    ''' </summary>
    Public Sub SumPMTCT()
        For Each Age In {"_U20", "_G20", "_Total"}
            If Age <> "_Total" Then
                SumBoxes(frmPMTCT, "ANC2Total1" & Age, "ANC2a" & Age, "ANC2b" & Age)
                SumBoxes(frmPMTCT, "ANC2Total2" & Age, "ANC2a" & Age, "ANC2b" & Age, "ANC2c" & Age)
                SumBoxes(frmPMTCT, "LD2Total1" & Age, Names("LD2", {"a", "b", "c", "d"}, Age))
                SumBoxes(frmPMTCT, "LD4Total1" & Age, Names("LD4", {"a", "b", "c", "d"}, Age))
                SumBoxes(frmPMTCT, "LD5Total" & Age, Names("LD5", {"a", "b", "c", "d", "e", "f", "g", "h"}, Age))
                SumBoxes(frmPMTCT, "LD6Total" & Age, Names("LD6", {"a", "b", "c", "d", "e", "f", "g", "h"}, Age))
            End If
            ShareBox(frmPMTCT, "LD2Total2" & Age, BoxSum(frmPMTCT, "LD2a" & Age), BoxSum(frmPMTCT, "LD1" & Age))
        Next
        For Each Total In GetType(frmPMTCT).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(p) p.Name.EndsWith("_Total") AndAlso Not p.Name.StartsWith("LD2Total2"))
            Dim Row As String = Total.Name.Substring(0, Total.Name.Length - 6)
            SumBoxes(frmPMTCT, Total.Name, {Row & "_U20", Row & "_G20"}.Where(Function(n) GetType(frmPMTCT).GetProperty(n, BindingFlags.Instance Or BindingFlags.NonPublic) IsNot Nothing).ToArray())
        Next
    End Sub

    ''' <summary>
    ''' frmCTC (its Timer1): 1.3 = 1.1 + 1.2, 2.3 = 2.1 + 2.2 and 2.8 = 2.4 + 2.5 per box; per cross-sectional row
    ''' males, females and both; 3.1 to 3.4 together; each SAPR/APR care row; cohort W+A+B.
    ''' </summary>
    Public Sub SumCTC()
        Dim Males() As String = {"MLT1N", "M1to4N", "M5to9N", "M10to14N", "M15to19N", "M20to24N", "M25to49N", "M50Plus"}
        Dim Females() As String = {"FLT1N", "F1to4N", "F5to9N", "F10to14N", "F15to19N", "F20to24N", "F25to49N", "F50Plus"}
        For Each Box In Males.Concat(Females).Concat({"PregN", "BFeedN"})
            SumBoxes(frmCTC, Box & "_13", Box & "_11", Box & "_12")
            SumBoxes(frmCTC, Box & "_23", Box & "_21", Box & "_22")
            SumBoxes(frmCTC, Box & "_28", Box & "_24", Box & "_25")
        Next
        For Each Row In {"11", "12", "13", "14", "15", "16", "111", "17", "18", "19", "110", "21", "22", "23", "210", "211", "24", "25", "28"}
            SumBoxes(frmCTC, "TotalMN_" & Row, Names("", Males, "_" & Row))
            SumBoxes(frmCTC, "TotalFN_" & Row, Names("", Females, "_" & Row))
            SumBoxes(frmCTC, "TotalN_" & Row, "TotalMN_" & Row, "TotalFN_" & Row)
        Next
        SumBoxes(frmCTC, "TotalN_30", "StopN_31", "TON_32", "DeathN_33", "LTFN_34")
        Dim Ages() As String = {"MLT1", "M1to4", "M5to9", "M10to14", "M15to19", "M20to24", "M25to49", "M50Plus", "FLT1", "F1to4", "F5to9", "F10to14", "F15to19", "F20to24", "F25to49", "F50Plus"}
        For Each Row In {"NewCare", "NewART", "RecCare", "TBScreen", "IPT", "NAssess", "NManourished", "NFood"}
            SumBoxes(frmCTC, "Total_" & Row, Names("", Ages, "_" & Row))
        Next
        SumBoxes(frmCTC, "Totalbase", "WorkingBase", "AmbulatoryBase", "BedriddenBase")
        SumBoxes(frmCTC, "TotalFollowup", "WorkingFollowup", "AmbulatoryFollowup", "BedriddenFollowup")
    End Sub

    ''' <summary>
    ''' frmGBV (its Timer1), Annual tab: per violence type females, males and both; the numerator
    ''' is sexual plus physical/emotional violence.
    ''' </summary>
    Public Sub SumGBV()
        Dim Ages() As String = {"U10", "10to14", "15to19", "20to24", "25to29", "30to34", "35to39", "40to44", "45to49", "G50"}
        For Each Row In {"SexualVio", "PhysicalVio", "PEPService"}
            SumBoxes(frmGBV, Row & "_FTotal", Names(Row & "_F", Ages))
            SumBoxes(frmGBV, Row & "_MTotal", Names(Row & "_M", Ages))
        Next
        SumBoxes(frmGBV, "Sexual_Total", "SexualVio_FTotal", "SexualVio_MTotal")
        SumBoxes(frmGBV, "Physical_Total", "PhysicalVio_FTotal", "PhysicalVio_MTotal")
        SumBoxes(frmGBV, "PEPService_Total", "PEPService_FTotal", "PEPService_MTotal")
        SumBoxes(frmGBV, "Numerator", "Sexual_Total", "Physical_Total")
    End Sub

    ''' <summary>
    ''' Per service row: each age band's TOTAL = M + F, MTOTAL and FTOTAL over the bands, TOTAL = both.
    ''' </summary>
    Public Sub SumHTC()
        Dim Ages() As String = {"L1", "1TO4", "5TO9", "10TO14", "15TO19", "20TO24", "25TO29", "30TO34", "35TO39", "40TO44", "45TO49", "50PLUS"}
        For Each Row In {"ACC", "OFF", "CON", "TST", "POS", "KPOS", "TST2", "POS2"}
            For Each Age In Ages
                SumBoxes(frmHTC, Row & "_TOTAL" & Age, Row & "_M" & Age, Row & "_F" & Age)
            Next
            SumBoxes(frmHTC, Row & "_MTOTAL", Names(Row & "_M", Ages))
            SumBoxes(frmHTC, Row & "_FTOTAL", Names(Row & "_F", Ages))
            SumBoxes(frmHTC, Row & "_TOTAL", Row & "_MTOTAL", Row & "_FTOTAL")
        Next
    End Sub

    ''' <summary>
    ''' TX_ML: per sex and age band, Death = the seven causes of death and Total Net loss = the twelve
    ''' tracing outcomes; New PE and Old PE: each box of the Total row = the ten rows above it.
    ''' Then per tracing outcome row: MTotal and FTotal over the age bands, Total = both.
    ''' </summary>
    Public Sub SumPE()
        Dim Ages() As String = {"LT1", "1to4", "5to9", "10to14", "15to19", "20to24", "25to29", "30to34", "35to39", "40to44", "45to49", "50Plus"}
        Dim Causes() As String = {"TBDeath", "CancerDeath", "OtherInfectiousDeath", "OtherDiseasesDeath", "OtherNaturalDeath", "NonNaturalDeath", "UnknownCauseDeath"}
        Dim Outcomes() As String = {"ConfirmTO", "NotConfirmTO", "SelfTO", "PromiseToCome", "RegularAttend", "ReturnBack", "OptOut", "NotHIVPos", "Death", "RegisteredAsNew", "NotTracked", "UnableToLocate"}
        For Each Sex In {"F", "M"}
            For Each Age In Ages
                SumBoxes(frmPE, "Death_" & Sex & Age, Names("", Causes, "_" & Sex & Age))
                SumBoxes(frmPE, "NetLoss_" & Sex & Age, Names("", Outcomes, "_" & Sex & Age))
            Next
        Next
        For Each Prefix In {"PE", "vPE"}
            For Column = 1 To 25
                SumBoxes(frmPE, Prefix & (250 + Column), Enumerable.Range(0, 10).Select(Function(Row) Prefix & Format(Row * 25 + Column, "000")).ToArray())
            Next
        Next
        For Each Row In {"RegularAttend", "ReturnBack", "RegisteredAsNew", "PromiseToCome", "ConfirmTO", "NotConfirmTO", "SelfTO", "Death", "TBDeath", "CancerDeath",
                         "OtherInfectiousDeath", "OtherDiseasesDeath", "OtherNaturalDeath", "NonNaturalDeath", "UnknownCauseDeath", "NotHIVPos", "UnableToLocate", "OptOut", "NotTracked", "NetLoss"}
            SumBoxes(frmPE, Row & "_MTotal", Names(Row & "_M", Ages))
            SumBoxes(frmPE, Row & "_FTotal", Names(Row & "_F", Ages))
            SumBoxes(frmPE, Row & "_Total", Row & "_MTotal", Row & "_FTotal")
        Next
    End Sub

    ''' <summary>
    ''' Per visit type: each result row's _Total over the age bands, then the screening total
    ''' (Neg, Pos, Susp) and the treatment total (Cryo, Thermo, LEEP), then the two grand totals.
    ''' </summary>
    Public Sub SumCCS()
        Dim Ages() As String = {"15to19", "20to24", "25to29", "30to34", "35to39", "40to44", "45to49", "50Plus", "50to54", "55to59", "60to64", "65Plus"}
        Dim Visits() As String = {"FirstScreen", "Rescreen", "PostTreat"}
        For Each Visit In Visits
            For Each Result In {"Neg", "Pos", "Susp", "Cryo", "Thermo", "LEEP"}
                SumBoxes(frmCCS, Visit & Result & "_Total", Names(Visit & Result & "_", Ages))
            Next
            SumBoxes(frmCCS, Visit & "Total", Visit & "Neg_Total", Visit & "Pos_Total", Visit & "Susp_Total")
            SumBoxes(frmCCS, Visit & "TXTotal", Visit & "Cryo_Total", Visit & "Thermo_Total", Visit & "LEEP_Total")
        Next
        SumBoxes(frmCCS, "Total_CCS_Screen", Names("", Visits, "Total"))
        SumBoxes(frmCCS, "Total_CCS_TX", Names("", Visits, "TXTotal"))
    End Sub

    ''' <summary>
    ''' frmAPR (its Timer1), every tab: each age band's total = F + M, each sex's total over the
    ''' bands, each row's total = both sexes; where a 50+ row (GT50, 50Plus) stands beside 50-54 to
    ''' 65+, the sex totals take the finer rows only, so no patient counts twice. Viral Load adds
    ''' routine and targeted (RTV) and gives each % suppressed as suppressed / tested x 100.
    ''' </summary>
    Public Sub SumAPR()
        Dim To49() As String = {"LT1", "1to4", "5to9", "10to14", "15to19", "20to24", "25to29", "30to34", "35to39", "40to44", "45to49"}
        Dim Bands() As String = To49.Concat({"50to54", "55to59", "60to64", "65Plus"}).ToArray()
        Dim To50Plus() As String = To49.Concat({"50Plus"}).ToArray()
        ' TX_NEW/CURR
        For Each Row In {"TX_CURR", "TX_NEW"}
            For Each Age In Bands.Concat({"GT50"})
                SumBoxes(frmAPR, Row & "_Total" & Age, Row & "_F" & Age, Row & "_M" & Age)
            Next
        Next
        SumBoxes(frmAPR, "TX_CURR_TotalF", Names("TX_CURR_F", Bands))
        SumBoxes(frmAPR, "TX_CURR_TotalM", Names("TX_CURR_M", Bands))
        SumBoxes(frmAPR, "TX_CURR_Total", "TX_CURR_TotalF", "TX_CURR_TotalM")
        SumBoxes(frmAPR, "TX_NEW_FTotal", Names("TX_NEW_F", Bands))
        SumBoxes(frmAPR, "TX_NEW_MTotal", Names("TX_NEW_M", Bands))
        SumBoxes(frmAPR, "TX_NEW_Total", "TX_NEW_FTotal", "TX_NEW_MTotal")
        SumBoxes(frmAPR, "PMTCT_ART_ATotal", Names("PMTCT_ART_A", Bands))
        SumBoxes(frmAPR, "PMTCT_ART_NTotal", Names("PMTCT_ART_N", Bands))
        For Each Sex In {"F", "M"}
            For Each Row In {"MMD3_", "MMD35_", "MMD6_"}
                SumBoxes(frmAPR, Row & Sex & "Total", Names(Row & Sex, To50Plus))
            Next
            For Each CD4 In {"_CD4G200", "_CD4L200"}
                SumBoxes(frmAPR, "TX_NEW_" & Sex & "Total" & CD4, Names("TX_NEW_" & Sex, Bands, CD4))
            Next
        Next
        ' TX_RTT
        For Each Row In {"TX_RTT_TOReturn_", "TX_RTT_TXNEW_", "TX_RTT_TIART_", "TX_RTT_"}
            For Each Age In Bands.Concat({"50Plus"})
                SumBoxes(frmAPR, Row & "Total" & Age, Row & "F" & Age, Row & "M" & Age)
            Next
            Dim SexTotals() As String = If(Row = "TX_RTT_", {"FTotal", "MTotal"}, {"TotalF", "TotalM"})
            SumBoxes(frmAPR, Row & SexTotals(0), Names(Row & "F", Bands))
            SumBoxes(frmAPR, Row & SexTotals(1), Names(Row & "M", Bands))
            SumBoxes(frmAPR, Row & "Total", Row & SexTotals(0), Row & SexTotals(1))
        Next
        For Each Sex In {"F", "M"}
            For Each CD4 In {"_CD4L200", "_CD4G200", "_CD4NotElig"}
                SumBoxes(frmAPR, "TX_RTT_" & Sex & "Total" & CD4, Names("TX_RTT_" & Sex, Bands, CD4))
            Next
        Next
        ' TX_ML (TO has one 60+ band for 60-64 and 65+)
        For Each Row In {"Stopped", "TO", "LTFL3", "LTFG3", "Death", "LTFG6"}
            For Each Age In Bands.Concat({"50Plus"}).Where(Function(a) Row <> "TO" OrElse a <> "65Plus")
                SumBoxes(frmAPR, "TX_ML_" & Row & "_Total" & Age, "TX_ML_" & Row & "_F" & Age, "TX_ML_" & Row & "_M" & Age)
            Next
            SumBoxes(frmAPR, "TX_ML_" & Row & "_TotalF", Names("TX_ML_" & Row & "_F", Bands))
            SumBoxes(frmAPR, "TX_ML_" & Row & "_TotalM", Names("TX_ML_" & Row & "_M", Bands))
            SumBoxes(frmAPR, "TX_ML_" & Row & "_Total", "TX_ML_" & Row & "_TotalF", "TX_ML_" & Row & "_TotalM")
        Next
        SumBoxes(frmAPR, "TX_ML_TO_Total60Plus", "TX_ML_TO_F60to64", "TX_ML_TO_M60to64", "TX_ML_TO_F65Plus", "TX_ML_TO_M65Plus")
        For Each Row In {"DeathUnknownC", "DeathNonNatural", "DeathOtherNatur", "DeathOtherHIVD", "DeathCancer", "DeathOtherPara", "DeathTB"}
            SumBoxes(frmAPR, "TX_ML_" & Row & "_TotalF", Names("TX_ML_" & Row & "_F", Bands))
            SumBoxes(frmAPR, "TX_ML_" & Row & "_TotalM", Names("TX_ML_" & Row & "_M", Bands))
        Next
        ' Viral Load: routine (R) and targeted (T), tested (VT) and suppressed (VS)
        For Each Row In {"RVT", "TVT", "RVS", "TVS"}
            For Each Age In Bands.Concat({"50Plus"})
                SumBoxes(frmAPR, Row & Age, Row & "F" & Age, Row & "M" & Age)
            Next
            SumBoxes(frmAPR, If(Row = "RVS", "RVSBfeed", Row & "BFeed"), Row & "FBFeed")
            SumBoxes(frmAPR, Row & "Preg", Row & "FPreg")
            SumBoxes(frmAPR, Row & "FTotal", Names(Row & "F", Bands))
            SumBoxes(frmAPR, Row & "MTotal", Names(Row & "M", Bands))
            SumBoxes(frmAPR, Row & "Total", Row & "FTotal", Row & "MTotal")
        Next
        For Each Age In Bands.Concat({"50Plus", "BFeed", "Preg"})
            SumBoxes(frmAPR, "RTVT" & Age & "_Total", "TVT" & Age, "RVT" & Age)
            SumBoxes(frmAPR, "RTVS" & Age & "_Total", "TVS" & Age, If(Age = "BFeed", "RVSBfeed", "RVS" & Age))
            ShareBox(frmAPR, "Suppressed" & Age, BoxSum(frmAPR, "RTVS" & Age & "_Total"), BoxSum(frmAPR, "RTVT" & Age & "_Total"))
        Next
        SumBoxes(frmAPR, "RTVTTotal", "TVTTotal", "RVTTotal")
        SumBoxes(frmAPR, "RTVSTotal", "TVSTotal", "RVSTotal")
        ' The % suppressed row: under each tested and suppressed column, its group's suppressed / tested
        For Each Group In {"RTV", "RV", "TV", "RVF", "RVM", "TVF", "TVM"}
            Dim Tested As String = Group.Insert(Group.IndexOf("V") + 1, "T"), Suppressed As String = Group.Insert(Group.IndexOf("V") + 1, "S")
            For Each Column In {Tested, Suppressed}
                ShareBox(frmAPR, Column & "Sup", BoxSum(frmAPR, Suppressed & "Total"), BoxSum(frmAPR, Tested & "Total"))
            Next
        Next
        For Each Share In {"PerSuppressedTotal", "PerSuppressedTotalSup"}
            ShareBox(frmAPR, Share, BoxSum(frmAPR, "RTVSTotal"), BoxSum(frmAPR, "RTVTTotal"))
        Next
        For Each Share In {"RVTSup_KP", "RVSSup_KP"}
            ShareBox(frmAPR, Share, BoxSum(frmAPR, "RVS_FSW", "RVS_MSM", "RVS_PWID"), BoxSum(frmAPR, "RVT_FSW", "RVT_MSM", "RVT_PWID"))
        Next
        ' Retention: the bands that have female and male boxes, then each column over its bands
        Dim BySex() As String = {"5to9", "30to34", "35to39", "40to44", "45to49", "50Plus"}
        For Each Age In BySex
            SumBoxes(frmAPR, "TVT" & Age & "_Ret", "TVTF" & Age & "_Ret", "TVTM" & Age & "_Ret")
        Next
        SumBoxes(frmAPR, "TVTBFeed_Ret", "TVTFBFeed_Ret")
        SumBoxes(frmAPR, "TVTPreg_Ret", "TVTFPreg_Ret")
        SumBoxes(frmAPR, "TVTFTotal_Ret", Names("TVTF", BySex, "_Ret"))
        SumBoxes(frmAPR, "TVTMTotal_Ret", Names("TVTM", BySex, "_Ret"))
        SumBoxes(frmAPR, "TVTTotal_Ret", Names("TVT", To50Plus.Skip(1).ToArray(), "_Ret"))
        SumBoxes(frmAPR, "RVTTotal_Ret", Names("RVT", To50Plus.Skip(1).ToArray(), "_Ret"))
        SumBoxes(frmAPR, "RVSTotal_Ret", Names("RVS", To50Plus.Where(Function(a) a <> "1to4").ToArray(), "_Ret"))
        ' TX_TB; the TB positives are smear and GeneXpert
        For Each Row In {"Den_ScreenNeg_NewART_", "Num_NewTB_AlreadyART_", "Den_ScreenPos_NewART_", "Den_ScreenNeg_AlreadyART_", "Den_ScreenPos_AlreadyART_", "Num_NewTB_NewART_"}
            SumBoxes(frmAPR, Row & "FTotal", Names(Row & "F", Bands))
            SumBoxes(frmAPR, Row & "MTotal", Names(Row & "M", Bands))
        Next
        SumBoxes(frmAPR, "Den_TotalTB_Positive", "Den_Smear_Positive", "Den_GExpert_Positive")
        ' TB_PREV: per sex, those new on ART and those already on ART, IPT and other TPT, <15 and 15+
        For Each Part In {"Den_", "Num_"}
            For Each Sex In {"F", "M"}
                Dim Ages() As String = {Sex & "LT15", Sex & "GT15"}
                SumBoxes(frmAPR, Part & "PNewART_" & Sex & "Total", Names(Part & "NewART_IPT_", Ages).Concat(Names(Part & "NewART_TPT_", Ages)).ToArray())
                SumBoxes(frmAPR, Part & "PAlreadyART_" & Sex & "total", Names(Part & "AlreadyART_IPT_", Ages).Concat(Names(Part & "AlreadyART_TPT_", Ages)).ToArray())
            Next
        Next
        ' Analysis: HVL and TPT
        For Each Row In {"HVL_Suppressed_", "HVL_Test_", "HVL_Eligible_", "IPTStart_", "CumIPTComplete_", "CumIPTStart_"}
            For Each Age In To50Plus
                SumBoxes(frmAPR, Row & Age, Row & "F" & Age, Row & "M" & Age)
            Next
            SumBoxes(frmAPR, Row & "FTotal", Names(Row & "F", To50Plus))
            SumBoxes(frmAPR, Row & "MTotal", Names(Row & "M", To50Plus))
            SumBoxes(frmAPR, Row & "Total", Row & "FTotal", Row & "MTotal")
        Next
        ' HTN
        For Each Row In {"Den_TX_HIV_HTN_", "Num_TX_HIV_HTN_"}
            SumBoxes(frmAPR, Row & "FTotal", Names(Row & "F", Bands))
            SumBoxes(frmAPR, Row & "MTotal", Names(Row & "M", Bands))
        Next
    End Sub

    ''' <summary>
    ''' Writes into the form's box named Total the sum of its boxes named in Parts; Val counts a
    ''' blank box as 0. The boxes are the form's Friend WithEvents fields, looked up by name.
    ''' </summary>
    Private Sub SumBoxes(ByVal frm As Form, ByVal Total As String, ByVal ParamArray Parts() As String)
        FormBox(frm, Total).Text = BoxSum(frm, Parts)
    End Sub

    Private Function BoxSum(ByVal frm As Form, ByVal ParamArray Parts() As String) As Double
        Dim Sum As Double = 0
        For Each Part In Parts
            Sum = Sum + Val(FormBox(frm, Part).Text)
        Next
        Return Sum
    End Function

    ''' <summary>
    ''' Writes Part / Whole x 100 with one decimal into the box named Share, or leaves it blank
    ''' when Whole is 0.
    ''' </summary>
    Private Sub ShareBox(ByVal frm As Form, ByVal Share As String, ByVal Part As Double, ByVal Whole As Double)
        FormBox(frm, Share).Text = If(Whole = 0, "", Format(Part / Whole * 100, "0.0"))
    End Sub

    Private Function Names(ByVal Head As String, ByVal Middles() As String, Optional ByVal Tail As String = "") As String()
        Return Array.ConvertAll(Middles, Function(Middle) Head & Middle & Tail)
    End Function

    ''' <summary>
    ''' Each form type's fields by name, looked up once: the timers ask for hundreds of boxes a tick.
    ''' </summary>
    Private ReadOnly FormFields As New Dictionary(Of Type, Dictionary(Of String, PropertyInfo))

    Private Function FormBox(ByVal frm As Form, ByVal Name As String) As TextBox
        If Not FormFields.ContainsKey(frm.GetType()) Then
            FormFields(frm.GetType()) = frm.GetType().GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GroupBy(Function(p) p.Name).ToDictionary(Function(g) g.Key, Function(g) g.First())
        End If
        Return FormFields(frm.GetType())(Name).GetValue(frm, Nothing)
    End Function

End Module
