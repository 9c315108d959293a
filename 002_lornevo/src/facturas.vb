Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading

''' <summary>
''' New invoice: the invoice counterpart of cuotas, on facturas, detallefac and the invoice
''' concepts in conseptos.
''' </summary>
Public Class facturas
    ''' <summary>
    ''' The field lives as long as the form. Load calls conectar on it before any list is bound.
    ''' </summary>
    Dim cone As New propiedades

    Private Sub facturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' es-MX sets default formats on this thread. Totalizar's "$#,##0.00" then uses a comma for
        ' groups and a dot for decimals, which is exactly what letras strips and parses.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")
        cone.conectar()
        ' Binding raises the lists' SelectedIndexChanged handlers, which read the shown texts, so
        ' each list gets its members before its rows.
        txtrazon1.DisplayMember = "razonsem"
        txtrazon1.ValueMember = "razonsem"
        txtrazon1.DataSource = Altas.Tabla("select * from empresa")

        txtdescrip.DisplayMember = "descripcion"
        txtdescrip.ValueMember = "descripcion"
        txtdescrip.DataSource = Altas.Tabla("select * from conseptos")

        txtidcoor.DisplayMember = "idcoordinacion"
        txtidcoor.ValueMember = "idcoordinacion"
        txtidcoor.DataSource = Altas.Tabla("select * from coordinacion")

        cbostatus.DisplayMember = "nomstatus"
        ' The list shows nomstatus but holds idstatus as its value. The index-change handler still
        ' looks the id up again by the shown name.
        cbostatus.ValueMember = "idstatus"
        cbostatus.DataSource = Altas.Tabla("select * from estatus")
    End Sub

    Private Sub txtrazon1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtrazon1.SelectedIndexChanged
        ' The company is found by its shown razonsem. If two rows share it, the first row returned
        ' fills the boxes; if none matches, the boxes keep their text.
        Dim empresa = Altas.Tabla("select * from empresa where razonsem = @razonsem", New SqlParameter("@razonsem", txtrazon1.Text))
        If empresa.Rows.Count > 0 Then
            txtempresa.Text = empresa.Rows(0)("idempresa").ToString()
            txtnombree.Text = empresa.Rows(0)("nombreem").ToString()
            txtestado.Text = empresa.Rows(0)("estadoem").ToString()
            txtdireccion.Text = empresa.Rows(0)("direccionem").ToString()
            TextTelefono.Text = empresa.Rows(0)("telefonoem").ToString()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Button3 looks up the coordinator by the id text in txtidcoor. It fills the name on a
        ' match and warns otherwise.
        Dim coordinacion = Altas.Tabla("select * from coordinacion where idcoordinacion = @idcoordinacion", New SqlParameter("@idcoordinacion", txtidcoor.Text))
        If coordinacion.Rows.Count > 0 Then
            txtnombrecor.Text = coordinacion.Rows(0)("nombrec").ToString()
        Else
            MsgBox("EL Coordinador no Esta Dado de Alta")
        End If
    End Sub

    Private Sub txtdescrip_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtdescrip.SelectedIndexChanged
        Dim concepto = Altas.Tabla("select * from conseptos where descripcion = @descripcion", New SqlParameter("@descripcion", txtdescrip.Text))
        If concepto.Rows.Count > 0 Then
            txtconceptos.Text = concepto.Rows(0)("idconseptos").ToString()
            ' The price is written with an invariant "0.00": 1200 becomes "1200.00". Val in
            ' Totalizar reads only a dot as the decimal point and stops at a comma, so "1,200.00"
            ' would count as 1.
            txtprecio.Text = CDec(concepto.Rows(0)("precio")).ToString("0.00", CultureInfo.InvariantCulture)
        End If
    End Sub

    Private Sub cbostatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbostatus.SelectedIndexChanged
        Dim estatus = Altas.Tabla("select * from estatus where nomstatus = @nomstatus", New SqlParameter("@nomstatus", cbostatus.Text))
        If estatus.Rows.Count > 0 Then
            Txtidestatus.Text = estatus.Rows(0)("idstatus").ToString()
        End If
    End Sub

    ''' <summary>The total and the amount in words follow the grid's PRECIO cells.</summary>
    Private Sub Totalizar()
        ' Val turns each PRECIO cell into a Double, and a cell with no number counts as 0.
        Dim total As Double = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            total += Val(row.Cells("PRECIO").Value)
        Next
        ' With rows of 1200.00 and 550.50, the total is 1750.50 and the text is "$1,750.50".
        ' letras then gives "MIL SETECIENTOS CINCUENTA PESOS 50/100 M.N.".
        txttotales.Text = total.ToString("$#,##0.00")
        CantidadletrasTextBox.Text = aletras.letras(txttotales.Text)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' FECHA holds the date itself: FACTURAR writes it as yyyy-MM-dd.
        DataGridView1.Rows.Add(txtconceptos.Text, txtfexha.Value.Date, txtdescrip.Text, txtprecio.Text)
        ' The total is recomputed after each added row.
        Totalizar()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' A row is removed only when one is current, but the total is recomputed either way.
        If DataGridView1.CurrentRow IsNot Nothing Then
            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        End If
        Totalizar()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        ' This same fixed text is written to cuentacroc on every invoice.
        Dim cuentacro As String = "65502110567"
        Dim consultafac As String

        Dim conn As New SqlConnection("Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True")
        Dim myReader As SqlDataReader
        Dim sqlComm As New SqlCommand()

        Dim registrofac As String = "insert into facturas (idempresa,idcoordinacion, fecha,total,cantidadletra,idstatus,cuentacroc) values 
