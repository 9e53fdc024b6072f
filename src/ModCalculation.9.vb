Imports System.Reflection

Partial Module ModCalculation

    ''' <summary>
    ''' frmPMTCT_new (frmPMTCT): first the sum rows as their labels give them, per age column, then
    ''' each row's _Total = _U20 + _G20 (of the two, the boxes the row has). The percentage row
    ''' LD2Total2 and the unlabelled LD8/9/10 sum rows are left as entered.
    ''' </summary>
    Public Sub SumPMTCT()
        Static Sums As New Dictionary(Of String, String()) From {
            {"ANC2Total1", {"ANC2a", "ANC2b"}}, {"ANC2Total2", {"ANC2a", "ANC2b", "ANC2c"}}, {"LD2Total1", {"LD2a", "LD2b", "LD2c", "LD2d"}},
            {"LD4Total1", {"LD4a", "LD4b", "LD4c", "LD4d"}}, {"LD5Total", Names("LD5", {"a", "b", "c", "d", "e", "f", "g", "h"})},
            {"LD6Total", Names("LD6", {"a", "b", "c", "d", "e", "f", "g", "h"})}}
        For Each Sum In Sums
            For Each Age In {"_U20", "_G20"}
                SumBoxes(frmPMTCT_new, Sum.Key & Age, Names("", Sum.Value, Age))
            Next
        Next
        Static Boxes As New HashSet(Of String)(GetType(frmPMTCT).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Select(Function(b) b.Name))
        Static Rows As List(Of String) = (From Box In Boxes Where Box.EndsWith("_Total") Select Row = Box.Replace("_Total", "") Where Not Row.Contains("Total") Or Sums.ContainsKey(Row)).ToList
        For Each Row In Rows
            SumBoxes(frmPMTCT_new, Row & "_Total", {Row & "_U20", Row & "_G20"}.Where(Function(b) Boxes.Contains(b)).ToArray)
        Next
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
