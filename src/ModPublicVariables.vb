''' <summary>
''' Holds two program-wide public String fields, reachable unqualified from any code.
''' </summary>
Module ModPublicVariables
    Public TX_CURR1 As String
    Public TX_CURR2 As String
    Public Sub Initilize_Variables()
    End Sub

End Module
