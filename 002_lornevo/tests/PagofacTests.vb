''' <summary>Pagar Facturas (Pagofac), with ListadoFacP.</summary>
Public Class PagofacTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own company, with a name no
    ''' other run has used, and the listing search in the last test can find its invoice by company
    ''' alone.
    ''' </summary>
    Private ReadOnly razon As String = Unico("Empresa")
    Private ReadOnly empresa As Integer = NuevaEmpresa(razon)
    Private ReadOnly coordinacion As Integer = NuevaCoordinacion(Unico("Coordinacion"))

    ''' <summary>
    ''' Creates an invoice of this test's company dated 15 March 2026 with the given status; the
    ''' amounts 1500 and 250.5 add up to the $1,750.50 total the tests expect.
    ''' </summary>
    Private Function Factura(idstatus As Integer) As Integer
        Return NuevoDocumento("facturas", empresa, coordinacion, New Date(2026, 3, 15), idstatus, 1500D, 250.5D)
    End Function

    ''' <summary>
    ''' Loads an invoice by number and returns the texts of the message boxes the lookup shows, so a
    ''' test can check the message or the filled fields.
    ''' </summary>
    Private Shared Function Ver(ventana As lornevo.Pagofac, folio As Integer) As List(Of String)
        ventana.Txtidfac.Text = folio.ToString()
        Return Mensajes(Sub() ventana.Button7.PerformClick())
    End Function

    <Fact>
    Public Sub VerTellsPendingSettledCancelledAndMissing()
        Using ventana = DesdeMenu(Of lornevo.Pagofac)("Pagar Facturas")
            ' Status 1 reads as pending, 2 as settled and 1003 as cancelled, and a number with no
            ' invoice gets its own message.
            Assert.Equal({"FALTA AGREGAR PAGOS A LA FACTURA"}, Ver(ventana, Factura(1)))
            Assert.Equal({"LA FACTURA YA ESTA LIQUIDADA"}, Ver(ventana, Factura(2)))
            Assert.Equal({"LA FACTURA ESTA CANCELADA"}, Ver(ventana, Factura(1003)))
            Assert.Equal({"LA FACTURA NO EXISTE"}, Ver(ventana, 999999))
        End Using
    End Sub

    <Fact>
    Public Sub VerShowsTotalDepositsAndBalance()
        Dim folio = Factura(1)
        ' One 500 deposit against the 1,750.50 total leaves 1,250.50 pending.
        Ejecutar("insert into dtpfac (idfactura, banco, fechaPago, precio, nCheque) values (@id, 'BBVA', '2026-03-20', 500, '1')", "@id", folio)
        Using ventana = DesdeMenu(Of lornevo.Pagofac)("Pagar Facturas")
            Ver(ventana, folio)
            Assert.Equal("$1,750.50", ventana.txttotales.Text)
            Assert.Equal("$500.00", ventana.totaldepText.Text)
            Assert.Equal("$1,250.50", ventana.pendietetxt.Text)
            Assert.Equal(razon, ventana.txtrazon1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AgregarSavesTheDepositAndAZeroBalanceSettlesTheInvoice()
        Dim folio = Factura(1)
        Using ventana = DesdeMenu(Of lornevo.Pagofac)("Pagar Facturas")
            Ver(ventana, folio)
            Assert.Equal("$1,750.50", ventana.pendietetxt.Text)
            ventana.bancoText.Text = "Banorte"
            ventana.numchequetxt.Text = "77"
            ventana.cantidadtext.Text = "$1,000.00"
            Assert.Equal({"SE REALIZADO EL PAGO CORRECTAMENTE"}, Mensajes(Sub() ventana.Button5.PerformClick()))
            Assert.Equal("$750.50", ventana.pendietetxt.Text)
            ' After 1,000 of 1,750.50 the balance is 750.50, so the status stays at 1.
            Assert.Equal(1, CInt(Filas("select idstatus from facturas where idfacturas = @id", "@id", folio)(0)(0)))

            ventana.cantidadtext.Text = "$750.50"
            ' Paying the remaining 750.50 brings the balance to zero, which moves the status to 2.
            Assert.Equal({"SE REALIZADO EL PAGO CORRECTAMENTE"}, Mensajes(Sub() ventana.Button5.PerformClick()))
            Assert.Equal("$1,750.50", ventana.totaldepText.Text)
            Assert.Equal(2, CInt(Filas("select idstatus from facturas where idfacturas = @id", "@id", folio)(0)(0)))
            ' Sorting by amount descending fixes the row order, so the rows can be compared with
            ' the array.
            Assert.Equal({1000D, 750.5D}, Filas("select precio from dtpfac where idfactura = @id order by precio desc", "@id", folio).
                         Cast(Of DataRow)().Select(Function(f) CDec(f(0))))
        End Using
    End Sub

    <Fact>
    Public Sub AgregarRefusesASettledInvoiceAndARefusedAmount()
        Dim liquidada = Factura(2)
        Dim folio = Factura(1)
        Using ventana = DesdeMenu(Of lornevo.Pagofac)("Pagar Facturas")
            Ver(ventana, liquidada)
            ventana.cantidadtext.Text = "$100.00"
            ' A settled invoice refuses another payment, and its stored total stays 1,750.50.
            Assert.Equal({"NO SE PUDO GENERAR EL PAGO"}, Mensajes(Sub() ventana.Button5.PerformClick()))
            Assert.Equal(1750.5D, CDec(Filas("select total from facturas where idfacturas = @id", "@id", liquidada)(0)(0)))

            Ver(ventana, folio)
            ' An amount that is not a number is also refused and writes no deposit row.
            ventana.cantidadtext.Text = "cien"
            Assert.Equal({"NO SE PUDO GENERAR EL PAGO"}, Mensajes(Sub() ventana.Button5.PerformClick()))
            Assert.Empty(Filas("select * from dtpfac where idfactura = @id", "@id", folio))
        End Using
    End Sub

    <Fact>
    Public Sub ListarFindsPendingInvoicesByCompanyAndDatesAndHandsOneBack()
        Dim folio = Factura(1)
        Using ventana = DesdeMenu(Of lornevo.Pagofac)("Pagar Facturas")
            ' A label has no PerformClick, so it is clicked through OnClick; this opens the
            ' listing, and Single fails unless exactly one listing is open.
            Clic(ventana.Label9)
            Using listado = Application.OpenForms.OfType(Of lornevo.ListadoFacP)().Single()
                listado.Txtnombre.SelectedValue = razon
                ' Both ends are set to the invoice's own date, a one-day range that still contains
                ' it.
                listado.fechainitext.Value = New Date(2026, 3, 15)
                listado.fechafintext.Value = New Date(2026, 3, 15)
                listado.Button1.PerformClick()
                Assert.Equal({folio}, CType(listado.DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(f) CInt(f("idfacturas"))))
                ' Hands the found invoice back, which fills the payment window's invoice number.
                listado.Button2.PerformClick()
            End Using
            Assert.Equal(folio.ToString(), ventana.Txtidfac.Text)
        End Using
    End Sub
End Class
