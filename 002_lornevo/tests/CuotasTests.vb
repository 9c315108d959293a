''' <summary>The Nueva Cuota window (cuotas).</summary>
Public Class CuotasTests
    Private Shared Function Textos(lista As ComboBox) As List(Of String)
        Return lista.Items.Cast(Of Object)().Select(Function(item) lista.GetItemText(item)).ToList()
    End Function

    <Fact>
    Public Sub OpensWithItsListsFilled()
        Dim empresa = Unico("Empresa")
        Dim concepto = Unico("Concepto")
        Ejecutar("insert into empresa (nombreem, razonsem, rfc) values (@n, @r, 'XAXX010101000')", "@n", empresa, "@r", empresa)
        Ejecutar("insert into conseptosc (descripcion, precio) values (@d, 150)", "@d", concepto)
        Ejecutar("insert into coordinacion (nombrec) values (@c)", "@c", Unico("Coordinacion"))
        Dim coordinacion = Filas("select max(idcoordinacion) from coordinacion")(0)(0).ToString()

        Using ventana As New lornevo.cuotas()
            ventana.Show()
            Assert.Contains(empresa, Textos(ventana.txtrazon))
            Assert.Contains(concepto, Textos(ventana.txtdescrip))
            Assert.Contains(coordinacion, Textos(ventana.txtidcoor))
            Assert.Equal({"PENDIENTE", "LIQUIDADA", "CANCELADA"}, Textos(ventana.cbostatus))
        End Using
    End Sub
End Class
