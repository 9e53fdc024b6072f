' The TAF report frmReportViewer shows; its .rpt layout is missing, so the viewer shows the report's data
Imports CrystalDecisions.CrystalReports.Engine

Public Class CrystalReport1
    Inherits ReportClass
End Class
