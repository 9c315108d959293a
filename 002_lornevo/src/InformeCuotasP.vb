' Shows a ReporteCuotas report limited by the public fechainicial and fechafinal dates, which the
' caller must set before the form loads because Load reads them only once.
Imports CrystalDecisions.CrystalReports.Engine

Public Class InformeCuotasP

    Public fechainicial, fechafinal As Date

    Private Sub InformeCuotasP_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim informecuotas As New ReporteCuotas
        informecuotas.SetParameterValue("@fechaIni", fechainicial)
        informecuotas.SetParameterValue("@fechaFin", fechafinal)

        CrystalReportViewer1.ReportSource = informecuotas
        ' The report is kept until the form is disposed because the viewer keeps using it while
        ' the form is open.
        AddHandler Disposed, Sub() informecuotas.Dispose()


    End Sub
End Class
