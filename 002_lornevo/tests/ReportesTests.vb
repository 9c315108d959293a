''' <summary>The print windows show their report with the values that their caller set.</summary>
Public Class ReportesTests
    <Fact>
    Public Sub FrmreporCuotasShowsCuoReport1WithTheCuota()
        ' idcuotas is set before Show, and the viewer text is checked right after Show: the report
        ' file name, then each parameter with its value on its own line.
        Using ventana As New lornevo.frmreporCuotas With {.idcuotas = 17}
            ventana.Show()
            Assert.Equal("Report: CuoReport1.rpt" & vbLf & "@idCuota = 17", ventana.CrystalReportViewer1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FrmreporFacturasShowsFacReport1WithTheInvoice()
        Using ventana As New lornevo.frmreporFacturas With {.idrfacturas = 23}
            ventana.Show()
            Assert.Equal("Report: FacReport1.rpt" & vbLf & "@idFacturas = 23", ventana.CrystalReportViewer1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirOfPaidInvoicesShowsReporteFacturasForTheDates()
        Using ventana As New lornevo.RelacionFacturasP()
            ventana.Show()
            ventana.fechainitext.Value = New Date(2026, 3, 1)
            ventana.fechafintext.Value = New Date(2026, 3, 31)
            ' The print button shows the report as a modal window; Mensajes closes it and returns
            ' its viewer text, and Single requires exactly one.
            Dim reporte = Mensajes(Sub() ventana.Button3.PerformClick()).Single()
            ' The dates are written with Date.ToString, so the expected text follows the current
            ' culture instead of a fixed format.
            Assert.Equal("Report: ReporteFacturas.rpt" & vbLf &
                         "@fechaIni = " & New Date(2026, 3, 1).ToString() & vbLf &
                         "@fechaFin = " & New Date(2026, 3, 31).ToString(), reporte)
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirOfPaidDuesShowsReporteCuotasForTheDates()
        Using ventana As New lornevo.RelacionCuotasP()
            ventana.Show()
            ' This range is expected back unchanged as the two report parameters.
            ventana.fechainitext.Value = New Date(2026, 4, 2)
            ventana.fechafintext.Value = New Date(2026, 4, 30)
            Dim reporte = Mensajes(Sub() ventana.Button3.PerformClick()).Single()
            Assert.Equal("Report: ReporteCuotas.rpt" & vbLf &
                         "@fechaIni = " & New Date(2026, 4, 2).ToString() & vbLf &
                         "@fechaFin = " & New Date(2026, 4, 30).ToString(), reporte)
        End Using
    End Sub
End Class
