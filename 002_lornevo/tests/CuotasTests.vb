''' <summary>The Nueva Cuota window (cuotas).</summary>
Public Class CuotasTests
    ''' <summary>
    ''' Each item goes through GetItemText, so the lists compare the text the combo shows, not the
    ''' bound objects behind it.
    ''' </summary>
    Private Shared Function Textos(lista As ComboBox) As List(Of String)
        Return lista.Items.Cast(Of Object)().Select(Function(item) lista.GetItemText(item)).ToList()
    End Function

    <Fact>
    Public Sub OpensWithItsListsFilled()
        Dim empresa = Unico("Empresa")
        Dim concepto = Unico("Concepto")
        ' The rows are inserted before the window is created, because its lists are expected to be
        ' filled when it loads.
        Ejecutar("insert into empresa (nombreem, razonsem, rfc) values (@n, @r, 'XAXX010101000')", "@n", empresa, "@r", empresa)
        Ejecutar("insert into conseptosc (descripcion, precio) values (@d, 150)", "@d", concepto)
        Ejecutar("insert into coordinacion (nombrec) values (@c)", "@c", Unico("Coordinacion"))
        ' The highest idcoordinacion is taken as the row just inserted. It is turned into text
        ' because the combo is checked by its shown text.
        Dim coordinacion = Filas("select max(idcoordinacion) from coordinacion")(0)(0).ToString()

        Using ventana As New lornevo.cuotas()
            ventana.Show()
            Assert.Contains(empresa, Textos(ventana.txtrazon))
            Assert.Contains(concepto, Textos(ventana.txtdescrip))
            Assert.Contains(coordinacion, Textos(ventana.txtidcoor))
            ' Assert.Equal compares item by item, so the order of the three statuses matters too.
            Assert.Equal({"PENDIENTE", "LIQUIDADA", "CANCELADA"}, Textos(ventana.cbostatus))
        End Using
    End Sub

    <Fact>
    Public Sub FacturarSavesTheCuotaWithItsLinesAndImprimirPrintsIt()
        Dim empresa = Unico("Empresa")
        NuevaEmpresa(empresa)
        Dim coordinacion = NuevaCoordinacion(Unico("Coordinacion"))
        Dim concepto1 = Unico("Cuota")
        Dim concepto2 = Unico("Cuota")
        NuevoConcepto("conseptosc", concepto1, 1500D)
        NuevoConcepto("conseptosc", concepto2, 250.75D)

        Using ventana = DesdeMenu(Of lornevo.cuotas)("Nueva Cuota")
            ' The company combo is set with the name and the coordination combo with the id that
            ' NuevaCoordinacion returned.
            ventana.txtrazon.SelectedValue = empresa
            ventana.txtidcoor.SelectedValue = coordinacion
            ventana.Button3.PerformClick()
            ' Printing before the cuota is saved must show no message at all.
            Assert.Empty(Mensajes(Sub() ventana.btnimpresion.PerformClick()))
            ventana.txtdescrip.SelectedValue = concepto1
            ventana.Button5.PerformClick()
            ventana.txtdescrip.SelectedValue = concepto2
            ventana.Button5.PerformClick()
            ' 1500 + 250.75 = 1750.75. It is shown with a thousands separator, and in words with
            ' the cents as 75/100.
            Assert.Equal("$1,750.75", ventana.txttotales.Text)
            Assert.Equal("MIL SETECIENTOS CINCUENTA PESOS 75/100 M.N.", ventana.CantidadletrasTextBox.Text)
            ' Adding the line must leave the concept's catalogue price in conseptosc unchanged.
            Assert.Equal(250.75D, CDec(Filas("select precio from conseptosc where descripcion = @d", "@d", concepto2)(0)(0)))

            ' One click on Button1 must show the folio message twice.
            Assert.Equal({"Se ha Generado un Numero de Folio de la Cuota", "Se ha Generado un Numero de Folio de la Cuota"},
                         Mensajes(Sub() ventana.Button1.PerformClick()))
            ' The folio read from Txtidfac is the idcuota of the saved row.
            Dim folio = CInt(ventana.Txtidfac.Text)
            Dim cuota = Filas("select * from cuota where idcuota = @id", "@id", folio)(0)
            Assert.Equal(1750.75D, CDec(cuota("totalc")))
            Assert.Equal(coordinacion, CInt(cuota("idcoordinacion")))
            ' The new cuota is stored with status 1, and it gets one detallecuo row for each line
            ' added in the grid.
            Assert.Equal(1, CInt(cuota("idstatus")))
            Assert.Equal(2, Filas("select * from detallecuo where idcuota = @id", "@id", folio).Count)

            ' The printout names CuoReport1.rpt and passes the folio as @idCuota, on a second line
            ' after vbLf.
            Assert.Equal({"Report: CuoReport1.rpt" & vbLf & "@idCuota = " & folio}, Mensajes(Sub() ventana.btnimpresion.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ItsMenuOpensEditarCuotaAndPagarCuotas()
        ' Using disposes only the cuotas window, so the two windows opened from its menu are
        ' closed by hand. Single also fails the test unless exactly one of each is open.
        Using ventana = DesdeMenu(Of lornevo.cuotas)("Nueva Cuota")
            ventana.EditarOCancelarCuotasImpresasToolStripMenuItem.PerformClick()
            ventana.PagarCuotasToolStripMenuItem.PerformClick()
            Application.OpenForms.OfType(Of lornevo.cuotased)().Single().Close()
            Application.OpenForms.OfType(Of lornevo.PagoCuota)().Single().Close()
        End Using
    End Sub
End Class
