Imports QuabeTec.ModFunction
Imports QuabeTec.ModMain
Imports QuabeTec.modProgress
Imports MySql.Data.MySqlClient

Partial Module ModCalculation

    ''' <summary>
    ''' Empty body, so any call returns at once with no effect.
    ''' </summary>
    Public Sub SumKP()
    End Sub

End Module
