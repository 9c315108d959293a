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
        ' Hides this form rather than closing it, so its instance and menu state survive while
        ' facturas is open; nothing in this class makes it visible again.
        Me.Hide()
        facturas.Show()

    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs)
        ' As with facturas above, this menu is only hidden, not closed, while the cuotas window is
        ' in front.
        Me.Hide()
        cuotas.Show()
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Load does no setup, so the menu opens exactly as its controls are defined.
    ''' </summary>
    Private Sub seccion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FacturasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacturasToolStripMenuItem.Click

    End Sub

    Private Sub EditarCuotaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarCuotaToolStripMenuItem.Click
        ' cuotased is used by name as its default instance: clicking again while it is open reuses
        ' the same window instead of creating another, and once the user closes it, the next click
        ' gets a fresh instance.
        cuotased.Show()
    End Sub

    Private Sub NuevaFacturaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuevaFacturaToolStripMenuItem.Click
        ' Opens the same default facturas instance as the PictureBox2 handler, but leaves this
        ' menu visible behind it.
        facturas.Show()
    End Sub

    Private Sub NuevaCuotaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuevaCuotaToolStripMenuItem.Click
        ' Same cuotas instance the PictureBox12 handler shows; this route does not hide the menu.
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

    ''' <summary>
    ''' Clicking this item runs no code; the individual invoice reports open from their own items
    ''' further down.
    ''' </summary>
    Private Sub InformeFacturasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformeFacturasToolStripMenuItem.Click

    End Sub

    Private Sub PorCoordinaciónToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Shows the same InformeCuoXcoor instance as the CuotasPorCoordinaciónYFechas handler, so
        ' both routes see one window and whatever has been entered in it.
        InformeCuoXcoor.Show()
    End Sub

    ''' <summary>
    ''' Runs no code on click, like the invoice report item above.
    ''' </summary>
    Private Sub InformesCuotasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformesCuotasToolStripMenuItem.Click

    End Sub

    Private Sub FacturasPorCoordinaciónYFechasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacturasPorCoordinaciónYFechasToolStripMenuItem.Click
        InformeFacXCoor.Show()
    End Sub

    Private Sub CuotasPorCoordinaciónYFechasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CuotasPorCoordinaciónYFechasToolStripMenuItem.Click
        InformeCuoXcoor.Show()
    End Sub

    Private Sub FacturasGeneralPorDiasToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CuotasPorEmpresasYFechasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CuotasPorEmpresasYFechasToolStripMenuItem.Click
        ' CuotasXempresa is reused while open, so reopening it from here keeps its current filters
        ' rather than starting blank.
        CuotasXempresa.Show()
    End Sub

    Private Sub RelacónDeCuotasPagadasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelacónDeCuotasPagadasToolStripMenuItem.Click
        RelacionCuotasP.Show()
    End Sub

    Private Sub FacturasPorEmpresasYFechasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacturasPorEmpresasYFechasToolStripMenuItem.Click
        FacturasXEmpresa.Show()
    End Sub

    Private Sub RelaciónDeFacturasPagadasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelaciónDeFacturasPagadasToolStripMenuItem.Click
        ' RelacionFacturasP follows the same default-instance reuse as every other window this
        ' menu opens.
        RelacionFacturasP.Show()
    End Sub

    Private Sub AltaCoordinacionesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaCoordinacionesToolStripMenuItem.Click
        coordinaciones.Show()
    End Sub

    Private Sub AltaBancosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaBancosToolStripMenuItem.Click
        Bancos.Show()
    End Sub
End Class
