' Displays a facturas report in the viewer; idrfacturas must be set before the form loads, since
' Load passes it as @idFacturas.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmreporFacturas
    Public idrfacturas As Integer

    Private Sub frmreporFacturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim imprimirreportefacturas As New FacReport1
        imprimirreportefacturas.SetParameterValue("@idFacturas", idrfacturas)
        CrystalReportViewer1.ReportSource = imprimirreportefacturas
        ' Disposing the form also disposes the report it created.
        AddHandler Disposed, Sub() imprimirreportefacturas.Dispose()
    End Sub

    Private Sub CrystalReportViewer1_Load(sender As Object, e As EventArgs) Handles CrystalReportViewer1.Load

    End Sub
End Class
