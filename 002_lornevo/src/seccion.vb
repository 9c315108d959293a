''' <summary>
''' Main menu of the program. Every handler wired with Handles only calls Show on another window, so
''' this form stays open behind it.
''' </summary>
Public Class seccion
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)
        Me.Hide()
        facturas.Show()

    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs)
        Me.Hide()
        cuotas.Show()
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub seccion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FacturasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacturasToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' This item shows "Editar Cuota, Cancelar", so it opens the edit and cancel window for dues.
    ''' </summary>
    Private Sub NuevaCuotaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuevaCuotaToolStripMenuItem.Click
        cuotased.Show()
    End Sub

    Private Sub NuevaFacturaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuevaFacturaToolStripMenuItem.Click
        facturas.Show()
    End Sub

    ''' <summary>
    ''' This item shows "Nueva Cuota", so it opens the window that creates dues.
    ''' </summary>
    Private Sub AltaCuotasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaCuotasToolStripMenuItem.Click
        cuotas.Show()
    End Sub

    Private Sub EditarFacturasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarFacturasToolStripMenuItem.Click
        facturased.Show()
    End Sub

    Private Sub AltaConceptosDeFacturasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaConceptosDeFacturasToolStripMenuItem.Click
        ConseptosFac.Show()
    End Sub

    Private Sub AltaConceptosDeCuotasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaConceptosDeCuotasToolStripMenuItem.Click
        ConceptosCuo.Show()
    End Sub

    Private Sub PagarFacturasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PagarFacturasToolStripMenuItem.Click
        Pagofac.Show()
    End Sub

    Private Sub AltaEmpresasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaEmpresasToolStripMenuItem.Click
        AltaEmpresas.Show()
    End Sub

    Private Sub PagarCuotasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PagarCuotasToolStripMenuItem.Click
        PagoCuota.Show()
    End Sub

    Private Sub InformesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformesToolStripMenuItem.Click

    End Sub

    Private Sub PorCoordinaciónToolStripMenuItem_Click(sender As Object, e As EventArgs)
        InformeCuoXcoor.Show()
    End Sub

    Private Sub InformesPorCoordinaciónCuotasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformesPorCoordinaciónCuotasToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Despite the name, this item shows "Facturas por Coordinación y Fechas" under "Informe
    ''' Facturas", so it opens the invoice report, not a dues report.
    ''' </summary>
    Private Sub CuotasPorCoordinaciónYFechasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CuotasPorCoordinaciónYFechasToolStripMenuItem.Click
        InformeFacXCoor.Show()
    End Sub

    Private Sub CuotasPorCoordinaciónYFechasToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CuotasPorCoordinaciónYFechasToolStripMenuItem1.Click
        InformeCuoXcoor.Show()
    End Sub

    Private Sub FacturasGeneralPorDiasToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' This item shows "Cuotas por Empresas y Fechas", so it opens the dues-by-company report even
    ''' though its name says coordination.
    ''' </summary>
    Private Sub CuotasPorCoordinaciónYFechasToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles CuotasPorCoordinaciónYFechasToolStripMenuItem2.Click
        CuotasXempresa.Show()
    End Sub

    Private Sub RelacónDeCuotasPagadasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelacónDeCuotasPagadasToolStripMenuItem.Click
        RelacionCuotasP.Show()
    End Sub

    ''' <summary>
    ''' This item shows "Facturas por Empresas y Fechas" under "Informe Facturas", so it opens the
    ''' invoices-by-company report.
    ''' </summary>
    Private Sub CuotasPorEmpresasYFechasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CuotasPorEmpresasYFechasToolStripMenuItem.Click
        FacturasXEmpresa.Show()
    End Sub

    Private Sub RelaciónDeFacturasPagadasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelaciónDeFacturasPagadasToolStripMenuItem.Click
        RelacionFacturasP.Show()
    End Sub

    Private Sub AltaCoordinacionesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaCoordinacionesToolStripMenuItem.Click
        coordinaciones.Show()
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem2 is "Alta Bancos" under the "Bancos" menu.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Bancos.Show()
    End Sub
End Class
