Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports System.Threading
Imports System.Globalization
Public Class cuotased
    Dim consulta As String
    ''' <summary>
    ''' Set once in the Load handler. Every handler below builds its own connections from this
    ''' string, so the form must finish loading before any button is used.
    ''' </summary>
    Dim conexion As String
    ''' <summary>
    ''' Reused for each of the lookup fills in the Load handler. Each fill gets a new adapter and a
    ''' new DataSet, so every combo box is bound to its own table.
    ''' </summary>
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte As Object
    ''' <summary>
    ''' Used for the insert, update and delete calls. In Button7_Click and
    ''' txtdescrip_SelectedIndexChanged, a local SqlConnection also named cone hides this field.
    ''' </summary>
    Private cone As New propiedades

    Private Sub cuotased_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the es-MX culture on the UI thread makes later culture-aware formatting and
        ' parsing on this form follow Mexican conventions, such as total.ToString("$#,##0.00").
        System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")


        cone.conectar()
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from empresa"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        ' The adapter was built from a connection string, so Fill opens and closes its own
        ' connection.
        Adatador.Fill(data)

        ' The combo box shows and returns idempresa, so its Text is the company id. Button7 writes
        ' that text and Button1 sends it as @idempresa.
        txtempresa.DataSource = data.Tables(0)
        txtempresa.DisplayMember = "idempresa"
        txtempresa.ValueMember = "idempresa"

        consulta = "select * from conseptosc"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)

        ' The combo box shows descripcion. Picking an item runs txtdescrip_SelectedIndexChanged,
        ' which looks up that concept's id and price by the description text.
        txtdescrip.DataSource = data.Tables(0)
        txtdescrip.DisplayMember = "descripcion"
        txtdescrip.ValueMember = "descripcion"


        consulta = "select * from coordinacion"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)

        txtidcoor.DataSource = data.Tables(0)
        txtidcoor.DisplayMember = "idcoordinacion"
        txtidcoor.ValueMember = "idcoordinacion"

        consulta = "select * from estatus"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)

        cbostatus.DataSource = data.Tables(0)
        cbostatus.DisplayMember = "nomstatus"
        cbostatus.ValueMember = "idstatus"

        ' At this point consulta still holds the estatus query, so this refills cbostatus from the
        ' same table and binds it again.
        Adatador = New SqlClient.SqlDataAdapter(consulta, conexion)
        data = New DataSet

        Adatador.Fill(data)

        cbostatus.DataSource = data.Tables(0)

    End Sub


    ''' <summary>
    ''' Loads one cuota by the id typed in Txtidfac. The steps must run in this order because the
    ''' company and coordination lookups key on txtempresa.Text and txtidcoor.Text, which the cuota
    ''' header query sets first.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim cone As New SqlConnection
        cone.ConnectionString = conexion
        ' Formats the sum with CONVERT style 1 on MONEY, which adds thousands separators and two
        ' decimals. For example, totals of 1000 and 234.5 give "$1,234.50". Because this is an
        ' aggregate with no GROUP BY, the query returns a row even when no cuota matches.
        Dim da As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(totalc) AS MONEY), 1) from cuota where idcuota = @idcuota and idstatus = 1", cone)
        da.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        Dim ds As New DataSet
        Dim da2 As SqlDataAdapter
        Dim ds2 As DataSet


        da.Fill(ds, "datos")
        If ds.Tables("datos").Rows.Count > 0 Then
            txttotales.Text = ds.Tables("datos").Rows(0)(0).ToString
        Else
            MessageBox.Show("LA CUOTA NO EXISTE O ES UNA CUOTA CANCELADA, PAGADA")
            txtempresa.Text = " "
            txtidcoor.Text = ""
            Txtidestatus.Text = ""
            txttotales.Text = ""
            txtfexha.Text = ""
            CantidadletrasTextBox.Text = ""
        End If

        cone.ConnectionString = conexion
        ' Columns are read by position: 1 to txtempresa, 2 to txtidcoor, 3 to the date picker, 5
        ' to CantidadletrasTextBox and 6 to Txtidestatus. Changing the column order of cuota
        ' changes what each field receives.
        da2 = New SqlDataAdapter("select * from cuota where idcuota = @idcuota and idstatus = 1", cone)
        da2.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        ds2 = New DataSet

        da2.Fill(ds2, "datos")


        If ds2.Tables("datos").Rows.Count > 0 Then
            txtempresa.Text = ds2.Tables("datos").Rows(0)(1).ToString
            txtidcoor.Text = ds2.Tables("datos").Rows(0)(2).ToString
            Txtidestatus.Text = ds2.Tables("datos").Rows(0)(6).ToString
            ' The raw column value is assigned directly to the date picker's Value, so column 3
            ' must hold a date.
            txtfexha.Value = ds2.Tables("datos").Rows(0)(3)
            CantidadletrasTextBox.Text = ds2.Tables("datos").Rows(0)(5).ToString
        Else
            MessageBox.Show("LA CUOTA NO EXISTE O ES UNA FACTURA CANCELADA, PAGADA ")
            txtempresa.Text = " "
            txtidcoor.Text = ""
            Txtidestatus.Text = ""
            txtfexha.Text = ""
            CantidadletrasTextBox.Text = ""
        End If

        cone.ConnectionString = conexion
        Dim da3 As New SqlDataAdapter("select * from empresa where idempresa = @idempresa", cone)
        ' Uses the company id just written from the cuota row. When no cuota was found, that text
        ' is " ", which matches no company, and the fields below are cleared.
        da3.SelectCommand.Parameters.AddWithValue("@idempresa", txtempresa.Text)
        Dim ds3 As New DataSet


        da3.Fill(ds3, "datos")


        If ds3.Tables("datos").Rows.Count > 0 Then
            ' Company fields are read by position 1 through 5 of the empresa row.
            txtrazon1.Text = ds3.Tables("datos").Rows(0)(2).ToString
            txtnombree.Text = ds3.Tables("datos").Rows(0)(1).ToString
            txtdireccion.Text = ds3.Tables("datos").Rows(0)(4).ToString
            txtestado.Text = ds3.Tables("datos").Rows(0)(3).ToString
            TextTelefono.Text = ds3.Tables("datos").Rows(0)(5).ToString
        Else
            txtrazon1.Text = ""
            txtnombree.Text = ""
            txtdireccion.Text = ""
            txtestado.Text = ""
            TextTelefono.Text = ""
        End If

        cone.ConnectionString = conexion
        Dim da5 As New SqlDataAdapter("select * from coordinacion where idcoordinacion = @idcoordinacion", cone)
        da5.SelectCommand.Parameters.AddWithValue("@idcoordinacion", txtidcoor.Text)
        Dim ds5 As New DataSet


        da5.Fill(ds5, "datosco")

        If ds5.Tables("datosco").Rows.Count > 0 Then
            txtnombrecor.Text = ds5.Tables("datosco").Rows(0)(1).ToString
        Else
            txtnombrecor.Text = " "
        End If
        cone.ConnectionString = conexion


        ' Joins the detail lines to their concept descriptions. The lines are returned only while
        ' the cuota's status is 1.
        Dim da7 As New SqlDataAdapter("select d.idconseptos, d.fecha, d.precio,c.descripcion 
                from   detallecuo d inner join [cuota]f
                on d.idcuota = f.idcuota inner join conseptosc c
                on d.idconseptos= c.idconseptos where f.idcuota = @idcuota and f.idstatus = 1", cone)
        da7.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)

        Dim ds7 As New DataSet

        ' The named table is added first and then filled directly, so the grid is bound to a table
        ' called detallecuo.
        ds7.Tables.Add("detallecuo")
        da7.Fill(ds7.Tables("detallecuo"))

        DataGridView1.DataSource = ds7.Tables("detallecuo")


    End Sub

    ''' <summary>
    ''' Adds one concept line to the cuota, then reloads the grid and recomputes the total from the
    ''' grid rows.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim pase As Boolean

        Dim cone100 As New SqlConnection
        cone100.ConnectionString = conexion
        Dim da100 As New SqlDataAdapter("Select * from cuota where idcuota = @idcuota and idstatus = 1", cone100)
        da100.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        Dim ds100 As New DataSet
        Dim insertar As String
        Dim idcuotaIns As Long
        ' The insert runs only when the id parses as a Long. The grid reload and total below run
        ' either way.
        If Long.TryParse(Txtidfac.Text, idcuotaIns) Then
            insertar = "insert into detallecuo (idcuota,  idconseptos , fecha , precio) values 
(@idcuota,@idconseptos,@fecha,@precio)"
            ' The concept id and price come from txtconceptos and txtprecio, which
            ' txtdescrip_SelectedIndexChanged fills. The date is sent as yyyy-MM-dd text.
            pase = cone.insertarfac(insertar, New SqlParameter("@idcuota", idcuotaIns), New SqlParameter("@idconseptos", txtconceptos.Text),
                                    New SqlParameter("@fecha", txtfexha.Value.ToString("yyyy-MM-dd")), New SqlParameter("@precio", txtprecio.Text))
        End If
        da100.Fill(ds100, "datos")

        cone100.ConnectionString = conexion
        Dim da104 As New SqlDataAdapter("select d.idconseptos, d.fecha, d.precio,c.descripcion 
                from   detallecuo d inner join [cuota]f
                on d.idcuota = f.idcuota inner join conseptosc c
                on d.idconseptos= c.idconseptos where f.idcuota = @idcuota and f.idstatus = 1", cone100)
        da104.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)

        Dim ds104 As New DataSet

        ds104.Tables.Add("detallecuo")
        da104.Fill(ds104.Tables("detallecuo"))

        DataGridView1.DataSource = ds104.Tables("detallecuo")

        ' Adds up column 2 (precio) of each grid row using Val, which reads leading digits with
        ' '.' as the decimal mark whatever the culture. For example, prices 150 and 99.5 give
        ' 249.5, shown as "$249.50".
        Dim total As Double = 0
        For Each r As DataGridViewRow In DataGridView1.Rows
            total = total + Val(r.Cells(2).Value)

        Next
        txttotales.Text = total.ToString("$#,##0.00")
        ' The formatted text, including "$" and commas, is what is passed to aletras.letras.
        CantidadletrasTextBox.Text = aletras.letras(txttotales.Text)

    End Sub

    ''' <summary>
    ''' Writes the header fields shown on the form back to the cuota row. The SET clause uses named
    ''' parameters, and the WHERE clause is built from the parsed Long, so only digits are
    ''' concatenated into it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim pase8 As Boolean
        Dim cu As String
            Dim cuentacrocc As String = "65502110567"
            cu = "idempresa =@idempresa,idcoordinacion=@idcoordinacion,fechac=@fechac,totalc=@totalc,cantidadletrac=@cantidadletrac,idstatus=@idstatus,cuentacrocc=@cuentacrocc"
            Dim idcuotaAct As Long
            ' If the id does not parse, pase8 stays False and the error message below is shown.
            If Long.TryParse(Txtidfac.Text, idcuotaAct) Then
                pase8 = cone.Actualizar("cuota", cu, "idcuota =" & idcuotaAct.ToString(CultureInfo.InvariantCulture),
                                        New SqlParameter("@idempresa", txtempresa.Text), New SqlParameter("@idcoordinacion", txtidcoor.Text),
                                        New SqlParameter("@fechac", txtfexha.Value.ToString("yyyy-MM-dd")), New SqlParameter("@totalc", txttotales.Text),
                                        New SqlParameter("@cantidadletrac", CantidadletrasTextBox.Text), New SqlParameter("@idstatus", Txtidestatus.Text),
                                        New SqlParameter("@cuentacrocc", cuentacrocc))
            End If

            If pase8 Then
                MessageBox.Show("SE GENERARON CAMBIOS A LA CUOTA")

            Else
                MessageBox.Show("error al cancelar cuota")
            End If


    End Sub

    ''' <summary>
    ''' Deletes every detail line of the cuota, then reloads the grid and recomputes the total.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim cone100 As New SqlConnection
        cone100.ConnectionString = conexion
        Dim da100 As New SqlDataAdapter("Select * from cuota where idcuota = @idcuota and idstatus = 1", cone100)
        da100.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        Dim ds100 As New DataSet
        Dim pase20 As Boolean
        Dim idcuotaEli As Long
        If Long.TryParse(Txtidfac.Text, idcuotaEli) Then
            ' The WHERE clause is built from the parsed Long, so only digits reach the SQL text.
            ' If parsing fails, nothing is deleted and no message appears.
            pase20 = cone.Eliminar("detallecuo", "idcuota =" & idcuotaEli.ToString(CultureInfo.InvariantCulture))
        End If
            If pase20 Then
                MessageBox.Show("SE ELIMINARON LOS DETALLES A LA CUOTA")
            End If
        da100.Fill(ds100, "datos")

        cone100.ConnectionString = conexion
        Dim da104 As New SqlDataAdapter("select d.idconseptos, d.fecha, d.precio,c.descripcion 
                from   detallecuo d inner join [cuota]f
                on d.idcuota = f.idcuota inner join conseptosc c
                on d.idconseptos= c.idconseptos where f.idcuota = @idcuota and f.idstatus = 1", cone100)
        da104.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)

        Dim ds104 As New DataSet


        ds104.Tables.Add("detallecuo")
        da104.Fill(ds104.Tables("detallecuo"))

        DataGridView1.DataSource = ds104.Tables("detallecuo")

        Dim total As Double = 0
        For Each r As DataGridViewRow In DataGridView1.Rows
            total = total + Val(r.Cells(2).Value)

        Next
        ' When no lines remain, the grid has no data rows and the total becomes "$0.00".
        txttotales.Text = total.ToString("$#,##0.00")
        CantidadletrasTextBox.Text = aletras.letras(txttotales.Text)
    End Sub

    ''' <summary>
    ''' Opens the cuota report as a modal dialog. The id must parse as Integer, so text that only
    ''' fits a Long exits here silently, although the other handlers accept it.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim idcuota As Integer
        If Not Integer.TryParse(Txtidfac.Text, idcuota) Then Exit Sub
        Dim rep As New frmreporCuotas
        rep.idcuotas = idcuota
        rep.ShowDialog()
        ' ShowDialog returns only after the report closes, so disposing here releases the form
        ' once the user is done with it.
        rep.Dispose()

    End Sub

    ''' <summary>
    ''' Sets the status that Button1 saves: "1003" when the box is checked and 1 (converted to "1")
    ''' when it is not. Every lookup on this form filters on idstatus = 1, so a cuota saved with
    ''' 1003 no longer loads here.
    ''' </summary>
    Private Sub CancelarBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CancelarBox1.CheckedChanged
        If (CancelarBox1.Checked) Then
            Txtidestatus.Text = "1003"
        Else
            Txtidestatus.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' Looks up the chosen concept by its description text. If several concepts share a
    ''' description, the first returned row wins.
    ''' </summary>
    Private Sub txtdescrip_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtdescrip.SelectedIndexChanged
        Dim cone As New SqlConnection
        cone.ConnectionString = conexion
        Dim da As New SqlDataAdapter("select * from conseptosc where descripcion = @descripcion", cone)
        da.SelectCommand.Parameters.AddWithValue("@descripcion", txtdescrip.Text)
        Dim ds As New DataSet

        da.Fill(ds, "datosc")

        If ds.Tables("datosc").Rows.Count > 0 Then
            ' Column 2 gives the price and column 0 the concept id. Button5 inserts both of these
            ' as the new detail line.
            txtprecio.Text = ds.Tables("datosc").Rows(0)(2).ToString

            txtconceptos.Text = ds.Tables("datosc").Rows(0)(0).ToString
        End If


    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

        ' Shows the ListadoImpresaC default form instance without blocking this form.
        ListadoImpresaC.Show()
    End Sub


End Class
