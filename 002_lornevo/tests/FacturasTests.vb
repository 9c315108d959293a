''' <summary>The Nueva Factura window (facturas).</summary>
Public Class FacturasTests
    <Fact>
    Public Sub AnInvoiceSavedWithTwoLinesGetsAFolioItsTotalWordsAndLines()
        Dim empresa = Unico("Empresa")
        Ejecutar("insert into empresa (nombreem, razonsem, estadoem) values ('Nombre', @r, 'Puebla')", "@r", empresa)
        Ejecutar("insert into coordinacion (nombrec) values (@c)", "@c", Unico("Coordinacion"))
        Dim coordinacion = CInt(Filas("select max(idcoordinacion) from coordinacion")(0)(0))
        Dim concepto1 = Unico("Asesoria")
        Dim concepto2 = Unico("Gestoria")
        Ejecutar("insert into conseptos (descripcion, precio) values (@d, 1500)", "@d", concepto1)
        Ejecutar("insert into conseptos (descripcion, precio) values (@d, 250.50)", "@d", concepto2)

        Using ventana As New lornevo.facturas()
            ventana.Show()
            ventana.txtrazon1.SelectedValue = empresa
            Assert.Equal("Puebla", ventana.txtestado.Text)
            ventana.txtidcoor.SelectedValue = coordinacion
            ventana.Button3.PerformClick()
            ventana.txtdescrip.SelectedValue = concepto1
            Assert.Equal("1500.00", ventana.txtprecio.Text)
            ventana.Button5.PerformClick()
            ventana.txtdescrip.SelectedValue = concepto2
            ventana.Button5.PerformClick()
            Assert.Equal("$1,750.50", ventana.txttotales.Text)
            Assert.Equal("MIL SETECIENTOS CINCUENTA PESOS 50/100 M.N.", ventana.CantidadletrasTextBox.Text)

            Dim avisos = Mensajes(Sub() ventana.Button1.PerformClick())
            Assert.Equal({"Se ha Generado un Numero de Folio de Factura", "Se ha Generado un Numero de Folio de Factura"}, avisos)
            Dim folio = CInt(ventana.Txtidfac.Text)
            Dim factura = Filas("select * from facturas where idfacturas = @id", "@id", folio)(0)
            Assert.Equal(1750.5D, CDec(factura("total")))
            Assert.Equal(coordinacion, CInt(factura("idcoordinacion")))
            Assert.Equal("MIL SETECIENTOS CINCUENTA PESOS 50/100 M.N.", factura("cantidadletra"))
            Dim lineas = Filas("select precio from detallefac where idfacturas = @id order by precio", "@id", folio)
            Assert.Equal({250.5D, 1500D}, lineas.Cast(Of DataRow)().Select(Function(f) CDec(f(0))))
        End Using
    End Sub
End Class
