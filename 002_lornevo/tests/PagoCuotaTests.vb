''' <summary>Pagar Cuotas (PagoCuota), with ListadoCuoP.</summary>
Public Class PagoCuotaTests
    ''' <summary>
    ''' A new instance per test gives each test its own company and coordination.
    ''' </summary>
    Private ReadOnly razon As String = Unico("Empresa")
    Private ReadOnly empresa As Integer = NuevaEmpresa(razon)
    Private ReadOnly coordinacion As Integer = NuevaCoordinacion(Unico("Coordinacion"))

    Private Function Cuota(idstatus As Integer) As Integer
        Return NuevoDocumento("cuota", empresa, coordinacion, New Date(2026, 5, 20), idstatus, 800D, 200D)
    End Function

    ''' <summary>
    ''' Ver loads a folio with Button7 and returns the messages the load showed.
    ''' </summary>
    Private Shared Function Ver(ventana As lornevo.PagoCuota, folio As Integer) As List(Of String)
        ventana.Txtidfac.Text = folio.ToString()
        Return Mensajes(Sub() ventana.Button7.PerformClick())
    End Function

    <Fact>
    Public Sub VerTellsPendingSettledCancelledAndMissing()
        Using ventana = DesdeMenu(Of lornevo.PagoCuota)("Pagar Cuotas")
            ' Status 1 asks for payments, status 2 is settled, status 1003 is cancelled, and a
            ' folio with no row gives the not-exists message. All of these messages say FACTURA.
            Assert.Equal({"FALTA AGREGAR PAGOS A LA FACTURA"}, Ver(ventana, Cuota(1)))
            Assert.Equal({"LA FACTURA YA ESTA LIQUIDADA"}, Ver(ventana, Cuota(2)))
            Assert.Equal({"LA FACTURA ESTA CANCELADA"}, Ver(ventana, Cuota(1003)))
            Assert.Equal({"LA FACTURA NO EXISTE"}, Ver(ventana, 999999))
        End Using
    End Sub

    <Fact>
    Public Sub AgregarSavesTheDepositsAndAZeroBalanceSettlesTheCuota()
        Dim folio = Cuota(1)
        Using ventana = DesdeMenu(Of lornevo.PagoCuota)("Pagar Cuotas")
            Ver(ventana, folio)
            ' Before any deposit, both the total and the pending amount are 1000.
            Assert.Equal("$1,000.00", ventana.txttotales.Text)
            Assert.Equal("$1,000.00", ventana.pendietetxt.Text)
            Assert.Equal(razon, ventana.txtrazon1.Text)
            ventana.bancoText.Text = "HSBC"
            ventana.numchequetxt.Text = "12"
            ' The amount is typed in the shown format, with a currency sign and two decimals.
            ventana.cantidadtext.Text = "$400.00"
            Assert.Equal({"SE REALIZADO EL PAGO CORRECTAMENTE"}, Mensajes(Sub() ventana.Button5.PerformClick()))
            ' After a deposit of 400, 400 has been paid and 1000 − 400 = 600 is still pending. The
            ' status stays 1.
            Assert.Equal("$400.00", ventana.totaldepText.Text)
            Assert.Equal("$600.00", ventana.pendietetxt.Text)
            Assert.Equal(1, CInt(Filas("select idstatus from cuota where idcuota = @id", "@id", folio)(0)(0)))

            ' The last 600 brings the pending amount to zero and moves the cuota to status 2. The
            ' two deposits in dtpcuo add up to 1000.
            ventana.cantidadtext.Text = "$600.00"
            Assert.Equal({"SE REALIZADO EL PAGO CORRECTAMENTE"}, Mensajes(Sub() ventana.Button5.PerformClick()))
            Assert.Equal(2, CInt(Filas("select idstatus from cuota where idcuota = @id", "@id", folio)(0)(0)))
            Assert.Equal(1000D, CDec(Filas("select sum(precio) from dtpcuo where idcuota = @id", "@id", folio)(0)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub AgregarRefusesASettledCuotaAndGoesOnAfterARefusedAmount()
        Dim liquidada = Cuota(2)
        Dim folio = Cuota(1)
        Using ventana = DesdeMenu(Of lornevo.PagoCuota)("Pagar Cuotas")
            ' For a settled cuota the deposit is refused. Its total stays 1000 and no dtpcuo row
            ' is written.
            Ver(ventana, liquidada)
            ventana.cantidadtext.Text = "$100.00"
            Assert.Equal({"NO SE PUDO GENERAR EL PAGO"}, Mensajes(Sub() ventana.Button5.PerformClick()))
            Assert.Equal(1000D, CDec(Filas("select totalc from cuota where idcuota = @id", "@id", liquidada)(0)(0)))
            Assert.Empty(Filas("select * from dtpcuo where idcuota = @id", "@id", liquidada))

            Ver(ventana, folio)
            ' Text that is not an amount lets a SqlException out of the click instead of a
            ' message. The window still takes the next valid deposit.
            ventana.cantidadtext.Text = "cien"
            Assert.Throws(Of SqlClient.SqlException)(Sub() ventana.Button5.PerformClick())
            ventana.cantidadtext.Text = "$100.00"
            Assert.Equal({"SE REALIZADO EL PAGO CORRECTAMENTE"}, Mensajes(Sub() ventana.Button5.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ListarFindsPendingCuotasByCompanyAndDatesAndHandsOneBack()
        Dim folio = Cuota(1)
        Using ventana = DesdeMenu(Of lornevo.PagoCuota)("Pagar Cuotas")
            Clic(ventana.Label9)
            Using listado = Application.OpenForms.OfType(Of lornevo.ListadoCuoP)().Single()
                listado.Txtnombre.SelectedValue = razon
                ' The start is set after the end, so the search finds nothing, and Button2 is
                ' clicked on that empty result.
                listado.fechainitext.Value = New Date(2026, 5, 20)
                listado.fechafintext.Value = New Date(2026, 5, 19)
                listado.Button1.PerformClick()
                listado.Button2.PerformClick()
                ' With the end moved to the end of the month, the pending cuota is found.
                listado.fechafintext.Value = New Date(2026, 5, 31)
                listado.Button1.PerformClick()
                Assert.Equal({folio}, CType(listado.DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(f) CInt(f("idcuota"))))
                listado.Button2.PerformClick()
            End Using
            ' Button2 in ListadoCuoP writes the chosen folio into PagoCuota's Txtidfac.
            Assert.Equal(folio.ToString(), ventana.Txtidfac.Text)
        End Using
    End Sub
End Class
