' Stand-in for the Crystal Reports runtime: a report keeps the data set it is given and the viewer shows its tables as a grid
Imports System.Data
Imports System.Windows.Forms

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Friend Data As New DataSet
        Public Sub SetDataSource(dataSet As DataSet)
            Data = dataSet
        End Sub
        Public Sub SetDataSource(dataTable As DataTable)
            Data = If(dataTable.DataSet, New DataSet())
            If dataTable.DataSet Is Nothing Then Data.Tables.Add(dataTable)
        End Sub
        ' The records are the data set's rows, already in memory
        Public Sub ReadRecords()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl
        Private ReadOnly Tables As New TabControl With {.Dock = DockStyle.Fill}
        Private Source As Object
        Public Property ActiveViewIndex As Integer = -1
        Public Sub New()
            Controls.Add(Tables)
        End Sub
        ' A report's data tables, one tab with a read-only grid each
        Public Property ReportSource As Object
            Get
                Return Source
            End Get
            Set(value As Object)
                Source = value
                Tables.TabPages.Clear()
                Dim rpt = TryCast(value, CrystalReports.Engine.ReportDocument)
                If rpt Is Nothing Then Return
                For Each t As DataTable In rpt.Data.Tables
                    Dim page As New TabPage(t.TableName)
                    page.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = t})
                    Tables.TabPages.Add(page)
                Next
                ActiveViewIndex = 0
            End Set
        End Property
    End Class
End Namespace

Namespace CrystalDecisions.Shared
    Friend Module SharedTypes
    End Module
End Namespace

Namespace CrystalDecisions.ReportSource
    Friend Module ReportSourceTypes
    End Module
End Namespace
