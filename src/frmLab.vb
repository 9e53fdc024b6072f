Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO.Compression
Imports MySql.Data.MySqlClient
Partial Public Class frmLab
    Inherits System.Windows.Forms.Form
End Class
