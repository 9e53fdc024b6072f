Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient

Partial Module ModCalculation
    Public Sub sumCovid()
    End Sub

End Module
