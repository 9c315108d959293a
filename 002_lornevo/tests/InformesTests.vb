''' <summary>
''' The reports by coordination or company, status and dates, with their total and MOSTRAR TODO,
''' and the lists of paid invoices and dues.
''' </summary>
Public Class InformesTests
    Private ReadOnly razon As String = Unico("Empresa")
    Private ReadOnly empresa As Integer = NuevaEmpresa(razon)
    Private ReadOnly coordinacion As Integer = NuevaCoordinacion(Unico("Coordinacion"))

    Private Shared Function Control(Of T As Control)(ventana As Form, nombre As String) As T
        Return CType(ventana.Controls.Find(nombre, True)(0), T)
    End Function

    ''' <summary>
    ''' Two pending documents in June, one in July and one settled in June; the window, filtered on
    ''' June and the status it shows first (PENDIENTE), lists the first two with their total.
    ''' </summary>
    Private Sub Informe(ventana As Form, tabla As String, vista As String, clave As String, filtro As String, valor As Object)
        Dim junio1 = NuevoDocumento(tabla, empresa, coordinacion, New Date(2026, 6, 10), 1, 100D)
        Dim junio2 = NuevoDocumento(tabla, empresa, coordinacion, New Date(2026, 6, 30), 1, 200D, 50.5D)
        NuevoDocumento(tabla, empresa, coordinacion, New Date(2026, 7, 1), 1, 999D)
        NuevoDocumento(tabla, empresa, coordinacion, New Date(2026, 6, 15), 2, 999D)
        Using ventana
            Control(Of ComboBox)(ventana, filtro).SelectedValue = valor
            Control(Of DateTimePicker)(ventana, "fechainitext").Value = New Date(2026, 6, 1)
            Control(Of DateTimePicker)(ventana, "fechafintext").Value = New Date(2026, 6, 30)
            Control(Of Button)(ventana, "Button1").PerformClick()
            Dim rejilla = Control(Of DataGridView)(ventana, "DataGridView1")
            Assert.Equal({junio1, junio2}, CType(rejilla.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(f) CInt(f(clave))).OrderBy(Function(i) i))
            Assert.Equal("$350.50", Control(Of Control)(ventana, "totalestxt").Text)

            Control(Of Button)(ventana, "Button2").PerformClick()
            Assert.Equal(Filas("select * from " & vista).Count, CType(rejilla.DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub InvoicesByCoordination()
        Informe(DesdeMenu(Of lornevo.InformeFacXCoor)("Facturas por Coordinación y Fechas"), "facturas", "facturatotales", "idfacturas", "idbox", coordinacion)
    End Sub

    <Fact>
    Public Sub DuesByCoordination()
        Informe(DesdeMenu(Of lornevo.InformeCuoXcoor)("Cuotas por Coordinación y Fechas"), "cuota", "cuotatotales", "idcuota", "idbox", coordinacion)
    End Sub

    <Fact>
    Public Sub InvoicesByCompany()
        Informe(DesdeMenu(Of lornevo.FacturasXEmpresa)("Facturas por Empresas y Fechas"), "facturas", "facturatotales", "idfacturas", "Txtnombre", razon)
    End Sub

    <Fact>
    Public Sub DuesByCompany()
        Informe(DesdeMenu(Of lornevo.CuotasXempresa)("Cuotas por Empresas y Fechas"), "cuota", "cuotatotales", "idcuota", "Txtnombre", razon)
    End Sub

    ''' <summary>
    ''' Three payments of one document, two in January 2031; BUSCAR lists those two with their total
    ''' and MOSTRAR TODO lists every payment with the total of all.
    ''' </summary>
    Private Sub Pagos(ventana As Form, tabla As String, pagos As String, vista As String, clave As String)
        ' The test owns the payments of early 2031: those of an earlier run go first.
        Ejecutar("delete from " & pagos & " where fechaPago between '2031-01-01' and '2031-02-28'")
        Dim documento = NuevoDocumento(tabla, empresa, coordinacion, New Date(2031, 1, 5), 2, 1300.5D)
        For Each pago In {("2031-01-10", 100D), ("2031-01-31", 200.5D), ("2031-02-01", 1000D)}
            Ejecutar("insert into " & pagos & " (" & clave & ", banco, fechaPago, precio, nCheque) values (@id, 'BBVA', @f, @p, '9')",
                     "@id", documento, "@f", pago.Item1, "@p", pago.Item2)
        Next
        Using ventana
            Control(Of DateTimePicker)(ventana, "fechainitext").Value = New Date(2031, 1, 1)
            Control(Of DateTimePicker)(ventana, "fechafintext").Value = New Date(2031, 1, 31)
            Control(Of Button)(ventana, "Button1").PerformClick()
            Dim rejilla = Control(Of DataGridView)(ventana, "DataGridView1")
            Assert.Equal({100D, 200.5D}, CType(rejilla.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(f) CDec(f("precio"))).OrderBy(Function(p) p))
            Assert.Equal("$300.50", Control(Of Control)(ventana, "totalestxt").Text)

            Control(Of Button)(ventana, "Button2").PerformClick()
            Dim todos = Filas("select precio from " & vista)
            Assert.Equal(todos.Count, CType(rejilla.DataSource, DataTable).Rows.Count)
            Assert.Equal(todos.Cast(Of DataRow)().Sum(Function(f) CDec(f(0))).ToString("$#,##0.00", Globalization.CultureInfo.InvariantCulture),
                         Control(Of Control)(ventana, "totalestxt").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PaidInvoices()
        Pagos(DesdeMenu(Of lornevo.RelacionFacturasP)("Relación de Facturas Pagadas"), "facturas", "dtpfac", "facturaPagadas", "idfactura")
    End Sub

    <Fact>
    Public Sub PaidDues()
        Pagos(DesdeMenu(Of lornevo.RelacionCuotasP)("Relacón de Cuotas Pagadas"), "cuota", "dtpcuo", "cutasPagadas", "idcuota")
    End Sub
End Class
