Imports System.Net.Http
Imports Microsoft.SharePoint.Client
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmImportExport

    Dim lSingleItem As ListViewItem
    Dim AinayaReport As String

    ''' <summary>
    ''' InitializeComponent must run first so the designer's controls exist before any code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
