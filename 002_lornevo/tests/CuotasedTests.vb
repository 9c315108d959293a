''' <summary>Editar Cuota, Cancelar (cuotased), with ListadoImpresaC.</summary>
Public Class CuotasedTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own company, coordination
    ''' and cuota.
    ''' </summary>
    Private ReadOnly razon As String = Unico("Empresa")
    Private ReadOnly coordinacion As String = Unico("Coordinacion")
    Private ReadOnly cuota As Integer

    Public Sub New()
        ' The two lines, 1000 and 500.25, make the total of 1500.25 that the tests check. The
        ' cuota has status 1.
        cuota = NuevoDocumento("cuota", NuevaEmpresa(razon), NuevaCoordinacion(coordinacion), New Date(2026, 4, 8), 1, 1000D, 500.25D)
    End Sub

    ''' <summary>
    ''' Ver opens cuotased from the menu and loads the cuota with Button7, and loading must show no
    ''' message. The caller owns the returned form and disposes it.
    ''' </summary>
    Private Function Ver() As lornevo.cuotased
        Dim ventana = DesdeMenu(Of lornevo.cuotased)("Editar Cuota, Cancelar")
        ventana.Txtidfac.Text = cuota.ToString()
        Assert.Empty(Mensajes(Sub() ventana.Button7.PerformClick()))
        Return ventana
    End Function

    <Fact>
    Public Sub VerLoadsThePendingCuota()
        Using ventana = Ver()
            Assert.Equal("$1,500.25", ventana.txttotales.Text)
            Assert.Equal(razon, ventana.txtrazon1.Text)
            Assert.Equal(coordinacion, ventana.txtnombrecor.Text)
            ' Only real rows are counted; the grid's blank new row is left out.
            Assert.Equal(2, ventana.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(f) Not f.IsNewRow))
        End Using
    End Sub

    <Fact>
    Public Sub AgregarAddsALineAndRecomputesTheTotal()
        Dim concepto = Unico("Concepto")
        ' 499.75 added to the existing 1500.25 makes 2000.00.
        NuevoConcepto("conseptosc", concepto, 499.75D)
        Using ventana = Ver()
            ventana.txtdescrip.SelectedValue = concepto
            ventana.Button5.PerformClick()
            ' In this window, Agregar writes the line to detallecuo at once, giving three rows.
            Assert.Equal(3, Filas("select * from detallecuo where idcuota = @id", "@id", cuota).Count)
            Assert.Equal("$2,000.00", ventana.txttotales.Text)
            Assert.Equal("DOS MIL PESOS 00/100 M.N.", ventana.CantidadletrasTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EliminarRemovesTheCuotaLines()
        Using ventana = Ver()
            ' Button4 deletes every line of the cuota, so both the table count and the shown total
            ' fall to zero.
            Assert.Equal({"SE ELIMINARON LOS DETALLES A LA CUOTA"}, Mensajes(Sub() ventana.Button4.PerformClick()))
            Assert.Equal(0, Filas("select * from detallecuo where idcuota = @id", "@id", cuota).Count)
            Assert.Equal("$0.00", ventana.txttotales.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelarAndAplicarSaveTheCancelledStatus()
        Using ventana = Ver()
            ventana.CancelarBox1.Checked = True
            Assert.Equal({"SE GENERARON CAMBIOS A LA CUOTA"}, Mensajes(Sub() ventana.Button1.PerformClick()))
            Dim guardada = Filas("select idstatus, totalc from cuota where idcuota = @id", "@id", cuota)(0)
            ' 1003 is the status this test expects after cancelling. The stored total stays
            ' 1500.25, so cancelling keeps the amount.
            Assert.Equal(1003, CInt(guardada("idstatus")))
            Assert.Equal(1500.25D, CDec(guardada("totalc")))
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirOpensTheDuesReport()
        Using ventana = Ver()
            Assert.Equal({"Report: CuoReport1.rpt" & vbLf & "@idCuota = " & cuota}, Mensajes(Sub() ventana.Button2.PerformClick()))
            ' With an empty folio, the print button shows nothing.
            ventana.Txtidfac.Text = ""
            Assert.Empty(Mensajes(Sub() ventana.Button2.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ListarFindsTheCuotaByCompanyAndDatesAndHandsItBack()
        Using ventana = DesdeMenu(Of lornevo.cuotased)("Editar Cuota, Cancelar")
            ' Clicking Label9 is what opens the ListadoImpresaC list.
            Clic(ventana.Label9)
            Using listado = Application.OpenForms.OfType(Of lornevo.ListadoImpresaC)().Single()
                listado.Txtnombre.SelectedValue = razon
                listado.fechainitext.Value = New Date(2026, 4, 1)
                listado.fechafintext.Value = New Date(2026, 4, 7)
                ' The first search ends the day before the cuota's date, and Button2 is clicked on
                ' that result, which must not throw.
                listado.Button1.PerformClick()
                listado.Button2.PerformClick()
                ' With the end moved to the cuota's own day the cuota is found, so the end day is
                ' included.
                listado.fechafintext.Value = New Date(2026, 4, 8)
                listado.Button1.PerformClick()
                Assert.Equal({cuota}, CType(listado.DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(f) CInt(f("idcuota"))))
                listado.Button2.PerformClick()
            End Using
            ' Button2 in the list hands the chosen folio back to cuotased's Txtidfac.
            Assert.Equal(cuota.ToString(), ventana.Txtidfac.Text)
        End Using
    End Sub
End Class
