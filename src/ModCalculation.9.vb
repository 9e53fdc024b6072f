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
            FormBox(frmPMTCT, "LD2Total2" & Age).Text = If(Val(FormBox(frmPMTCT, "LD1" & Age).Text) = 0, "", Format(Val(FormBox(frmPMTCT, "LD2a" & Age).Text) / Val(FormBox(frmPMTCT, "LD1" & Age).Text) * 100, "0.0"))
        Next
        For Each Total In GetType(frmPMTCT).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(p) p.Name.EndsWith("_Total") AndAlso Not p.Name.StartsWith("LD2Total2"))
            Dim Row As String = Total.Name.Substring(0, Total.Name.Length - 6)
            SumBoxes(frmPMTCT, Total.Name, {Row & "_U20", Row & "_G20"}.Where(Function(n) GetType(frmPMTCT).GetProperty(n, BindingFlags.Instance Or BindingFlags.NonPublic) IsNot Nothing).ToArray())
        Next
    End Sub

    ''' <summary>
    ''' frmCTC (its Timer1): 1.3 = 1.1 + 1.2 and 2.3 = 2.1 + 2.2 per box; per cross-sectional row
    ''' males, females and both; 3.1 to 3.4 together; each SAPR/APR care row; cohort W+A+B.
    ''' </summary>
    Public Sub SumCTC()
        Dim Males() As String = {"MLT1N", "M1to4N", "M5to9N", "M10to14N", "M15to19N", "M20to24N", "M25to49N", "M50Plus"}
        Dim Females() As String = {"FLT1N", "F1to4N", "F5to9N", "F10to14N", "F15to19N", "F20to24N", "F25to49N", "F50Plus"}
        For Each Box In Males.Concat(Females).Concat({"PregN", "BFeedN"})
            SumBoxes(frmCTC, Box & "_13", Box & "_11", Box & "_12")
            SumBoxes(frmCTC, Box & "_23", Box & "_21", Box & "_22")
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
    ''' Per tracing outcome row: MTotal and FTotal over the age bands, Total = both.
    ''' </summary>
    Public Sub SumPE()
        Dim Ages() As String = {"LT1", "1to4", "5to9", "10to14", "15to19", "20to24", "25to29", "30to34", "35to39", "40to44", "45to49", "50Plus"}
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
    ''' Writes into the form's box named Total the sum of its boxes named in Parts; Val counts a
    ''' blank box as 0. The boxes are the form's Friend WithEvents fields, looked up by name.
    ''' </summary>
    Private Sub SumBoxes(ByVal frm As Form, ByVal Total As String, ByVal ParamArray Parts() As String)
        Dim Sum As Double = 0
        For Each Part In Parts
            Sum = Sum + Val(FormBox(frm, Part).Text)
        Next
        FormBox(frm, Total).Text = Sum
    End Sub

    Private Function Names(ByVal Head As String, ByVal Middles() As String, Optional ByVal Tail As String = "") As String()
        Return Array.ConvertAll(Middles, Function(Middle) Head & Middle & Tail)
    End Function

    Private Function FormBox(ByVal frm As Form, ByVal Name As String) As TextBox
        Return frm.GetType().GetProperty(Name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm, Nothing)
    End Function

End Module
