Public Class FrmReporteFcuo
    ''' <summary>
    ''' Assign both dates before Show; unset dates pass Date's default value.
    ''' </summary>
    Public fechaInicial, fechaFinal As Date

    Private Sub FrmReporteFcuo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim informecuotas As New ReporteCuotas

        informecuotas.SetParameterValue("@fechaIni", fechaInicial)
        informecuotas.SetParameterValue("@fechaFin", fechaFinal)

        CrystalReportViewer1.ReportSource = informecuotas
        AddHandler Disposed, Sub() informecuotas.Dispose()
    End Sub

End Class
