Imports QuabeTec.ModFunction
Imports QuabeTec.ModMain
Imports QuabeTec.modProgress
Imports MySql.Data.MySqlClient

Partial Module ModCalculation

    ''' <summary>
    ''' The male totals of frmKP's KVP panel that SumKVP (which adds up their female rows) leaves
    ''' out; KP_PREV_TestNotRequired_MTotal sits on the PP_PREV_TestNotRequired_M row.
    ''' </summary>
    Public Sub SumKP()
        Dim Ages() As String = {"15to19", "20to24", "25to29", "30to34", "35to39", "40to44", "45to49", "50Plus"}
        For Each Row In {"PP_PREV_DeclineTest", "PP_PREV_DispPersons", "PP_PREV_FishComm", "PP_PREV_KnewTest", "PP_PREV_Known", "PP_PREV_Military",
                         "PP_PREV_MobilePop", "PP_PREV_NonInjectDrugUsers", "PP_PREV_OtherPP", "PP_PREV_SexWorkers", "KVP_TestPositive_PP", "KVP_InitiatedART_PP"}
            SumBoxes(frmKP, Row & "_MTotal", Names(Row & "_M", Ages))
        Next
        SumBoxes(frmKP, "KP_PREV_TestNotRequired_MTotal", Names("PP_PREV_TestNotRequired_M", Ages))
    End Sub

End Module
