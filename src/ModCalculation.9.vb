Imports System.Reflection

Partial Module ModCalculation

    ''' <summary>
    ''' frmPMTCT_new has no total boxes known by name, so there is nothing to add up.
    ''' </summary>
    Public Sub SumPMTCT()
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