(@idempresa,@idcoordinacion,@fecha,@total,@cantidadletra,@idstatus,@cuentacroc)"

        ' The header goes in first; its fecha is sent as yyyy-MM-dd text and its total as the
        ' formatted "$" text. If Ejecutar gives False, no detail rows are written.
        If (Altas.Ejecutar(registrofac,
                New SqlParameter("@idempresa", txtempresa.Text),
                New SqlParameter("@idcoordinacion", txtidcoor.Text),
                New SqlParameter("@fecha", txtfexha.Value.ToString("yyyy-MM-dd")),
                New SqlParameter("@total", txttotales.Text),
                New SqlParameter("@cantidadletra", CantidadletrasTextBox.Text),
                New SqlParameter("@idstatus", Txtidestatus.Text),
                New SqlParameter("@cuentacroc", cuentacro))) Then

            MessageBox.Show("Se ha Generado un Numero de Folio de Factura")
            sqlComm.Connection = conn
            conn.Open()

            ' The new invoice's id is read as the highest idfacturas. That holds only while no
            ' other invoice is inserted between the header insert and this read.
            consultafac = "SELECT * FROM facturas WHERE idfacturas = (SELECT MAX(idfacturas) from facturas)"
            sqlComm = New SqlCommand(consultafac, conn)
            myReader = sqlComm.ExecuteReader()
            myReader.Read()
            ' Column 0 of the newest row becomes Txtidfac, and that text feeds both the detail
            ' inserts and the print button.
            Txtidfac.Text = myReader(0)
            myReader.Close()

            Dim conn1 As New SqlConnection("Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True")
            ' One command is reused for every grid row. Clearing its parameters at the top of each
            ' pass keeps one row's values from carrying into the next.
            Dim sqlCommdet As New SqlCommand("insert into detallefac (idfacturas,idconseptos,fecha,precio) values( @IDFACTURAS,@IDCONSEPTOS,@FECHA,@PRECIO )", conn1)

            conn1.Open()
            Dim row As New DataGridViewRow
            Try
                ' Each grid row becomes one detallefac row, with the FECHA cell read back as a
                ' Date. If a row fails, the rows inserted before it stay, because no transaction
                ' wraps the loop.
                For Each row In DataGridView1.Rows
                    sqlCommdet.Parameters.Clear()
                    sqlCommdet.Parameters.AddWithValue("@IDFACTURAS", Txtidfac.Text)
                    sqlCommdet.Parameters.AddWithValue("@IDCONSEPTOS", Convert.ToString(row.Cells("IDCONSEPTOS").Value))
                    sqlCommdet.Parameters.AddWithValue("@FECHA", CDate(row.Cells("FECHA").Value).ToString("yyyy-MM-dd"))
                    sqlCommdet.Parameters.AddWithValue("@PRECIO", Convert.ToString(row.Cells("PRECIO").Value))
                    sqlCommdet.ExecuteNonQuery()
                Next
                MessageBox.Show("Se ha Generado un Numero de Folio de Factura")
            Catch ex As Exception
                MessageBox.Show("Error al ingresar Datos")
            Finally
                ' conn1 is closed whether or not a row failed.
                conn1.Close()
            End Try
        Else
            MessageBox.Show("Error al ingresar Datos")
        End If

        ' On the failure path conn was never opened, and closing an unopened SqlConnection does
        ' nothing.
        conn.Close()

    End Sub

    ''' <summary>
    ''' The header boxes and the grid are cleared. Txtidfac keeps the last invoice id, so it can
    ''' still be printed.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        'Limpiamos la ventana
        txtnombree.Text = ""
        txtdireccion.Text = ""
        txtestado.Text = ""
        TextTelefono.Text = ""
        txtnombrecor.Text = ""
        txtrazon1.Text = ""
        txtidcoor.Text = ""
        txttotales.Text = ""
        CantidadletrasTextBox.Text = ""
        txtempresa.Text = ""
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub btnimpresion_Click(sender As Object, e As EventArgs) Handles btnimpresion.Click
        Dim myform As New frmreporFacturas()
        Dim idfactura As Integer
        ' Printing runs only when Txtidfac holds a whole number. Before any invoice is saved, the
        ' empty text ends the handler.
        If Not Integer.TryParse(Txtidfac.Text, idfactura) Then Exit Sub
        myform.idrfacturas = idfactura
        ' ShowDialog waits until the report window closes, and only then is the form disposed.
        myform.ShowDialog()
        myform.Dispose()
    End Sub

    Private Sub EditarOCancelarFacturasImpresasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarOCancelarFacturasImpresasToolStripMenuItem.Click
        ' These menu items open other forms through their VB default instances.
        facturased.Show()
    End Sub

    Private Sub PagarFacturasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PagarFacturasToolStripMenuItem.Click
        Pagofac.Show()
    End Sub
End Class
