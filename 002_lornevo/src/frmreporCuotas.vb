' Displays a cuota report filtered by idcuotas, which the caller must set before showing the form.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmreporCuotas
    Public idcuotas As Integer

    Private Sub frmreporCuotas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim imprimircuotas As New CuoReport1
        imprimircuotas.SetParameterValue("@idCuota", idcuotas)
        CrystalReportViewer1.ReportSource = imprimircuotas
        ' The report object is released together with the form.
        AddHandler Disposed, Sub() imprimircuotas.Dispose()
    End Sub
End Class
