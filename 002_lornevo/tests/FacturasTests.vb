''' <summary>The Nueva Factura window (facturas).</summary>
Public Class FacturasTests
    <Fact>
    Public Sub AnInvoiceSavedWithTwoLinesGetsAFolioItsTotalWordsAndLines()
        Dim empresa = Unico("Empresa")
        NuevaEmpresa(empresa)
        Dim nombreCoordinacion = Unico("Coordinacion")
        Dim coordinacion = NuevaCoordinacion(nombreCoordinacion)
        Dim concepto1 = Unico("Asesoria")
        Dim concepto2 = Unico("Gestoria")
        NuevoConcepto("conseptos", concepto1, 1500D)
        NuevoConcepto("conseptos", concepto2, 250.5D)

        Using ventana = DesdeMenu(Of lornevo.facturas)("Nueva Factura")
            ' Choosing the company fills txtestado from its row, which NuevaEmpresa sets to
            ' Puebla.
            ventana.txtrazon1.SelectedValue = empresa
            Assert.Equal("Puebla", ventana.txtestado.Text)
            ventana.txtidcoor.SelectedValue = coordinacion
            ' Button3 looks up the chosen coordination and fills txtnombrecor with its name.
            ventana.Button3.PerformClick()
            Assert.Equal(nombreCoordinacion, ventana.txtnombrecor.Text)
            ventana.txtdescrip.SelectedValue = concepto1
            ' The chosen concept's price is shown with two decimals and no currency sign.
            Assert.Equal("1500.00", ventana.txtprecio.Text)
            ventana.Button5.PerformClick()
            ventana.txtdescrip.SelectedValue = concepto2
            ventana.Button5.PerformClick()
            ' 1500 + 250.50 = 1750.50, shown with a sign and a thousands separator.
            Assert.Equal("$1,750.50", ventana.txttotales.Text)
            Assert.Equal("MIL SETECIENTOS CINCUENTA PESOS 50/100 M.N.", ventana.CantidadletrasTextBox.Text)

            Dim avisos = Mensajes(Sub() ventana.Button1.PerformClick())
            ' Saving shows the folio message twice in one click.
            Assert.Equal({"Se ha Generado un Numero de Folio de Factura", "Se ha Generado un Numero de Folio de Factura"}, avisos)
            Dim folio = CInt(ventana.Txtidfac.Text)
            Dim factura = Filas("select * from facturas where idfacturas = @id", "@id", folio)(0)
            Assert.Equal(1750.5D, CDec(factura("total")))
            Assert.Equal(coordinacion, CInt(factura("idcoordinacion")))
            ' The amount in words is stored in facturas as well as shown on screen.
            Assert.Equal("MIL SETECIENTOS CINCUENTA PESOS 50/100 M.N.", factura("cantidadletra"))
            ' Ordering by precio keeps the comparison independent of the order the lines were
            ' inserted.
            Dim lineas = Filas("select precio from detallefac where idfacturas = @id order by precio", "@id", folio)
            Assert.Equal({250.5D, 1500D}, lineas.Cast(Of DataRow)().Select(Function(f) CDec(f(0))))

            ' The printout names FacReport1.rpt and passes the folio as @idFacturas.
            Assert.Equal({"Report: FacReport1.rpt" & vbLf & "@idFacturas = " & folio}, Mensajes(Sub() ventana.btnimpresion.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub EliminarDropsTheSelectedLineAndNuevoClearsTheWindow()
        Dim concepto = Unico("Asesoria")
        NuevoConcepto("conseptos", concepto, 300D)
        Using ventana = DesdeMenu(Of lornevo.facturas)("Nueva Factura")
            ventana.txtdescrip.SelectedValue = concepto
            ventana.Button5.PerformClick()
            ' Adding the same concept twice gives two lines of 300.
            ventana.Button5.PerformClick()
            ' Making the second row current selects the line that Button4 drops. The total falls
            ' from 600 to 300.
            ventana.DataGridView1.CurrentCell = ventana.DataGridView1.Rows(1).Cells(0)
            ventana.Button4.PerformClick()
            Assert.Equal(1, ventana.DataGridView1.Rows.Count)
            Assert.Equal("$300.00", ventana.txttotales.Text)
            Assert.Equal("TRESCIENTOS PESOS 00/100 M.N.", ventana.CantidadletrasTextBox.Text)

            ' Button6 leaves the total and the words empty, not zero.
            ventana.Button6.PerformClick()
            Assert.Equal(0, ventana.DataGridView1.Rows.Count)
            Assert.Equal("", ventana.txttotales.Text)
            Assert.Equal("", ventana.CantidadletrasTextBox.Text)
        End Using
    End Sub
End Class
