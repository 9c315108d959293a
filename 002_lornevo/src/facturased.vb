' Invoice editing form. On load it fills combo boxes from the empresa, conseptos, coordinacion and
' estatus tables. A lookup by invoice number then fills the header, the company and coordination
' details and a grid of concept lines. Lines can be added or all deleted, each time reloading the
' grid and recomputing the total and its wording via aletras.letras, and the header can be written
' back with an update. Every invoice read filters on idstatus = 1, so an invoice saved with
' another status disappears from lookups and the grid. All handlers read the conexion string that
' Load assigns.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading

Public Class facturased
    ''' <summary>
    ''' Holds the most recent query text used by Load; other handlers build their SQL inline.
    ''' </summary>
    Dim consulta As String
    Dim conexion As String
    ''' <summary>
    ''' Reassigned for each lookup table in Load, so after Load it refers only to the last adapter
    ''' created there.
    ''' </summary>
    Public Adatador As SqlDataAdapter
    Private data As DataSet
    Public miReporte As Object
    Dim cone As New propiedades

    ''' <summary>
    ''' Opens a fresh connection per call, binds the given parameters and returns True only when at
    ''' least one row was affected. An SqlException is caught and turned into False, so callers
    ''' cannot tell a database error from a statement that matched no rows. Other exception types
    ''' still propagate. Each SqlParameter can belong to only one command's collection, which is why
    ''' callers build new ones on every call.
    ''' </summary>
    Private Function EjecutarComando(sql As String, ParamArray parametros() As SqlParameter) As Boolean
        Try
            Using conn As New SqlConnection(conexion)
                Using cmd As New SqlCommand(sql, conn)
                    cmd.Parameters.AddRange(parametros)
                    conn.Open()
                    ' ExecuteNonQuery returns the affected row count, so, for example, deleting
                    ' lines from an invoice that has none returns 0 and the method reports False.
                    Return cmd.ExecuteNonQuery() > 0
                End Using
            End Using
        Catch ex As SqlException
            Return False
        End Try
    End Function

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub


    Private Sub facturased_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Sets the culture for the UI thread before any formatting happens. The later "$#,##0.00"
        ' formats use es-MX separators, so 1234.5 is shown as "$1,234.50".
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")

        cone.conectar()

        ' Every other handler reads this field, so it must be set before any of them runs.
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"

        consulta = "select * from empresa"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        Adatador.Fill(data)
        ' The combo shows and returns idempresa, so txtempresa.Text holds the company id that the
        ' invoice lookup and the update pass on as @idempresa.
        Me.txtempresa.DataSource = data.Tables(0)
        Me.txtempresa.DisplayMember = "idempresa"
        Me.txtempresa.ValueMember = "idempresa"

        consulta = "select * from conseptos"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        Adatador.Fill(data)
        Me.txtdescrip.DataSource = data.Tables(0)
        Me.txtdescrip.DisplayMember = "descripcion"
        ' Value and display are both descripcion, so the selection handler for this combo has to
        ' look up the concept again by its description text.
        Me.txtdescrip.ValueMember = "descripcion"

        consulta = "select * from coordinacion"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        Adatador.Fill(data)
        Me.txtidcoor.DataSource = data.Tables(0)
        Me.txtidcoor.DisplayMember = "idcoordinacion"
        Me.txtidcoor.ValueMember = "idcoordinacion"

        consulta = "select * from estatus"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        Adatador.Fill(data)
        Me.cbostatus.DataSource = data.Tables(0)
        Me.cbostatus.DisplayMember = "nomstatus"
        ' Displays the status name while the value is idstatus; the selection handler copies the
        ' id into Txtidestatus by looking up the name.
        Me.cbostatus.ValueMember = "idstatus"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        Adatador.Fill(data)
        Me.cbostatus.DataSource = data.Tables(0)

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtfexha_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Adds one concept line to the current invoice, then reloads the grid and recomputes the
    ''' total. The grid is reloaded even when the insert fails, after its message. A line added to
    ''' an invoice whose status is not 1 is stored but not listed.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim conn As New SqlConnection
        conn.ConnectionString = conexion
        Dim comando As New SqlDataAdapter("Select * from facturas where idfacturas =@idfac and idstatus = 1", conn)
        comando.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
        Dim registros As New DataSet
        Dim cantidadr As Double

        Dim insertar As String = "insert into detallefac (idfacturas,idconseptos, fecha ,precio) values 
