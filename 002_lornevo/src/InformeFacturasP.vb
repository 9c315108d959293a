' Displays a Crystal Reports report in the form's viewer, passing the start and end dates as
' report parameters when the form loads.
Imports CrystalDecisions.CrystalReports.Engine

Public Class InformeFacturasP
    ''' <summary>
    ''' Set both dates before the form loads, because Load reads them then.
    ''' </summary>
    Public fechainicial As DateTime
    Public fechafinal As DateTime

    Private Sub InformeFacturasP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim reportFact As ReportDocument = New ReporteFacturas()
        reportFact.SetParameterValue("@fechaIni", fechainicial)
        reportFact.SetParameterValue("@fechaFin", fechafinal)
        CrystalReportViewer1.ReportSource = reportFact
        ' Disposes the report when the form is disposed.
        AddHandler Disposed, Sub() reportFact.Dispose()

    End Sub
End Class
