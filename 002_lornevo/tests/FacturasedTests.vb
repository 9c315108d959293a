''' <summary>Editar Facturas, Cancelar (facturased), with ListadoImpresaf.</summary>
Public Class FacturasedTests
    ''' <summary>
    ''' A new instance per test gives each test its own company, coordination and invoice.
    ''' </summary>
    Private ReadOnly razon As String = Unico("Empresa")
    Private ReadOnly coordinacion As String = Unico("Coordinacion")
    Private ReadOnly factura As Integer

    Public Sub New()
        factura = NuevoDocumento("facturas", NuevaEmpresa(razon), NuevaCoordinacion(coordinacion), New Date(2026, 2, 10), 1, 1500D, 250.5D)
    End Sub

    ''' <summary>
    ''' Ver opens facturased from the menu and loads the invoice with Button7, which must show no
    ''' message. The caller disposes the form.
    ''' </summary>
    Private Function Ver() As lornevo.facturased
        Dim ventana = DesdeMenu(Of lornevo.facturased)("Editar Facturas, Cancelar")
        ventana.Txtidfac.Text = factura.ToString()
        Assert.Empty(Mensajes(Sub() ventana.Button7.PerformClick()))
        Return ventana
    End Function

    <Fact>
    Public Sub VerLoadsThePendingInvoice()
        Using ventana = Ver()
            Assert.Equal("$1,750.50", ventana.txttotales.Text)
            Assert.Equal(razon, ventana.txtrazon1.Text)
            Assert.Equal(coordinacion, ventana.txtnombrecor.Text)
            ' Only real rows are counted; the grid's blank new row is left out.
            Assert.Equal(2, ventana.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(f) Not f.IsNewRow))

            ' An unknown folio gives a message naming both the missing and the cancelled case. It
            ' also clears the fields loaded before.
            ventana.Txtidfac.Text = "999999"
            Assert.Equal({"LA FACTURA NO EXISTE O ES UNA FACTURA CANCELADA"}, Mensajes(Sub() ventana.Button7.PerformClick()))
            Assert.Equal("", ventana.txtrazon1.Text)
            Assert.Equal("", ventana.CantidadletrasTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AgregarAddsALineAndRecomputesTheTotal()
        Dim concepto = Unico("Concepto")
        ' 249.50 added to 1750.50 makes 2000.00.
        NuevoConcepto("conseptos", concepto, 249.5D)
        Using ventana = Ver()
            ventana.txtdescrip.SelectedValue = concepto
            ventana.Button5.PerformClick()
            ' The new line is written to detallefac at once, giving three rows.
            Assert.Equal(3, Filas("select * from detallefac where idfacturas = @id", "@id", factura).Count)
            Assert.Equal("$2,000.00", ventana.txttotales.Text)
            Assert.Equal("DOS MIL PESOS 00/100 M.N.", ventana.CantidadletrasTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EliminarRemovesTheInvoiceLines()
        Using ventana = Ver()
            ' The assertion keeps the message exactly as the window spells it.
            Assert.Equal({"SE ELIMINARON LOS DETALLES A LA FACTUARA"}, Mensajes(Sub() ventana.Button4.PerformClick()))
            Assert.Equal(0, Filas("select * from detallefac where idfacturas = @id", "@id", factura).Count)
            Assert.Equal("$0.00", ventana.txttotales.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelarAndAplicarSaveTheCancelledStatus()
        Using ventana = Ver()
            ventana.CancelarBox1.Checked = True
            Assert.Equal({"SE GENERARON CAMBIOS A LA FACTUR"}, Mensajes(Sub() ventana.Button1.PerformClick()))
            ' 1003 is the status this test expects in facturas after cancelling and applying.
            Assert.Equal(1003, CInt(Filas("select idstatus from facturas where idfacturas = @id", "@id", factura)(0)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirOpensTheInvoiceReport()
        Using ventana = Ver()
            ' The printout names FacReport1.rpt and passes the loaded folio as @idFacturas.
            Assert.Equal({"Report: FacReport1.rpt" & vbLf & "@idFacturas = " & factura}, Mensajes(Sub() ventana.Button2.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ListarFindsTheInvoiceByCompanyAndDatesAndHandsItBack()
        Using ventana = DesdeMenu(Of lornevo.facturased)("Editar Facturas, Cancelar")
            ' Clicking Label9 opens the ListadoImpresaf list.
            Clic(ventana.Label9)
            Using listado = Application.OpenForms.OfType(Of lornevo.ListadoImpresaf)().Single()
                listado.Txtnombre.SelectedValue = razon
                listado.fechainitext.Value = New Date(2026, 2, 1)
                listado.fechafintext.Value = New Date(2026, 2, 28)
                listado.Button1.PerformClick()
                Dim filas = CType(listado.DataGridView1.DataSource, DataTable).Rows
                ' A range covering the invoice's month finds this invoice and no other row for the
                ' company.
                Assert.Equal({factura}, filas.Cast(Of DataRow)().Select(Function(f) CInt(f("idfacturas"))))
                ' With the end set to the day before the invoice's date, the search must return no
                ' rows.
                listado.fechafintext.Value = New Date(2026, 2, 9)
                listado.Button1.PerformClick()
                Assert.Equal(0, CType(listado.DataGridView1.DataSource, DataTable).Rows.Count)
                ' With the end set to the invoice's own day the invoice is found again, and
                ' Button2 then hands it back.
                listado.fechafintext.Value = New Date(2026, 2, 10)
                listado.Button1.PerformClick()
                listado.Button2.PerformClick()
            End Using
            ' Button2 in the list writes the chosen folio into facturased's Txtidfac.
            Assert.Equal(factura.ToString(), ventana.Txtidfac.Text)
        End Using
    End Sub
End Class