(@idfac,@idconseptos,@fecha,@precio)"

        ' The date is passed as yyyy-MM-dd text, so it does not depend on the es-MX culture set in
        ' Load. The concept id and price come from the text boxes that the description selection
        ' fills.
        If (EjecutarComando(insertar,
                New SqlParameter("@idfac", Txtidfac.Text),
                New SqlParameter("@idconseptos", txtconceptos.Text),
                New SqlParameter("@fecha", txtfexha.Value.ToString("yyyy-MM-dd")),
                New SqlParameter("@precio", txtprecio.Text))) Then
        Else
            MessageBox.Show("Error al ingresar Datos")
        End If
        comando.Fill(registros, "datos")
        conn.ConnectionString = conexion

        ' Column order here fixes the grid layout: idconseptos, fecha, precio, descripcion. The
        ' total loop below relies on precio being cell index 2.
        Dim comando1 As New SqlDataAdapter("select d.idconseptos, d.fecha, d.precio,c.descripcion 
                from   detallefac d inner join [facturas]f
                on d.idfacturas = f.idfacturas inner join conseptos c
                on d.idconseptos= c.idconseptos where f.idfacturas =@idfac and f.idstatus = 1", conn)
        comando1.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)

        Dim registros1 As New DataSet

        ' The table is created by name before Fill, so the adapter fills that exact table and the
        ' grid binds to it.
        registros1.Tables.Add("detallefac")
        comando1.Fill(registros1.Tables("detallefac"))
        DataGridView1.DataSource = (registros1.Tables("detallefac"))

        cantidadr = 0
        ' Totals the grid rather than the table. For example, lines of 100 and 250.5 add up to
        ' 350.5, which is shown as "$350.50".
        For Each row As DataGridViewRow In DataGridView1.Rows
            cantidadr += Val(row.Cells(2).Value)
        Next
        txttotales.Text = cantidadr.ToString("$#,##0.00")

        ' The words are produced from the formatted text, including its "$" and group commas, not
        ' from the numeric sum.
        CantidadletrasTextBox.Text = aletras.letras(txttotales.Text)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

        Dim conn As New SqlConnection
        conn.ConnectionString = conexion

        ' Looks up the company by razonsem using whatever is typed in txtempresa, then overwrites
        ' txtempresa with the row's first column.
        Dim comando As New SqlDataAdapter("select * from empresa where razonsem =@razon", conn)
        comando.SelectCommand.Parameters.AddWithValue("@razon", txtempresa.Text)
        Dim registros As New DataSet

        comando.Fill(registros, "datos")

        If registros.Tables("datos").Rows.Count > 0 Then
            ' Columns are read by position from select *, so a change to the empresa column order
            ' would shift every field. The same mapping is used in the invoice lookup.
            txtempresa.Text = registros.Tables("datos").Rows(0)(0).ToString
            txtrazon1.Text = registros.Tables("datos").Rows(0)(2).ToString
            txtnombree.Text = registros.Tables("datos").Rows(0)(1).ToString
            txtdireccion.Text = registros.Tables("datos").Rows(0)(4).ToString
            txtestado.Text = registros.Tables("datos").Rows(0)(3).ToString
            TextTelefono.Text = registros.Tables("datos").Rows(0)(5).ToString

        Else
            MsgBox("LA EMPRESA QUE BUSCA NO EXISTE, O NO LO A AGREGADO FAVOR DE DARLA DE ALTA")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtcempresa_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txttotales_TextChanged(sender As Object, e As EventArgs) Handles txttotales.TextChanged

    End Sub

    Private Sub IdestatusComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtrazon_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtnombree_TextChanged(sender As Object, e As EventArgs) Handles txtnombree.TextChanged

    End Sub

    Private Sub txtrazon_SelectedIndexChanged_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtnombrecor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtnombrecor.SelectedIndexChanged

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub cbostatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbostatus.SelectedIndexChanged
        Dim conn As New SqlConnection
        conn.ConnectionString = conexion
        ' Resolves the selected status name to its row; when names repeat, only the first match is
        ' used.
        Dim comando As New SqlDataAdapter("Select * from estatus where nomstatus =@nomstatus", conn)
        comando.SelectCommand.Parameters.AddWithValue("@nomstatus", cbostatus.Text.ToString)
        Dim registros As New DataSet

        comando.Fill(registros, "datos")

        ' When no row matches, Txtidestatus keeps its previous value.
        If registros.Tables("datos").Rows.Count > 0 Then
            Txtidestatus.Text = registros.Tables("datos").Rows(0)(0).ToString
        End If


    End Sub

    Private Sub txtdescrip_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtempresa_TextChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub IdfacturasTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ArchivoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchivoToolStripMenuItem.Click

    End Sub

    Private Sub BUSCARFACTURASToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BUSCARFACTURASToolStripMenuItem.Click

    End Sub

    Private Sub IrASecciónToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IrASecciónToolStripMenuItem.Click
        ' Hides the form rather than closing it, so its fields and grid keep their contents if the
        ' form is shown again.
        Me.Hide()
        seccion.Show()
    End Sub


    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        Dim conn As New SqlConnection
        conn.ConnectionString = conexion
        Dim comando As New SqlDataAdapter("Select * from 
facturas where idfacturas =@idfac and idstatus = 1", conn)
        comando.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)

        Dim registros As New DataSet
        Dim consultaor3 As String
        'Eliminar detalles de factura

        consultaor3 = "'delete from detallefac where idfacturas =" & Txtidfac.Text & "'"
        ' Deletes every line of the invoice whatever its status. The message appears only when at
        ' least one line was removed; otherwise nothing is shown.
        If (EjecutarComando("delete from detallefac where idfacturas =@idfac",
                New SqlParameter("@idfac", Txtidfac.Text))) Then

            MessageBox.Show("SE ELIMINARON LOS DETALLES A LA FACTUARA")

        End If

        comando.Fill(registros, "datos")

        conn.ConnectionString = conexion

        ' Same reload as after an insert, so the grid and the total reflect the deletion. The new
        ' total reaches the facturas row only when the header is saved.
        Dim comando1 As New SqlDataAdapter("Select d.idconseptos, d.fecha, d.precio, c.descripcion 
                From   detallefac d inner join [facturas]f
                on d.idfacturas = f.idfacturas inner join conseptos c
                on d.idconseptos= c.idconseptos where f.idfacturas =@idfac and f.idstatus = 1", conn)
        comando1.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)

        Dim registros1 As New DataSet

        registros1.Tables.Add("detallefac")
        comando1.Fill(registros1.Tables("detallefac"))
        DataGridView1.DataSource = (registros1.Tables("detallefac"))

        Dim cantidadr As Double
        cantidadr = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            cantidadr += Val(row.Cells(2).Value)
        Next
        txttotales.Text = cantidadr.ToString("$#,##0.00")

        CantidadletrasTextBox.Text = aletras.letras(txttotales.Text)

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtnombrecor_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtconceptos_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Dim conn As New SqlConnection
        conn.ConnectionString = conexion
        ' An aggregate without GROUP BY returns one row even when nothing matches. For an unknown
        ' or cancelled number the total comes back empty. The not-found message, and the clearing
        ' of the fields, come from the second query. CONVERT style 1 on MONEY adds thousands
        ' commas and two decimals, so 1234.5 gives "$1,234.50".
        Dim comando As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(total) AS MONEY), 1) from facturas where idfacturas =@idfac and idstatus = 1", conn)
        comando.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
        Dim registros As New DataSet

        comando.Fill(registros, "datos")

        If registros.Tables("datos").Rows.Count > 0 Then
            txttotales.Text = registros.Tables("datos").Rows(0)(0).ToString
        Else
            MessageBox.Show("LA FACTURA NO EXISTE O ES UNA FACTURA CANCELADA")
            txtempresa.Text = " "
            txtidcoor.Text = ""
            Txtidestatus.Text = ""
            txttotales.Text = ""
            txtfexha.Text = ""
            CantidadletrasTextBox.Text = ""
        End If

        conn.ConnectionString = conexion
        ' Reads the header by column position: 1 idempresa, 2 idcoordinacion, 3 fecha, 5
        ' cantidadletra, 6 idstatus. The total shown comes from the first query instead.
        Dim comando1 As New SqlDataAdapter("select * from facturas where idfacturas = @idfac and idstatus = 1", conn)
        comando1.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)

        Dim registros1 As New DataSet
        comando1.Fill(registros1, "datos")

        If registros1.Tables("datos").Rows.Count > 0 Then
            txtempresa.Text = registros1.Tables("datos").Rows(0)(1).ToString
            txtidcoor.Text = registros1.Tables("datos").Rows(0)(2).ToString
            Txtidestatus.Text = registros1.Tables("datos").Rows(0)(6).ToString
            ' Assigned straight to the picker's Value, so the fecha column must hold a date for an
            ' invoice that is found.
            txtfexha.Value = registros1.Tables("datos").Rows(0)(3)
            CantidadletrasTextBox.Text = registros1.Tables("datos").Rows(0)(5).ToString
        Else
            MessageBox.Show("LA FACTURA NO EXISTE O ES UNA FACTURA CANCELADA")
            txtempresa.Text = " "
            txtidcoor.Text = ""
            Txtidestatus.Text = ""
            txtfexha.Text = ""
            CantidadletrasTextBox.Text = ""

        End If

        conn.ConnectionString = conexion
        ' Uses the company id just placed in txtempresa. On a miss that text is a single space,
        ' which matches no row, so the company fields are cleared.
        Dim comando2 As New SqlDataAdapter("select * from empresa where idempresa =@idempresa", conn)
        comando2.SelectCommand.Parameters.AddWithValue("@idempresa", txtempresa.Text)
        Dim registros2 As New DataSet

        comando2.Fill(registros2, "datos")

        If registros2.Tables("datos").Rows.Count > 0 Then
            txtrazon1.Text = registros2.Tables("datos").Rows(0)(2).ToString
            txtnombree.Text = registros2.Tables("datos").Rows(0)(1).ToString
            txtdireccion.Text = registros2.Tables("datos").Rows(0)(4).ToString
            txtestado.Text = registros2.Tables("datos").Rows(0)(3).ToString
            TextTelefono.Text = registros2.Tables("datos").Rows(0)(5).ToString

        Else
            txtrazon1.Text = ""
            txtnombree.Text = ""
            txtdireccion.Text = ""
            txtestado.Text = ""
            TextTelefono.Text = ""
        End If

        conn.ConnectionString = conexion
        ' Same pattern for coordination: an empty id from a missed invoice leaves the name as a
        ' single space.
        Dim comando3 As New SqlDataAdapter("select * from coordinacion where idcoordinacion =@idcoordinacion", conn)
        comando3.SelectCommand.Parameters.AddWithValue("@idcoordinacion", txtidcoor.Text)
        Dim registros3 As New DataSet

        comando3.Fill(registros3, "datosco")

        If registros3.Tables("datosco").Rows.Count > 0 Then
            txtnombrecor.Text = registros3.Tables("datosco").Rows(0)(1).ToString
        Else
            txtnombrecor.Text = " "
        End If

        conn.ConnectionString = conexion
        ' Reloads the line grid without recomputing the total, so the displayed total is the
        ' stored one and can differ from the sum of the lines until a line is added or deleted.
        Dim comando4 As New SqlDataAdapter("select d.idconseptos, d.fecha, d.precio,c.descripcion 
                from   detallefac d inner join [facturas]f
                on d.idfacturas = f.idfacturas inner join conseptos c
                on d.idconseptos= c.idconseptos where f.idfacturas =@idfac and f.idstatus = 1", conn)
        comando4.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
        Dim registros4 As New DataSet

        registros4.Tables.Add("detallefac")
        comando4.Fill(registros4.Tables("detallefac"))
        DataGridView1.DataSource = (registros4.Tables("detallefac"))

    End Sub

    Private Sub txtempresa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtempresa.SelectedIndexChanged

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Txtidestatus_TextChanged(sender As Object, e As EventArgs) Handles Txtidestatus.TextChanged

    End Sub

    ''' <summary>
    ''' Only edits the status text. Nothing is written until the header is saved, and once an
    ''' invoice is saved with "1003" the idstatus = 1 filters stop finding it.
    ''' </summary>
    Private Sub CancelarBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CancelarBox1.CheckedChanged
        If CancelarBox1.Checked = True Then
            Txtidestatus.Text = "1003"
        Else
            ' The Integer 1 is converted to the text "1".
            Txtidestatus.Text = 1

        End If
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        ListadoImpresaf.Show()

    End Sub

    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click
        ' This fixed value is written to cuentacroc on every save.
        Dim cuentacro As String = "65502110567"
        Dim condiciones As String
        ' Overwrites every header column from the current controls, keyed by the invoice number.
        condiciones = "update facturas set idempresa =@idempresa,idcoordinacion=@idcoordinacion,fecha=@fecha,total=@total,cantidadletra=@cantidadletra,idstatus=@idstatus,cuentacroc=@cuentacroc where idfacturas =@idfac"

        ' The total is sent as the displayed text, for example "$1,234.50". The status is whatever
        ' Txtidestatus holds, set by the status combo or the cancel checkbox.
        If (EjecutarComando(condiciones,
                New SqlParameter("@idempresa", txtempresa.Text),
                New SqlParameter("@idcoordinacion", txtidcoor.Text),
                New SqlParameter("@fecha", txtfexha.Value.ToString("yyyy-MM-dd")),
                New SqlParameter("@total", txttotales.Text),
                New SqlParameter("@cantidadletra", CantidadletrasTextBox.Text),
                New SqlParameter("@idstatus", Txtidestatus.Text),
                New SqlParameter("@cuentacroc", cuentacro),
                New SqlParameter("@idfac", Txtidfac.Text))) Then

            MessageBox.Show("SE GENERARON CAMBIOS A LA FACTUR")


        Else
            ' Shown for any False result, including when no invoice with that number exists, not
            ' only for cancellations.
            MessageBox.Show("error al cancelar factura")

        End If


    End Sub

    Private Sub txtdescrip_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles txtdescrip.SelectedIndexChanged
        Dim conn As New SqlConnection
        conn.ConnectionString = conexion
        ' Finds the concept by its description; when descriptions repeat, the first row wins.
        Dim comando As New SqlDataAdapter("select * from conseptos where descripcion =@descripcion", conn)
        comando.SelectCommand.Parameters.AddWithValue("@descripcion", txtdescrip.Text)
        Dim registros As New DataSet

        comando.Fill(registros, "datosc")

        If registros.Tables("datosc").Rows.Count > 0 Then
            ' Column 2 goes to the price and column 0 to the concept id; these are the two values
            ' that the line insert reads.
            txtprecio.Text = registros.Tables("datosc").Rows(0)(2).ToString
            txtconceptos.Text = registros.Tables("datosc").Rows(0)(0).ToString
        End If
    End Sub

    ''' <summary>
    ''' With empty or non-numeric text no report form opens.
    ''' </summary>
    Private Sub Button2_Click_2(sender As Object, e As EventArgs) Handles Button2.Click
        Dim myform As New frmreporFacturas()
        Dim idfactura As Integer
        If Not Integer.TryParse(Txtidfac.Text, idfactura) Then Exit Sub
        ' The parsed number is handed to the report form, which is shown modally and disposed
        ' after it closes.
        myform.idrfacturas = idfactura
        myform.ShowDialog()
        myform.Dispose()

    End Sub

    Private Sub txtconceptos_TextChanged_1(sender As Object, e As EventArgs) Handles txtconceptos.TextChanged

    End Sub
End Class
