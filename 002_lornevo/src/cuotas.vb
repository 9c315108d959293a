' A Windows form for building a cuota: a company, a coordinator, a status and a list of concept
' lines whose prices add up to a total, which is saved to SQL Server and can be printed. Load
' fills four lists from the facturasc database, and their SelectedIndexChanged handlers copy the
' matching row's columns into the text boxes. Adding or removing a grid line recomputes the total
' and its text in words. The save button writes the header through EjecutarComando, reads the
' highest idcuota into Txtidfac, then writes one detail row per grid line. Printing needs that
' saved id in Txtidfac.
Imports Microsoft.SqlServer
Imports System.Data
Imports System.Data.SqlClient
Imports System.EventArgs
Imports System.Object
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms
Imports System.Globalization
Public Class cuotas
    Dim consulta As String
    Dim conexion As String
    ''' <summary>
    ''' Public adapter that Load replaces for each of its four queries; after Load it holds the one
    ''' built for estatus.
    ''' </summary>
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte
    Dim cone As New propiedades

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub


    Private Sub cuotas_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The Mexican Spanish culture governs number formatting and parsing on this thread, so
        ' "$#,##0.00" writes 1234.5 as $1,234.50 and CDec reads prices with a decimal point.
        System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")


        cone.conectar()

        ' Set before any list is bound, because binding a DataSource raises SelectedIndexChanged
        ' and those handlers query through this string.
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"

        consulta = "select * from empresa"
        ' Each query gets a new adapter and DataSet, and the first table of each becomes a list
        ' source; the first three lists use the same column as display and value.
        Me.Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet

        Me.Adatador.Fill(data)
        txtrazon.DataSource = data.Tables(0)
        txtrazon.DisplayMember = "razonsem"
        txtrazon.ValueMember = "razonsem"


        consulta = "select * from conseptosc"
        Me.Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet

        Me.Adatador.Fill(data)

        txtdescrip.DataSource = data.Tables(0)
        txtdescrip.DisplayMember = "descripcion"
        txtdescrip.ValueMember = "descripcion"


        consulta = "select * from coordinacion"
        Me.Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet

        Me.Adatador.Fill(data)
        txtidcoor.DataSource = data.Tables(0)
        txtidcoor.DisplayMember = "idcoordinacion"
        txtidcoor.ValueMember = "idcoordinacion"

        consulta = "select * from estatus"
        Me.Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet

        Me.Adatador.Fill(data)
        ' Binding selects the first status, so its handler fills Txtidestatus before any cuota is
        ' saved. The insert depends on that value, so the list gets its members before its rows.
        cbostatus.DisplayMember = "nomstatus"
        cbostatus.ValueMember = "idstatus"
        cbostatus.DataSource = data.Tables(0)


    End Sub


    Private Function GetFacturascDataSet() As facturascDataSet
        Return FacturascDataSet
    End Function

    ''' <summary>
    ''' Runs one non-query statement on its own connection, which the Using blocks close even on
    ''' error. Any exception, from opening, the SQL or a parameter conversion, becomes False, so
    ''' callers learn only success or failure, not the cause.
    ''' </summary>
    Private Function EjecutarComando(sql As String, ParamArray parametros() As SqlParameter) As Boolean
        Try
            Using cnx As New SqlConnection(conexion)
                Using cmd As New SqlCommand(sql, cnx)
                    ' Callers build new SqlParameter objects each time, since one parameter cannot
                    ' belong to two commands' collections.
                    cmd.Parameters.AddRange(parametros)
                    cnx.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub txtfexha_TextChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick


    End Sub
    ''' <summary>
    ''' Writes the shown description and price back to the concept row whose id is in txtconceptos,
    ''' then adds that concept as a grid line and recomputes the total.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'EDITAR AL SISTEMA'

        Dim cn As New SqlConnection

        cn.ConnectionString = conexion
        Dim da As New SqlDataAdapter("select * from conseptosc", cn)
        Dim ds As New DataSet
        Dim actualizar As String
        actualizar = "update conseptosc set descripcion = @descripcion, precio = @precio where idconseptos = @idconseptos"
        If EjecutarComando(actualizar,
                           New SqlParameter("@descripcion", txtdescrip.Text),
                           New SqlParameter("@precio", txtprecio.Text),
                           New SqlParameter("@idconseptos", txtconceptos.Text)) Then
            Dim dc As New DataSet
        Else
            MessageBox.Show("error al cancelar factura")
        End If

        ' The line is added whatever the update returned. Its columns are id, date, description
        ' and price; the save loop reads them by name and the total reads index 3, so the grid's
        ' column order must match.
        DataGridView1.Rows.Add(txtconceptos.Text, txtfexha.Value.ToString("yyyy-MM-dd"), txtdescrip.Text, txtprecio.Text)
        Dim total As Double = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Val reads the leading number of the price text and ignores the culture, so lines of
            ' 12.75 and 100.00 give 112.75, shown as $112.75.
            total += (Val(row.Cells(3).Value()))
        Next

        txttotales.Text = total.ToString("$#,##0.00")
        ' aletras.letras receives the formatted total, dollar sign included, and its result is
        ' what the save stores as cantidadletrac.
        CantidadletrasTextBox.Text = aletras.letras(txttotales.Text)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        'Realizar busqueda de empresa para complementar con el alta de la empresa'
        Dim cn As New SqlConnection

        cn.ConnectionString = conexion
        Dim da As New SqlDataAdapter("select * from empresa where razonsem = @razonsem", cn)
        da.SelectCommand.Parameters.AddWithValue("@razonsem", txtrazon.Text)
        Dim ds As New DataSet
        da.Fill(ds, "datos")
        If ds.Tables("datos").Rows.Count > 0 Then

            ' Same column positions as in txtrazon_SelectedIndexChanged_1.
            txtempresa.Text = (ds.Tables("datos").Rows(0).Item(0).ToString())
            txtrazon.Text = (ds.Tables("datos").Rows(0).Item(2).ToString())
            txtnombree.Text = (ds.Tables("datos").Rows(0).Item(1).ToString())
            txtdireccion.Text = (ds.Tables("datos").Rows(0).Item(4).ToString())
            txtestado.Text = (ds.Tables("datos").Rows(0).Item(3).ToString())
            TextTelefono.Text = (ds.Tables("datos").Rows(0).Item(5).ToString())


        Else
            MsgBox("LA EMPRESA QUE BUSCA NO EXISTE, O NO LO A AGREGADO FAVOR DE DARLA DE ALTA")

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Looks up the coordinator by the id in txtidcoor and shows column 1, the name, or a message
    ''' when no row matches.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        'REALIZAR BUSQUEDA DE COORDINADORES PARA EXTRAER EL NOMBRE'
        Dim cn As New SqlConnection

        cn.ConnectionString = conexion
        Dim da As New SqlDataAdapter("select * from coordinacion where idcoordinacion = @idcoordinacion", cn)
        da.SelectCommand.Parameters.AddWithValue("@idcoordinacion", txtidcoor.Text)
        Dim ds As New DataSet
        da.Fill(ds, "datosco")
        If ds.Tables("datosco").Rows.Count > 0 Then
            txtnombrecor.Text = (ds.Tables("datosco").Rows(0).Item(1).ToString())

        Else
            MsgBox("EL Coordinador no Esta Dado de Alta")

        End If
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

    ''' <summary>
    ''' Runs on every selection change, including the one the binding in Load raises, so the first
    ''' company's data appears when the form opens.
    ''' </summary>
    Private Sub txtrazon_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles txtrazon.SelectedIndexChanged
        'Realizar busqueda de empresa para complementar con el alta de la empresa'
        Dim cn As New SqlConnection

        cn.ConnectionString = conexion
        Dim da As New SqlDataAdapter("select * from empresa where razonsem = @razonsem", cn)
        da.SelectCommand.Parameters.AddWithValue("@razonsem", txtrazon.Text)
        Dim ds As New DataSet
        da.Fill(ds, "datos")
        If ds.Tables("datos").Rows.Count > 0 Then

            ' Columns are read by position: 0 is the company id later saved as idempresa, then 1
            ' name, 2 razonsem, 3 state, 4 address, 5 phone. Reordering the empresa table's
            ' columns would shift these fields.
            txtempresa.Text = (ds.Tables("datos").Rows(0).Item(0).ToString())
            txtrazon.Text = (ds.Tables("datos").Rows(0).Item(2).ToString())
            txtnombree.Text = (ds.Tables("datos").Rows(0).Item(1).ToString())
            txtdireccion.Text = (ds.Tables("datos").Rows(0).Item(4).ToString())
            txtestado.Text = (ds.Tables("datos").Rows(0).Item(3).ToString())
            TextTelefono.Text = (ds.Tables("datos").Rows(0).Item(5).ToString())


        Else
            MsgBox("LA EMPRESA QUE BUSCA NO EXISTE, O NO LO A AGREGADO FAVOR DE DARLA DE ALTA")

        End If
    End Sub

    Private Sub txtidcoor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtidcoor.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Saves the cuota in two steps: the header through EjecutarComando, then the detail lines on a
    ''' second connection. The detail step runs only when the header insert returned True.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        'REALIZAR FACTURA'


        Dim cuentacrocc As String
        ' Fixed value passed as @cuentacrocc on every cuota header.
        Dim cuentacro As String = "12345678901"
        Dim cn As New SqlConnection("Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True")
        Dim consultaB As String
        Dim cmdb As New SqlCommand
        Dim dtrb As SqlDataReader

        Dim insertarfact As String
        insertarfact = "insert into cuota (idempresa,idcoordinacion, fechac,totalc,cantidadletrac,idstatus,cuentacrocc) values " & vbCrLf &
