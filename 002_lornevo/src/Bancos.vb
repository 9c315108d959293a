' Maintains the bancos table through a Windows form. On load it fills a combo box with bank ids
' and a grid with every row. Buttons look up a bank name by id, insert, update or delete rows, and
' clear the name box. Inserts, updates and deletes go through the propiedades instance cone, and
' each successful one reloads the grid with a fresh select. The button handlers use the connection
' string that Load stores in conexion, so they depend on Load having run first.
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Globalization
Public Class Bancos
    Private consulta As String
    Private conexion As String
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte As Object
    Dim cone As New propiedades
    Private Sub Bancos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the es-MX culture on the UI thread, which governs number and date formatting for
        ' conversions made later on this thread.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from bancos"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        ' Fill opens and closes the connection itself. The rows land in data.Tables(0), which
        ' feeds the combo box so that each item both shows and returns idbanco.
        Adatador.Fill(data)
        idbancotext.DataSource = data.Tables(0)
        idbancotext.DisplayMember = "idbanco"
        idbancotext.ValueMember = "idbanco"

        Dim conection As New SqlConnection
        conection.ConnectionString = conexion
        Dim adpt As New SqlDataAdapter("select * from bancos", conection)
        Dim ds As New DataSet()
        ds.Tables.Add("bancos")
        adpt.Fill(ds.Tables("bancos"))
        DataGridView1.DataSource = ds.Tables("bancos")
    End Sub

    Private Sub idbancotext_SelectedIndexChanged(sender As Object, e As EventArgs) Handles idbancotext.SelectedIndexChanged

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim conection As New SqlConnection
        conection.ConnectionString = conexion
        Dim adpt As New SqlDataAdapter("SELECT * FROM bancos where idbanco = @idbanco", conection)
        ' The id is passed as a parameter taken from the combo box text, so a typed value that is
        ' not in the list still runs the query.
        adpt.SelectCommand.Parameters.AddWithValue("@idbanco", idbancotext.Text)
        Dim ds As New DataSet()
        adpt.Fill(ds, "datos")
        If ds.Tables("datos").Rows.Count > 0 Then
            ' Item(1) is the table's second column, and only the first matching row is read.
            descBox2.Text = ds.Tables("datos").Rows(0).Item(1).ToString
        Else
            MessageBox.Show("EL BANCO NO EXISTE")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conection As New SqlConnection
        conection.ConnectionString = conexion
        Dim ds As New DataSet()
        Dim instruccion As String

        ' Single quotes in the name are doubled so the SQL literal stays closed; for example, a'b
        ' is sent as 'a''b'.
        instruccion = "insert into bancos (banco) values 
            ('" + descBox2.Text.Replace("'", "''") + "')"

        ' The grid is refreshed and the message shown only when insertarfac returns True.
        If cone.insertarfac(instruccion) Then
            Dim adpt As New SqlDataAdapter("select * from bancos", conection)
            Dim ds2 As New DataSet()
            ds2.Tables.Add("bancos")
            adpt.Fill(ds2.Tables("bancos"))
            DataGridView1.DataSource = ds2.Tables("bancos")

            MessageBox.Show("Se ha agregado Correctamente")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        descBox2.Text = ""

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim conection As New SqlConnection
        conection.ConnectionString = conexion
        Dim ds1 As New DataSet()
        Dim adpt As New SqlDataAdapter("select * from bancos", conection)

        Dim campos As String
        campos = "banco ='" + descBox2.Text.Replace("'", "''") + "'"
        Dim idbanco As Integer
        ' TryParse leaves idbanco at 0 when the text is not a whole number, so the condition
        ' becomes idbanco =0.
        Integer.TryParse(idbancotext.Text, idbanco)

        ' Actualizar receives the table, the SET fragment and the WHERE fragment as separate
        ' arguments. A False result shows the generic error message.
        If cone.Actualizar("bancos", campos, "idbanco =" & idbanco) Then
            Dim ds As New DataSet()
            ds.Tables.Add("bancos")
            adpt.Fill(ds.Tables("bancos"))
            DataGridView1.DataSource = ds.Tables("bancos")

            MessageBox.Show("SE GENERARON CAMBIOS AL BANCO")
        Else
            MessageBox.Show("error")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim conection As New SqlConnection
        conection.ConnectionString = conexion
        Dim adpt As New SqlDataAdapter("select * from bancos", conection)
        Dim ds1 As New DataSet()
        Dim campos, tabla As String
        tabla = "'delete from bancos where idbanco =" + idbancotext.Text + "'"
        Dim idbanco As Integer
        Integer.TryParse(idbancotext.Text, idbanco)
        ' The id is parsed the same way as in the update, so non-numeric text gives idbanco =0.
        ' The grid reload and confirmation happen only on True, and nothing is shown on failure.
        If cone.Eliminar("bancos", "idbanco =" & idbanco) Then

            Dim ds As New DataSet()
            ds.Tables.Add("bancos")
            adpt.Fill(ds.Tables("bancos"))
            DataGridView1.DataSource = ds.Tables("bancos")
            MessageBox.Show("SE ELIMINO EL BANCO " + (idbancotext.Text))
        End If
    End Sub
End Class
