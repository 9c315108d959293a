Public Class FrmReporteFcuo
    ''' <summary>
    ''' Assign both dates before Show; unset dates pass Date's default value.
    ''' </summary>
    Public fechaInicial, fechaFinal As Date

    Private Sub FrmReporteFcuo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim Rpt_2 As New ReporteCuotas

        Rpt_2.SetParameterValue("@fechaIni", fechaInicial)
        Rpt_2.SetParameterValue("@fechaFin", fechaFinal)

        CrystalReportViewer1.ReportSource = Rpt_2
        AddHandler Disposed, Sub() Rpt_2.Dispose()
    End Sub

End Class
