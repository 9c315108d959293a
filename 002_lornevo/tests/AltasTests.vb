''' <summary>
''' The maintenance windows: each adds, finds, edits and deletes a row of its table, and says so
''' when BUSCAR finds nothing.
''' </summary>
Public Class AltasTests
    ''' <summary>
    ''' Ciclo drives one maintenance window through add, clear, find, edit, delete and a final find,
    ''' against the database the windows query.
    ''' </summary>
    Private Shared Sub Ciclo(ventana As Form, tabla As String, clave As String, campos As Dictionary(Of String, String),
                             noExiste As String, editado As String, eliminado As String)
        ventana.Show()
        ' Controls are searched by name through every nested container. A campos key such as
        ' "razonsem" finds the box txtrazonsem.
        Dim caja = Function(campo As String) ventana.Controls.Find("txt" & campo, True)(0)
        Dim boton = Function(nombre As String) CType(ventana.Controls.Find(nombre, True)(0), Button)
        Dim id = ventana.Controls.Find("idtext", True)(0)
        ' The first key holds a value unique to this run. Its column is how the test finds the id
        ' of the row it just added.
        Dim primero = campos.Keys.First()
        Dim valor = Unico("Alta")
        For Each campo In campos
            caja(campo.Key).Text = If(campo.Key = primero, valor, campo.Value)
        Next
        ' Adding must show exactly one message, the success text.
        Assert.Equal({"Se ha agregado Correctamente"}, Mensajes(Sub() boton("Button1").PerformClick()))
        Dim nuevo = CInt(Filas("select " & clave & " from " & tabla & " where " & primero & " = @v", "@v", valor)(0)(0))

        ' Clearing and then finding by the new id must refill the first box without any message.
        ' This shows the find reads the row back from the table.
        boton("Button2").PerformClick()
        Assert.Equal("", caja(primero).Text)
        id.Text = nuevo.ToString()
        Assert.Empty(Mensajes(Sub() boton("Button6").PerformClick()))
        Assert.Equal(valor, caja(primero).Text)

        Dim cambiado = Unico("Cambio")
        caja(primero).Text = cambiado
        ' After the edit, the stored column must hold the changed value, read straight from the
        ' table by the id.
        Assert.Equal({editado}, Mensajes(Sub() boton("Button3").PerformClick()))
        Assert.Equal(cambiado, Filas("select " & primero & " from " & tabla & " where " & clave & " = @id", "@id", nuevo)(0)(0))

        ' The delete message ends with the numeric id. A second find then has to report that the
        ' row no longer exists.
        Assert.Equal({eliminado & nuevo}, Mensajes(Sub() boton("Button5").PerformClick()))
        Assert.Equal({noExiste}, Mensajes(Sub() boton("Button6").PerformClick()))
        ventana.Dispose()
    End Sub

    <Fact>
    Public Sub AltaEmpresas()
        ' razonsem comes first, so it carries the unique value and is the column used to find the
        ' id. nombreem and rfc take fixed texts.
        Ciclo(New lornevo.AltaEmpresas(), "empresa", "idempresa",
              New Dictionary(Of String, String) From {{"razonsem", ""}, {"nombreem", "Nombre"}, {"rfc", "XAXX010101000"}},
              "LA EMPRESA NO EXISTE", "SE GENERARON CAMBIOS A LA EMPRESA", "SE ELIMINO LA EMPRESA ")
    End Sub

    <Fact>
    Public Sub AltaCoordinaciones()
        Ciclo(New lornevo.coordinaciones(), "coordinacion", "idcoordinacion",
              New Dictionary(Of String, String) From {{"nombrec", ""}},
              "LA COORDINACION NO EXISTE", "SE GENERARON CAMBIOS A LA COORDINACION", "SE ELIMINO LA COORDINACION ")
    End Sub

    <Fact>
    Public Sub AltaConceptosDeFacturas()
        ' conseptos gets a price in the "$" format, while conseptosc gets a plain "300". Both go
        ' to the server as box text.
        Ciclo(New lornevo.ConseptosFac(), "conseptos", "idconseptos",
              New Dictionary(Of String, String) From {{"descripcion", ""}, {"precio", "$1,200.00"}},
              "EL CONCEPTO NO EXISTE", "SE GENERARON CAMBIOS AL CONCEPTO", "SE ELIMINO EL CONCEPTO ")
    End Sub

    <Fact>
    Public Sub AltaConceptosDeCuotas()
        Ciclo(New lornevo.ConceptosCuo(), "conseptosc", "idconseptos",
              New Dictionary(Of String, String) From {{"descripcion", ""}, {"precio", "300"}},
              "EL CONCEPTO NO EXISTE", "SE GENERARON CAMBIOS AL CONCEPTO", "SE ELIMINO EL CONCEPTO ")
    End Sub
End Class
