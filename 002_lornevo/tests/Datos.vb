Imports System.Data.SqlClient

''' <summary>Rows that the tests make for themselves, and windows opened from the main menu.</summary>
Friend Module Datos
    ''' <summary>Inserts a row and returns its new identity.</summary>
    Public Function Insertar(sql As String, ParamArray parametros() As Object) As Integer
        ' SCOPE_IDENTITY in the same batch returns the identity made by this insert, and
        ' ExecuteScalar reads it. If the insert makes no identity, the result is NULL and CInt of
        ' DBNull throws.
        Using conexionBd As New SqlConnection(Conexion), comando As New SqlCommand(sql & "; SELECT SCOPE_IDENTITY()", conexionBd)
            AgregarParametros(comando.Parameters, parametros)
            conexionBd.Open()
            Return CInt(comando.ExecuteScalar())
        End Using
    End Function

    Public Function NuevaEmpresa(razon As String) As Integer
        ' The fixed estado 'Puebla' is the value FacturasTests expects to see after choosing the
        ' company.
        Return Insertar("insert into empresa (nombreem, razonsem, estadoem, direccionem, telefonoem) values ('Nombre', @r, 'Puebla', 'Reforma 1', '2221234567')", "@r", razon)
    End Function

    Public Function NuevaCoordinacion(nombre As String) As Integer
        Return Insertar("insert into coordinacion (nombrec) values (@n)", "@n", nombre)
    End Function

    Public Function NuevoConcepto(tabla As String, descripcion As String, precio As Decimal) As Integer
        ' A table name cannot be passed as a parameter, so it is joined into the text. The
        ' description and price go as parameters.
        Return Insertar("insert into " & tabla & " (descripcion, precio) values (@d, @p)", "@d", descripcion, "@p", precio)
    End Function

    ''' <summary>An invoice (facturas) or a cuota (cuota) with one line per price, dated fecha.</summary>
    Public Function NuevoDocumento(tabla As String, empresa As Integer, coordinacion As Integer, fecha As Date,
                                   idstatus As Integer, ParamArray precios() As Decimal) As Integer
        ' Only the exact text "cuota" picks the cuota columns; any other table name uses the
        ' facturas columns.
        Dim cuota = tabla = "cuota"
        ' The stored total is the sum of the prices, so 1000 and 500.25 give 1500.25. The date is
        ' sent as yyyy-MM-dd text.
        Dim id = Insertar(If(cuota,
            "insert into cuota (idempresa, idcoordinacion, fechac, totalc, cantidadletrac, idstatus, cuentacrocc) values (@e, @c, @f, @t, 'letra', @s, '1')",
            "insert into facturas (idempresa, idcoordinacion, fecha, total, cantidadletra, idstatus, cuentacroc) values (@e, @c, @f, @t, 'letra', @s, '1')"),
            "@e", empresa, "@c", coordinacion, "@f", fecha.ToString("yyyy-MM-dd"), "@t", precios.Sum(), "@s", idstatus)
        ' One new concept, priced 1, serves every line. Each line's amount comes from precios, not
        ' from the concept.
        Dim concepto = NuevoConcepto(If(cuota, "conseptosc", "conseptos"), Unico("Concepto"), 1)
        For Each precio In precios
            Ejecutar(If(cuota, "insert into detallecuo (idcuota, idconseptos, fecha, precio) values (@id, @c, @f, @p)",
                                "insert into detallefac (idfacturas, idconseptos, fecha, precio) values (@id, @c, @f, @p)"),
                     "@id", id, "@c", concepto, "@f", fecha.ToString("yyyy-MM-dd"), "@p", precio)
        Next
        Return id
    End Function

    ''' <summary>Opens the main menu, clicks the item with this text and returns the window it shows.</summary>
    Public Function DesdeMenu(Of T As Form)(texto As String) As T
        ' The menu is disposed when Using ends, but the window it opened is expected to stay in
        ' OpenForms.
        Using menu As New lornevo.seccion()
            menu.Show()
            ' A breadth-first walk over the bar and all submenus stops at the first item whose
            ' text matches exactly.
            Dim pendientes As New Queue(Of ToolStripMenuItem)(menu.MenuStrip1.Items.OfType(Of ToolStripMenuItem)())
            While pendientes.Count > 0
                Dim elemento = pendientes.Dequeue()
                If elemento.Text = texto Then
                    ' Messages shown by the click are collected and thrown away.
                    Mensajes(Sub() elemento.PerformClick())
                    Exit While
                End If
                For Each hijo In elemento.DropDownItems.OfType(Of ToolStripMenuItem)()
                    pendientes.Enqueue(hijo)
                Next
            End While
        End Using
        ' Single throws when no T window is open, or when several are, for example when no menu
        ' text matched.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function
End Module