"(@idempresa,@idcoordinacion,@fechac,@totalc,@cantidadletrac,@idstatus,@cuentacrocc)"

            ' Every value goes in as form text, including the formatted total such as $112.75 and
            ' the status id left in Txtidestatus by cbostatus_SelectedIndexChanged. SQL Server
            ' converts them to the column types, and a failed conversion makes EjecutarComando
            ' return False.
            If EjecutarComando(insertarfact,
                               New SqlParameter("@idempresa", txtempresa.Text),
                               New SqlParameter("@idcoordinacion", txtidcoor.Text),
                               New SqlParameter("@fechac", txtfexha.Value.ToString("yyyy-MM-dd")),
                               New SqlParameter("@totalc", txttotales.Text),
                               New SqlParameter("@cantidadletrac", CantidadletrasTextBox.Text),
                               New SqlParameter("@idstatus", Txtidestatus.Text),
                               New SqlParameter("@cuentacrocc", cuentacro)) Then

                MessageBox.Show("Se ha Generado un Numero de Folio de la Cuota")
            cmdb.Connection = cn
                cn.Open()
                ' Treats the row with the highest idcuota as the one just inserted and keeps its
                ' first column in Txtidfac, which the detail rows use as their idcuota and
                ' btnimpresion uses to print.
                consultaB = "select * from cuota where idcuota= (SELECT MAX(idcuota) from cuota)"
                cmdb = New SqlCommand(consultaB, cn)
                dtrb = cmdb.ExecuteReader
                dtrb.Read()
                Txtidfac.Text = dtrb.Item(0)
                dtrb.Close()


            'INSERTAR DETALLES DE LA CUOTA'

            Dim cndetallefac As New SqlConnection("Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True")
            Dim cmd As New SqlCommand("insert into detallecuo (idcuota,idconseptos,fecha,precio) values( @IDCUOTA,@IDCONSEPTOSC,@FECHA,@PRECIO )", cndetallefac)
                cndetallefac.Open()

                Dim row As New DataGridViewRow

            Try
                ' Cells are read by column name, so the grid needs columns named IDCONSEPTOS,
                ' FECHA and PRECIO; FECHA holds the yyyy-MM-dd text that Button5 added.
                For Each row In DataGridView1.Rows()
                    ' The one command is reused for every line, so its parameters are cleared each
                    ' pass; adding the same names a second time would fail.
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@IDCUOTA", Txtidfac.Text)
                    cmd.Parameters.AddWithValue("@IDCONSEPTOSC", Convert.ToString(row.Cells("IDCONSEPTOS").Value))
                    cmd.Parameters.AddWithValue("@FECHA", Convert.ToString(row.Cells("FECHA").Value))
                    cmd.Parameters.AddWithValue("@PRECIO", Convert.ToString(row.Cells("PRECIO").Value))
                    cmd.ExecuteNonQuery()
                Next
                MessageBox.Show("Se ha Generado un Numero de Folio de la Cuota")
            Catch ex As Exception
                ' An exception on any line stops the loop. Lines inserted before it stay, because
                ' no transaction wraps them.
                MessageBox.Show("Error al ingresar Datos")
            Finally
                cndetallefac.Close()
            End Try

        Else : MessageBox.Show("Error al ingresar Datos")

            End If

        ' cn is opened only in the success branch; closing it here covers both branches.
        cn.Close()


    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Finds the status id by its name and copies column 0 into Txtidestatus. If no row matches,
    ''' Txtidestatus keeps its previous value.
    ''' </summary>
    Private Sub cbostatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbostatus.SelectedIndexChanged
        Dim cn As New SqlConnection

        cn.ConnectionString = conexion
        Dim da As New SqlDataAdapter("Select * from estatus where nomstatus = @nomstatus", cn)
        da.SelectCommand.Parameters.AddWithValue("@nomstatus", cbostatus.Text)
        Dim ds As New DataSet
        da.Fill(ds, "datos")
        If ds.Tables("datos").Rows.Count > 0 Then

            Txtidestatus.Text = (ds.Tables("datos").Rows(0).Item(0).ToString())

        End If
    End Sub

    ''' <summary>
    ''' Fills the price from column 2 and the concept id from column 0 for the chosen description,
    ''' so Button5 updates and adds the concept shown.
    ''' </summary>
    Private Sub txtdescrip_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtdescrip.SelectedIndexChanged
        Dim cn As New SqlConnection

        cn.ConnectionString = conexion
        Dim da As New SqlDataAdapter("select * from conseptosc where descripcion = @descripcion", cn)
        da.SelectCommand.Parameters.AddWithValue("@descripcion", txtdescrip.Text)
        Dim ds As New DataSet
        da.Fill(ds, "datosc")
        If ds.Tables("datosc").Rows.Count > 0 Then

            txtprecio.Text = (ds.Tables("datosc").Rows(0).Item(2).ToString())
            txtconceptos.Text = (ds.Tables("datosc").Rows(0).Item(0).ToString())

            ' The stored price keeps its cents, so 12.75 shows as 12.75. Text that is not numeric
            ' throws here.
            Dim Num As Decimal = CDec(txtprecio.Text)
            txtprecio.Text = Format(Num, "######0.00")

        End If
    End Sub

    Private Sub txtempresa_TextChanged(sender As Object, e As EventArgs) Handles txtempresa.TextChanged

    End Sub

    Private Sub IdfacturasTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Clears the entry fields and the grid but not Txtidfac or Txtidestatus, so btnimpresion still
    ''' prints the last saved cuota after a clear.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        txtnombree.Text = ""
        txtdireccion.Text = ""
        txtestado.Text = ""
        TextTelefono.Text = ""
        txtidcoor.Text = ""
        txtrazon.Text = ""
        txtprecio.Text = ""
        txtnombrecor.Text = ""
        txtdescrip.Text = ""
        txtprecio.Text = ""
        txttotales.Text = ""
        CantidadletrasTextBox.Text = ""
        txtempresa.Text = ""
        txtconceptos.Text = ""
        DataGridView1.Rows.Clear()


    End Sub

    Private Sub btnimpresion_Click(sender As Object, e As EventArgs) Handles btnimpresion.Click

        Dim idcuota As Integer

        ' Txtidfac is empty until FACTURAR has saved a cuota; until then nothing is printed.
        If Not Integer.TryParse(Txtidfac.Text, idcuota) Then Exit Sub

        ' The report form receives the id through idcuotas before it is shown modally, and is
        ' disposed once it closes.
        Dim rep As New frmreporCuotas With {.idcuotas = idcuota}
        rep.ShowDialog()
        rep.Dispose()
    End Sub

    Private Sub ArchivoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchivoToolStripMenuItem.Click

    End Sub

    Private Sub EditarOCancelarCuotasImpresasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarOCancelarCuotasImpresasToolStripMenuItem.Click

        cuotased.Show()

    End Sub

    Private Sub PagarCuotasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PagarCuotasToolStripMenuItem.Click

        PagoCuota.Show()
    End Sub

    ''' <summary>
    ''' Removes the grid's current line, if there is one, and recomputes the total the same way
    ''' Button5 does; with no lines left the total is $0.00.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click

        Dim filaActual As DataGridViewRow = Me.DataGridView1.CurrentRow()

        If filaActual IsNot Nothing Then
            DataGridView1.Rows.Remove(filaActual)
        End If


        Dim total As Double = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            total += (Val(row.Cells(3).Value()))
        Next

        txttotales.Text = total.ToString("$#,##0.00")
        CantidadletrasTextBox.Text = aletras.letras(txttotales.Text)
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs)

    End Sub
End Class
