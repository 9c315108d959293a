' Records payments against a cuota and tracks how much of it is still pending. On load the form
' fills its company, coordination, status and bank pickers from the database. Button7 looks up the
' cuota typed in Txtidfac and copies its row, plus the matching empresa and coordinacion details,
' into the form. It then lists the cuota's deposits from dtpcuo and derives the pending amount.
' Button5 inserts a new dtpcuo deposit, recomputes the sums and writes the cuota back with the
' status held in Txtidestatus, so it depends on Button7 having filled the form first.
Imports System.Data.SqlClient
Public Class PagoCuota
    ''' <summary>
    ''' conexion is set once in Load and reused by every handler, so Button7 and Button5 open their
    ''' connections with the string Load stored; consulta holds whichever query Load built last.
    ''' </summary>
    Dim consulta, conexion As String
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte
    ''' <summary>
    ''' Helper whose insertarfac and Actualizar calls carry out Button5's writes; their Boolean
    ''' results decide which refresh and message follow.
    ''' </summary>
    Dim cone As New propiedades
    Private Sub PagoCuota_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The es-MX culture set here governs the later CDbl and Format calls, which read and write
        ' amounts shaped like the SQL style-1 money strings, such as $1,500.00, with a comma group
        ' separator and a period decimal point.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-MX")
        cone.conectar()
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        'CONSULTA PARA SACAR NOMBRE DE EMPRESAS'
        consulta = "select * from empresa"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        txtempresa.DataSource = data.Tables(0)
        ' Display and value are both idempresa, so the combo's Text is the raw id that Button7
        ' later copies from the cuota row and passes to the empresa lookup.
        txtempresa.DisplayMember = "idempresa"
        txtempresa.ValueMember = "idempresa"
        'CONSULTA PARA SACAR CONCEPTOS'
        consulta = "select * from conseptos"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        'CONSULTA PARA SACAR nombre EN COORDINACION'
        consulta = "select * from coordinacion"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        txtidcoor.DataSource = data.Tables(0)
        txtidcoor.DisplayMember = "idcoordinacion"
        txtidcoor.ValueMember = "idcoordinacion"
        'CONSULTA PARA SACAR NOMBRE EN estatus'
        consulta = "select * from estatus"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        cbostatus.DataSource = data.Tables(0)
        cbostatus.DisplayMember = "nomstatus"
        ' Status names are shown while idstatus is the value.
        cbostatus.ValueMember = "idstatus"
        Dim adapter As New SqlDataAdapter("select * from Bancos", conexion)

        data = New DataSet

        adapter.Fill(data)
        bancoText.DataSource = data.Tables(0)
        bancoText.DisplayMember = "banco"
        bancoText.ValueMember = "banco"
        ' consulta still holds the estatus query at this point, so this refills cbostatus with a
        ' fresh copy of the same rows.
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)

        cbostatus.DataSource = data.Tables(0)



    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim conexion1 = New SqlConnection()
        conexion1.ConnectionString = conexion
        'buscar total
        Dim dt As New DataSet
        ' SUM always returns exactly one row, so the Count check passes even with no match. When
        ' no status-1 cuota exists the sum is NULL, '$' + NULL stays NULL, and ToString of that
        ' DBNull leaves txttotales empty, which later code treats as nothing pending. Style 1
        ' turns 1500 into $1,500.00.
        Dim da As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(totalc) AS MONEY), 1) from cuota where idcuota = @idcuota and idstatus = 1", conexion1)
        da.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        da.Fill(dt, "datos")
        If dt.Tables("datos").Rows.Count > 0 Then

            txttotales.Text = dt.Tables("datos").Rows(0)(0).ToString
        End If
        conexion1.ConnectionString = conexion
        'buscar los datos de la factura
        Dim datas As New DataSet
        Dim das As New SqlDataAdapter("select * from cuota where idcuota = @idcuota and idstatus = 1", conexion1)
        das.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        das.Fill(datas, "datos")
        ' Columns are read by position (1 company, 2 coordination, 3 date, 5 into
        ' CantidadletrasTextBox, 6 status), so this depends on the cuota table's column order.
        If datas.Tables("datos").Rows.Count > 0 Then

            txtempresa.Text = datas.Tables("datos").Rows(0)(1).ToString
            txtidcoor.Text = datas.Tables("datos").Rows(0)(2).ToString
            Txtidestatus.Text = datas.Tables("datos").Rows(0)(6).ToString
            txtfexha.Value = datas.Tables("datos").Rows(0)(3)
            CantidadletrasTextBox.Text = datas.Tables("datos").Rows(0)(5).ToString
            MessageBox.Show("FALTA AGREGAR PAGOS A LA FACTURA")
        Else
            Dim dataa As New DataSet
            Dim dasa As New SqlDataAdapter("select * from cuota where idcuota = @idcuota and idstatus = 2", conexion1)
            dasa.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
            dasa.Fill(dataa, "datos")
            If dataa.Tables("datos").Rows.Count > 0 Then

                txtempresa.Text = dataa.Tables("datos").Rows(0)(1).ToString
                txtidcoor.Text = dataa.Tables("datos").Rows(0)(2).ToString
                Txtidestatus.Text = dataa.Tables("datos").Rows(0)(6).ToString
                txtfexha.Value = dataa.Tables("datos").Rows(0)(3)
                CantidadletrasTextBox.Text = dataa.Tables("datos").Rows(0)(5).ToString
                MessageBox.Show("LA FACTURA YA ESTA LIQUIDADA")
            Else
                Dim dataaa As New DataSet
                Dim dasaa As New SqlDataAdapter("select * from cuota where idcuota = @idcuota and idstatus = 1003", conexion1)
                dasaa.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
                dasaa.Fill(dataaa, "datos")
                If dataaa.Tables("datos").Rows.Count > 0 Then
                    MessageBox.Show("LA FACTURA ESTA CANCELADA")
                Else
                    MessageBox.Show("LA FACTURA NO EXISTE")
                    txtrazon1.Text = ""
                    txtnombree.Text = ""
                    ' A single space, not an empty string, is what reaches the empresa lookup
                    ' below.
                    txtempresa.Text = " "
                    txtdireccion.Text = ""
                    txtidcoor.Text = ""
                    Txtidestatus.Text = ""
                    txtestado.Text = ""
                    txttotales.Text = ""
                    txtfexha.Text = ""
                    TextTelefono.Text = ""
                    txttotales.Text = ""
                    totaldepText.Text = ""
                    bancoText.Text = ""
                    numchequetxt.Text = ""
                    cantidadtext.Text = ""

                End If
            End If


        End If
        'BUSCAR LOS DATOS EN LA EMPRESA'
        conexion1.ConnectionString = conexion
        ' Runs for every outcome above, using whatever id txtempresa holds at this point; the else
        ' branch blanks the company boxes when nothing matches.
        Dim dataE As New DataSet
        Dim dase As New SqlDataAdapter("select * from empresa where idempresa = @idempresa", conexion1)
        dase.SelectCommand.Parameters.AddWithValue("@idempresa", txtempresa.Text)
        dase.Fill(dataE, "datos")
        If dataE.Tables("datos").Rows.Count > 0 Then

            txtrazon1.Text = dataE.Tables("datos").Rows(0)(2).ToString
            txtnombree.Text = dataE.Tables("datos").Rows(0)(1).ToString
            txtdireccion.Text = dataE.Tables("datos").Rows(0)(4).ToString
            txtestado.Text = dataE.Tables("datos").Rows(0)(3).ToString
            TextTelefono.Text = dataE.Tables("datos").Rows(0)(5).ToString
        Else
            txtrazon1.Text = ""
            txtnombree.Text = ""
            txtdireccion.Text = ""
            txtestado.Text = ""
            TextTelefono.Text = ""
        End If
        'BUSCAR COORDINACION'
        conexion1.ConnectionString = conexion
        Dim Dtx As New DataSet
        Dim dax As New SqlDataAdapter("select * from coordinacion where idcoordinacion = @idcoordinacion", conexion1)
        dax.SelectCommand.Parameters.AddWithValue("@idcoordinacion", txtidcoor.Text)
        dax.Fill(Dtx, "datosco")
        If Dtx.Tables("datosco").Rows.Count > 0 Then

            txtnombrecor.Text = Dtx.Tables("datosco").Rows(0)(1).ToString
        Else
            txtnombrecor.Text = " "
        End If
        'LISTAR pagocuota'
        conexion1.ConnectionString = conexion
        ' The join through estatus with idstatus = 1 lists deposits only while the cuota is still
        ' pending; once its status becomes 2 the grid comes back empty even though its dtpcuo rows
        ' remain.
        Dim dAdapter As New SqlDataAdapter("select  d.banco,d.fechaPago, d.precio,d.nCheque
                from   dtpcuo d inner join [cuota]a
                on d.idcuota = a.idcuota inner join estatus c
                on a.idstatus= c.idstatus where a.idcuota= @idcuota and c.idstatus = 1", conexion1)
        dAdapter.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        Dim ds As New DataSet()
        ds.Tables.Add("dtpcuo")
        dAdapter.Fill(ds.Tables("dtpcuo"))
        DataGridView1.DataSource = ds.Tables("dtpcuo")
        'Buscar suma'
        conexion1.ConnectionString = conexion
        Dim dts As New DataSet
        ' Unlike the grid, this sum reads dtpcuo without a status filter, and yields an empty
        ' string when the cuota has no deposits, by the same NULL rule as the total above.
        Dim das22 As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from dtpcuo where idcuota = @idcuota", conexion1)
        das22.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        das22.Fill(dts, "datos")
        If dts.Tables("datos").Rows.Count > 0 Then

            totaldepText.Text = dts.Tables("datos").Rows(0)(0).ToString
        End If

        Dim totalr As Double = 0
        Dim totalt As Double = 0
        Dim resta As Double = 0

        ' The total must be present; with no deposits yet the whole total is pending. For a
        ' status 2 or missing cuota, txttotales is empty and the pending amount falls back to 0.
        If txttotales.Text <> "" Then
            totalt = CDbl(txttotales.Text)
            If totaldepText.Text <> "" Then totalr = CDbl(totaldepText.Text)
            ' For example, a total of $1,500.00 and deposits of $600.00 parse to 1500 and 600,
            ' leaving 900, shown as $900.00.
            resta = totalt - totalr


            pendietetxt.Text = Format(resta, "$#,###,##0.00")
        Else

            ' Assigning the number 0 puts the text 0 in the box.
            pendietetxt.Text = 0

        End If


    End Sub

    Private Sub pagobox_CheckedChanged(sender As Object, e As EventArgs) Handles pagobox.CheckedChanged

        ' Marks a full payment: status 2 and the whole total as the amount. Unchecking returns to
        ' status 1 and $0. Nothing is written until Button5.
        If pagobox.Checked() = True Then
            Txtidestatus.Text = "2"
            cantidadtext.Text = txttotales.Text
        Else
            Txtidestatus.Text = 1
            cantidadtext.Text = "$0"
        End If
    End Sub

    Private Sub pendienteBox_CheckedChanged(sender As Object, e As EventArgs) Handles pendienteBox.CheckedChanged
        ' Same as pagobox but offers the remaining balance from pendietetxt, which is only current
        ' after a Button7 lookup or a Button5 payment.
        If pendienteBox.Checked() = True Then
            Txtidestatus.Text = "2"
            cantidadtext.Text = pendietetxt.Text
        Else
            Txtidestatus.Text = 1
            cantidadtext.Text = "$0"
        End If
    End Sub
    'INSERTA LOS VALORES DEL PAGO QUE SE LE VAN HACIENDO A LA CUOTA'
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Only a pending cuota looked up with Button7 has a total; no payment goes to any other.
        If txttotales.Text = "" Then
            MessageBox.Show("NO SE PUDO GENERAR EL PAGO")
            Exit Sub
        End If

        Dim conectar = New SqlConnection()
        conectar.ConnectionString = conexion
        Dim dats = New DataSet
        Dim sql As String
        ' Single quotes are doubled so text values stay inside their SQL literals; the amount goes
        ' in as the text shown in cantidadtext, currency symbol and separators included.
        sql = "insert into dtpcuo (idcuota,banco, fechaPago,precio,nCheque) values 
('" & Txtidfac.Text.Replace("'", "''") & "','" & bancoText.Text.Replace("'", "''") & "','" & fechaP.Value.ToString("yyyy-MM-dd") & "','" & cantidadtext.Text.Replace("'", "''") & "','" & numchequetxt.Text.Replace("'", "''") & "')"

        ' The grid is refreshed only when insertarfac reports success; the sums and the cuota
        ' update below run either way.
        If cone.insertarfac(sql) Then
            'LISTAR VALORES DE LOS DEPOSITOS'
            Dim dAdapter As New SqlDataAdapter("select  d.banco,d.fechaPago, d.precio,d.nCheque
                from   dtpcuo d inner join [cuota]f
                on d.idcuota = f.idcuota inner join estatus c
                on f.idstatus= c.idstatus where f.idcuota= @idcuota and c.idstatus = 1", conectar)
            dAdapter.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
            Dim dss As New DataSet()
            dss.Tables.Add("dtpcuo")
            dAdapter.Fill(dss.Tables("dtpcuo"))
            DataGridView1.DataSource = dss.Tables("dtpcuo")
        End If
        conectar.ConnectionString = conexion
        'BUSCAR SUMA'
        Dim das As New DataSet
        Dim das11 As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from dtpcuo where idcuota = @idcuota", conectar)
        das11.SelectCommand.Parameters.AddWithValue("@idcuota", Txtidfac.Text)
        das11.Fill(das, "datos")
        If das.Tables("datos").Rows.Count > 0 Then

            totaldepText.Text = das.Tables("datos").Rows(0)(0).ToString
        End If


        Dim totalr As Double = 0
        Dim totalt As Double = 0
        Dim resta As Double = 0

        ' Both sums must be non-empty here; with an empty deposit sum pendietetxt keeps the value
        ' from the last lookup.
        If txttotales.Text <> "" And totaldepText.Text <> "" Then
            totalt = CDbl(txttotales.Text)
            totalr = CDbl(totaldepText.Text)
            resta = totalt - totalr
            pendietetxt.Text = Format(resta, "$#,###,##0.00")
        End If
        ' Reaching zero pending forces status 2 regardless of the check boxes. A nonzero balance
        ' leaves whatever status Txtidestatus already holds, including a 2 set by a check box. For
        ' example, a total of $1,500.00 and deposits of $1,500.00 give 0, so the cuota is saved as
        ' status 2 and later Button7 lookups report it as liquidated.
        If CDbl(pendietetxt.Text) = 0 Then
            Txtidestatus.Text = 2
        End If
        'fin buscar suma'
        'UPDATE A FACTURA'
        Dim cuentacredito As String
        cuentacredito = "00000000000"
        ' The update rewrites every listed cuota column from the form, not only the status, so the
        ' form must still hold the values Button7 loaded. Each text value has its quotes doubled
        ' as in the insert.
        Dim ValoresAInsertar As String = "idempresa ='" & txtempresa.Text.Replace("'", "''") & "'," _
                & "idcoordinacion='" & txtidcoor.Text.Replace("'", "''") & "'," _
                & "fechac='" & txtfexha.Value.ToString("yyyy-MM-dd") & "'," _
                & "totalc='" & txttotales.Text.Replace("'", "''") & "'," _
                & "cantidadletrac='" & CantidadletrasTextBox.Text.Replace("'", "''") & "'," _
                & "idstatus='" & Txtidestatus.Text.Replace("'", "''") & "'," _
                & "cuentacrocc='" & cuentacredito & "'"
        ' The WHERE text limits the update to the cuota typed in Txtidfac.
        If cone.Actualizar("cuota", ValoresAInsertar, "idcuota ='" & Txtidfac.Text.Replace("'", "''") & "'") Then
            MessageBox.Show("SE REALIZADO EL PAGO CORRECTAMENTE")
        Else
            MessageBox.Show("NO SE PUDO GENERAR EL PAGO")
        End If
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        ' Opens the ListadoCuoP form through its default instance.
        ListadoCuoP.Show()
    End Sub
End Class
