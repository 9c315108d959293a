' Records payments against an invoice in the facturasc database. Load binds the company,
' coordination, status and bank combo boxes to their tables. Button7 looks up the invoice typed in
' Txtidfac, fills the form from facturas, empresa, coordinacion and dtpfac, and works out the
' pending balance. Button5 relies on those filled boxes: it inserts one dtpfac row for the
' payment, reloads the grid and totals, then rewrites the facturas row, including its status. The
' two checkboxes set the amount and status that Button5 writes, so a lookup has to come before
' them.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Globalization


Public Class Pagofac
    Dim consulta As String
    ''' <summary>
    ''' Set once in Load. Every later query in Button7 and Button5 builds its connection from this
    ''' string, so those handlers depend on Load having run.
    ''' </summary>
    Dim conexion As String
    ''' <summary>
    ''' Reused for each lookup query in Load; each assignment replaces the previous adapter.
    ''' </summary>
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte As Object
    Dim cone As New propiedades

    Private Sub Pagofac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The culture set here also controls how the dollar-formatted totals are converted to
        ' Double and rendered by Format in the two button handlers.
        System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")
        cone.conectar()

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"

        consulta = "select * from empresa"

        ' Each combo box binds to Tables(0) of a fresh DataSet, so every control keeps its own
        ' table and a later refill does not disturb an earlier one.
        Adatador = New System.Data.SqlClient.SqlDataAdapter(consulta, conexion)
        data = New System.Data.DataSet()
        Adatador.Fill(data)
        ' Both DisplayMember and ValueMember are the id, so Button7 can pick a company by
        ' assigning the id to Text.
        txtempresa.DataSource = data.Tables(0)
        txtempresa.DisplayMember = "idempresa"
        txtempresa.ValueMember = "idempresa"

        consulta = "select * from conseptos"
        Adatador = New System.Data.SqlClient.SqlDataAdapter(consulta, conexion)
        data = New System.Data.DataSet()

        consulta = "select * from coordinacion"
        Adatador = New System.Data.SqlClient.SqlDataAdapter(consulta, conexion)
        data = New System.Data.DataSet()
        Adatador.Fill(data)
        txtidcoor.DataSource = data.Tables(0)
        txtidcoor.DisplayMember = "idcoordinacion"
        txtidcoor.ValueMember = "idcoordinacion"


        consulta = "select * from estatus"
        Adatador = New System.Data.SqlClient.SqlDataAdapter(consulta, conexion)
        data = New System.Data.DataSet()
        Adatador.Fill(data)
        ' Shows the status name but carries idstatus as its value.
        cbostatus.DataSource = data.Tables(0)
        cbostatus.DisplayMember = "nomstatus"
        cbostatus.ValueMember = "idstatus"

        ' The bank name serves as both the display text and the value, so the payment stores the
        ' name that bancoText.Text holds.
        Dim datasql As New SqlClient.SqlDataAdapter("select * from Bancos", conexion)
        data = New DataSet
        datasql.Fill(data)
        bancoText.DataSource = data.Tables(0)
        bancoText.DisplayMember = "banco"
        bancoText.ValueMember = "banco"
        ' consulta still holds the estatus query here, so this rebinds cbostatus to a fresh copy
        ' of the same table.
        Adatador = New System.Data.SqlClient.SqlDataAdapter(consulta, conexion)
        data = New System.Data.DataSet()
        Adatador.Fill(data)
        cbostatus.DataSource = data.Tables(0)

    End Sub

    ''' <summary>
    ''' Finds the invoice by trying status 1, then 2, then 1003. It fills the header boxes, then the
    ''' company, coordination, deposit grid and totals, and finally the pending balance in
    ''' pendietetxt.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        'empiezo la consulta para la busqueda de la factura
        Dim con As SqlConnection = New SqlConnection
        con.ConnectionString = conexion
        ' SUM always returns one row. When no pending invoice matches, the value is NULL and
        ' ToString gives "", which leaves txttotales empty. A total of 1234.5 comes back as
        ' "$1,234.50", because money style 1 adds thousands separators and two decimals.
        Dim datosadaper As New SqlClient.SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(total) AS MONEY), 1) from facturas where idfacturas = @idfac and idstatus = 1", con)
        datosadaper.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
        Dim datos As New DataSet
        datosadaper.Fill(datos, "datos")
        If datos.Tables("datos").Rows.Count > 0 Then
            txttotales.Text = datos.Tables("datos").Rows(0).Item(0).ToString()

        End If

        con.ConnectionString = conexion
        ' The fields below are read by ordinal position, so they depend on the column order of
        ' facturas.
        Dim fac As New SqlClient.SqlDataAdapter("select * from facturas where idfacturas = @idfac and idstatus = 1", con)
        fac.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
        Dim datasql As New DataSet
        fac.Fill(datasql, "datos")

        If datasql.Tables("datos").Rows.Count > 0 Then
            txtempresa.Text = datasql.Tables("datos").Rows(0).Item(1).ToString()
            txtidcoor.Text = datasql.Tables("datos").Rows(0).Item(2).ToString()
            Txtidestatus.Text = datasql.Tables("datos").Rows(0).Item(6).ToString()
            txtfexha.Value = datasql.Tables("datos").Rows(0).Item(3)
            CantidadletrasTextBox.Text = datasql.Tables("datos").Rows(0).Item(5).ToString()
            ' Going by the messages, status 1 means payments are still owed, 2 means the invoice
            ' is paid off and 1003 means it is cancelled.
            MessageBox.Show("FALTA AGREGAR PAGOS A LA FACTURA")

        Else

            Dim fac2 As New SqlClient.SqlDataAdapter("select * from facturas where idfacturas = @idfac and idstatus = 2", con)
            fac2.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
            Dim datasql2 As New DataSet
            fac2.Fill(datasql2, "datos")

            If datasql2.Tables("datos").Rows.Count > 0 Then
                txtempresa.Text = datasql2.Tables("datos").Rows(0).Item(1).ToString()
                txtidcoor.Text = datasql2.Tables("datos").Rows(0).Item(2).ToString()
                Txtidestatus.Text = datasql2.Tables("datos").Rows(0).Item(6).ToString()
                txtfexha.Value = datasql2.Tables("datos").Rows(0).Item(3)
                CantidadletrasTextBox.Text = datasql2.Tables("datos").Rows(0).Item(5).ToString()
                MessageBox.Show("LA FACTURA YA ESTA LIQUIDADA")

            Else

                Dim fac3 As New SqlClient.SqlDataAdapter("select * from facturas where idfacturas = @idfac and idstatus = 1003", con)
                fac3.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
                Dim datasql3 As New DataSet
                fac3.Fill(datasql3, "datos")
                If datasql3.Tables("datos").Rows.Count > 0 Then
                    MessageBox.Show("LA FACTURA ESTA CANCELADA")
                Else
                    MessageBox.Show("LA FACTURA NO EXISTE")
                    ' Clears the form, so Button5 later stops at its empty-total check.
                    txtrazon1.Text = ""
                    txtnombree.Text = ""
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
        'ahora traigo los datos de la demas tablas en las que tengo vonculacion
        'primero traigo la razon soncial de idempresa
        con.ConnectionString = conexion
        ' Runs after every branch and uses whatever txtempresa holds at that point, including a
        ' value left over from an earlier lookup when the invoice was found cancelled.
        Dim data1 As New SqlClient.SqlDataAdapter("select * from empresa where idempresa = @idempresa", con)
        data1.SelectCommand.Parameters.AddWithValue("@idempresa", txtempresa.Text)
        Dim datase As New DataSet
        data1.Fill(datase, "datos")

        If datase.Tables("datos").Rows.Count > 0 Then
            txtrazon1.Text = datase.Tables("datos").Rows(0).Item(2).ToString()
            txtnombree.Text = datase.Tables("datos").Rows(0).Item(1).ToString()
            txtdireccion.Text = datase.Tables("datos").Rows(0).Item(4).ToString()
            txtestado.Text = datase.Tables("datos").Rows(0).Item(3).ToString()
            TextTelefono.Text = datase.Tables("datos").Rows(0).Item(5).ToString()

        Else
            txtrazon1.Text = ""
            txtnombree.Text = ""
            txtdireccion.Text = ""
            txtestado.Text = ""
            TextTelefono.Text = ""

        End If

        con.ConnectionString = conexion
        ' Uses the coordination id taken from the invoice row, or the cleared value when no
        ' invoice was found.
        Dim data2 As New SqlClient.SqlDataAdapter("select * from coordinacion where idcoordinacion = @idcoor", con)
        data2.SelectCommand.Parameters.AddWithValue("@idcoor", txtidcoor.Text)
        Dim datasco As New DataSet
        data2.Fill(datasco, "datosco")

        If datasco.Tables("datosco").Rows.Count > 0 Then

            txtnombrecor.Text = datasco.Tables("datosco").Rows(0).Item(1).ToString()

        Else
            txtnombrecor.Text = " "

        End If

        '***comienzo de depositos de la factura

        con.ConnectionString = conexion
        ' The join keeps only deposits whose invoice has status 1, so the grid is empty for a
        ' paid-off or cancelled invoice.
        Dim dep As New SqlClient.SqlDataAdapter("select  d.banco,d.fechaPago, d.precio,d.nCheque
                from   dtpfac d inner join [facturas]f
                on d.idfactura = f.idfacturas inner join estatus c
                on f.idstatus= c.idstatus where f.idfacturas= @idfac and c.idstatus = 1", con)
        dep.SelectCommand.Parameters.AddWithValue("@idfac", Me.Txtidfac.Text)
        Dim datadtp As New DataSet
        ' The named table is created first and filled directly, so the grid binds to that exact
        ' table.
        datadtp.Tables.Add("dtpfac")
        dep.Fill(datadtp.Tables("dtpfac"))


        Me.DataGridView1.DataSource = datadtp.Tables("dtpfac")

        con.ConnectionString = conexion
        ' Unlike the grid query, this sums deposits for the id whatever the invoice status is.
        Dim dataauxN As New SqlClient.SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from dtpfac where idfactura = @idfac", con)
        dataauxN.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
        Dim data2N As New DataSet
        dataauxN.Fill(data2N, "datos")

        ' The aggregate always yields one row, so this branch always runs. With no deposits the
        ' NULL sum becomes "".
        If data2N.Tables("datos").Rows.Count > 0 Then
            totaldepText.Text = data2N.Tables("datos").Rows(0).Item(0).ToString()


        End If

        Dim resta As Double

        resta = 0

        Dim totalt As Double
        Dim totalr As Double
        If txttotales.Text <> "" Then

            totalt = txttotales.Text
            If totaldepText.Text <> "" Then totalr = totaldepText.Text

            ' Example: a total of "$1,000.00" with deposits of "$250.00" gives 750, which is shown
            ' as "$750.00".
            resta = totalt - totalr

            pendietetxt.Text = Format(resta, "$#,###,##0.00")
        Else
            ' With no total, the pending balance shows 0; with no deposits, it is the whole total.
            pendietetxt.Text = 0
        End If

    End Sub

    Private Sub txtfexha_ValueChanged(sender As Object, e As EventArgs) Handles txtfexha.ValueChanged

    End Sub

    ''' <summary>
    ''' Paying in full writes status 2 and copies the full formatted total as the amount. Unchecking
    ''' resets the status to 1 and the amount to "$0". This and pendienteBox write the same boxes,
    ''' so whichever changed last decides.
    ''' </summary>
    Private Sub pagobox_CheckedChanged(sender As Object, e As EventArgs) Handles pagobox.CheckedChanged
        If pagobox.Checked = True Then
            Txtidestatus.Text = "2"
            cantidadtext.Text = txttotales.Text

        Else

            Txtidestatus.Text = 1
            cantidadtext.Text = "$0"

        End If
    End Sub

    Private Sub txtidcoor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtidcoor.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Pays exactly the remaining balance that Button7 or Button5 last computed, and marks the
    ''' status as 2.
    ''' </summary>
    Private Sub pendienteBox_CheckedChanged(sender As Object, e As EventArgs) Handles pendienteBox.CheckedChanged
        If pendienteBox.Checked = True Then
            Txtidestatus.Text = "2"
            cantidadtext.Text = pendietetxt.Text

        Else

            Txtidestatus.Text = 1
            cantidadtext.Text = "$0"

        End If
    End Sub

    ''' <summary>
    ''' Inserts the payment first. Only if a row was written does it refresh the grid, the deposit
    ''' sum and the balance, and then update the invoice. The payment row stays when the update
    ''' fails.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Only a pending invoice looked up with Button7 has a total; no payment goes to any other.
        If txttotales.Text = "" Then
            MessageBox.Show("NO SE PUDO GENERAR EL PAGO")
            Exit Sub
        End If

        'agrego los pagos a la factura en la tabla ddtpfac
        Dim cont As SqlConnection
        cont = New SqlConnection()
        cont.ConnectionString = conexion
        Dim pagos As New DataSet

        Dim insertado As Boolean
        Using cmdIns As New SqlCommand("insert into dtpfac (idfactura,banco, fechaPago,precio,nCheque) values 
(@idfac,@banco,@fechaPago,@precio,@nCheque)", cont)
            cmdIns.Parameters.AddWithValue("@idfac", Txtidfac.Text)
            cmdIns.Parameters.AddWithValue("@banco", bancoText.Text)
            cmdIns.Parameters.AddWithValue("@fechaPago", fechaP.Value.ToString("yyyy-MM-dd"))
            ' The amount is sent as the text of cantidadtext, which may carry a dollar sign such
            ' as "$750.00".
            cmdIns.Parameters.AddWithValue("@precio", cantidadtext.Text)
            cmdIns.Parameters.AddWithValue("@nCheque", numchequetxt.Text)
            Try
                cont.Open()
                ' insertado is true only when a row was written. A SqlException leaves it False,
                ' and then the payment stops with its message.
                insertado = cmdIns.ExecuteNonQuery() > 0
            Catch ex As SqlException
                insertado = False
            Finally
                cont.Close()
            End Try
        End Using
        If insertado Then
            ' Same status-1 deposit query as in Button7, run again so the grid shows the row just
            ' added.
            Dim dep As New SqlClient.SqlDataAdapter("select  d.banco,d.fechaPago, d.precio,d.nCheque
                from   dtpfac d inner join [facturas]f
                on d.idfactura = f.idfacturas inner join estatus c
                on f.idstatus= c.idstatus where f.idfacturas= @idfac and c.idstatus = 1", cont)
            dep.SelectCommand.Parameters.AddWithValue("@idfac", Me.Txtidfac.Text)
            Dim datadtp As New DataSet
            datadtp.Tables.Add("dtpfac")
            dep.Fill(datadtp.Tables("dtpfac"))


            Me.DataGridView1.DataSource = datadtp.Tables("dtpfac")

        Else
            MessageBox.Show("NO SE PUDO GENERAR EL PAGO")
            Exit Sub
        End If
        cont.ConnectionString = conexion
        Dim depTOT As New SqlClient.SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from dtpfac where idfactura = @idfac", cont)
        depTOT.SelectCommand.Parameters.AddWithValue("@idfac", Txtidfac.Text)
        pagos = New DataSet()

        depTOT.Fill(pagos, "datos")

        If pagos.Tables("datos").Rows.Count > 0 Then
            totaldepText.Text = pagos.Tables("datos").Rows(0).Item(0).ToString()


        End If

        Dim resta As Double

        resta = 0

        Dim totalt As Double
        Dim totalr As Double
        ' After a successful insert the deposit sum is non-empty, so the balance is recomputed
        ' against the new total.
        If txttotales.Text <> "" And totaldepText.Text <> "" Then

            totalt = txttotales.Text
            totalr = totaldepText.Text

            resta = totalt - totalr

            pendietetxt.Text = Format(resta, "$#,###,##0.00")

        End If
        ' The formatted balance is compared numerically. A zero balance forces status 2. Otherwise
        ' the status keeps whatever the lookup or a checkbox last set.
        If pendietetxt.Text = 0 Then
            Txtidestatus.Text = 2
        End If

        'ahora actualizo el estatus de la factura en caso de que todo se haya pagado
        Dim cta As String
        ' A fixed value written into cuentacroc on every payment.
        cta = "00000000000"
        Dim actualiza As Boolean
        ' Every column is rewritten from the form, so the boxes must still hold the values loaded
        ' by the lookup. This update runs only after the insert above succeeded.
        Using cmdUpd As New SqlCommand("update facturas set idempresa=@idempresa,idcoordinacion=@idcoordinacion,fecha=@fecha,total=@total,cantidadletra=@cantidadletra,idstatus=@idstatus,cuentacroc=@cuentacroc where idfacturas = @idfac", cont)
            cmdUpd.Parameters.AddWithValue("@idempresa", txtempresa.Text)
            cmdUpd.Parameters.AddWithValue("@idcoordinacion", txtidcoor.Text)
            cmdUpd.Parameters.AddWithValue("@fecha", txtfexha.Value.ToString("yyyy-MM-dd"))
            cmdUpd.Parameters.AddWithValue("@total", txttotales.Text)
            cmdUpd.Parameters.AddWithValue("@cantidadletra", CantidadletrasTextBox.Text)
            cmdUpd.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
            cmdUpd.Parameters.AddWithValue("@cuentacroc", cta)
            cmdUpd.Parameters.AddWithValue("@idfac", Txtidfac.Text)
            Try
                cont.Open()
                actualiza = cmdUpd.ExecuteNonQuery() > 0
            Catch ex As SqlException
                actualiza = False
            Finally
                cont.Close()
            End Try
        End Using
        ' Success is reported only when the update changed at least one facturas row.
        If actualiza = True Then
            MessageBox.Show("SE REALIZADO EL PAGO CORRECTAMENTE")
        Else

            MessageBox.Show("NO SE PUDO GENERAR EL PAGO")
        End If

    End Sub

    ''' <summary>
    ''' Only shows or clears the error icon. Cancel is never set, so focus can still leave an empty
    ''' bank box.
    ''' </summary>
    Private Sub bancoText_Validating(sender As Object, e As CancelEventArgs) Handles bancoText.Validating
        If DirectCast(sender, ComboBox).Text.Length > 0 Then
            ErrorProvider1.SetError(sender, "")
        Else
            ErrorProvider1.SetError(sender, "Ingrese El Banco")
        End If
    End Sub
    Private Sub numchequetxt_Validating(sender As Object, e As CancelEventArgs) Handles numchequetxt.Validating
        ' Val reads the leading number. "123" passes, "12.5" leaves 0.5 and is flagged, and an
        ' empty box gives 0 and passes.
        If (Val(Me.numchequetxt.Text) - Int(Val(Me.numchequetxt.Text))) = 0 Then
            ErrorProvider1.SetError(sender, "")
        Else
            ErrorProvider1.SetError(sender, "Ingrese Numero de Cheque Valido, Dato obligatorio")
        End If
    End Sub

    Private Sub pendietetxt_TextChanged(sender As Object, e As EventArgs) Handles pendietetxt.TextChanged

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        ' Opens the ListadoFacP form through its default instance.
        ListadoFacP.Show()
    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub txttotales_TextChanged(sender As Object, e As EventArgs) Handles txttotales.TextChanged

    End Sub
End Class
