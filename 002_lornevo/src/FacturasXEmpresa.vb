' Form that lists invoice totals for one company and status within a date range. Load binds the
' company and status combo boxes from the empresa and estatus tables, then shows every row of
' facturatotales in the grid. Choosing a status looks up its id and writes it into Txtidestatus.
' Button1 reads that text box as @idstatus, filters the grid and shows the currency-formatted sum.
' Button2 brings back the unfiltered list.
Imports System.Data.SqlClient
Imports System.Globalization

Public Class FacturasXEmpresa
    ''' <summary>
    ''' The handlers build their connections from conexion, so they depend on Load having assigned
    ''' it first.
    ''' </summary>
    Dim consulta, conexion As String
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte
    Dim cone As New propiedades

    Private Sub FacturasXEmpresa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Puts the UI thread in Mexican Spanish culture, which governs how numbers and dates are
        ' displayed on this thread.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from empresa"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        Txtnombre.DataSource = data.Tables(0)
        ' Display and value are both razonsem, so Txtnombre.Text is the company name that Button1
        ' matches against facturatotales.
        Txtnombre.DisplayMember = "razonsem"
        Txtnombre.ValueMember = "razonsem"

        consulta = "select * from estatus"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        cbostatus.DisplayMember = "nomstatus"
        cbostatus.ValueMember = "idstatus"
        ' Binding comes after the members are set, and conexion is already assigned, so a
        ' SelectedIndexChanged raised by this binding can run its lookup.
        cbostatus.DataSource = data.Tables(0)

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Call cone.conectar()
        Adatador = New SqlDataAdapter(consulta, conexion)

        data = New DataSet


        Dim conn As New SqlConnection
        conn.ConnectionString = conexion
        ' These are the same columns Button1 and Button2 select, so the grid keeps one layout
        ' whichever query filled it.
        Dim a_datos As New SqlDataAdapter("select idfacturas,fecha,total,cuentacroc,razonsem,nomstatus,
                                                idcoordinacion,nombrec from facturatotales", conn)
        Dim Ds_datos As New DataSet()
        Ds_datos.Tables.Add("facturatotales")

        a_datos.Fill(Ds_datos.Tables("facturatotales"))
        DataGridView1.DataSource = Ds_datos.Tables("facturatotales")


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim conn As New SqlConnection
        conn.ConnectionString = conexion
        ' Both picker dates are sent as yyyy-MM-dd strings, a form SQL Server converts
        ' unambiguously; BETWEEN includes both ends.
        Dim fechaini As String = fechainitext.Value.ToString("yyyy-MM-dd")
        Dim fechafin As String = fechafintext.Value.ToString("yyyy-MM-dd")

        Dim a_datos As New SqlDataAdapter("select idfacturas,fecha,total,cuentacroc,razonsem,nomstatus,idcoordinacion,nombrec from facturatotales where razonsem =
                @razonsem and idstatus=@idstatus and fecha between @fechaini and @fechafin", conn)
        a_datos.SelectCommand.Parameters.AddWithValue("@razonsem", Txtnombre.Text)
        ' The status filter uses the id text that cbostatus_SelectedIndexChanged wrote, not the
        ' combo box value.
        a_datos.SelectCommand.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
        a_datos.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        a_datos.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)
        Dim Ds_datos As New DataSet()
        Ds_datos.Tables.Add("facturatotales")

        a_datos.Fill(Ds_datos.Tables("facturatotales"))
        DataGridView1.DataSource = Ds_datos.Tables("facturatotales")


        Dim data2 As New DataSet
        ' CONVERT style 1 on MONEY adds thousands separators and two decimals, so 1234567.5
        ' becomes $1,234,567.50. With no matching rows SUM is NULL, so the one row holds DBNull
        ' and the box shows empty text.
        Dim sqladap As New SqlDataAdapter("SELECT'$' + CONVERT(VARCHAR(40), CAST(SUM(total) AS MONEY), 1) from facturatotales where  razonsem =
                @razonsem and idstatus=@idstatus and fecha between @fechaini and @fechafin", conn)
        sqladap.SelectCommand.Parameters.AddWithValue("@razonsem", Txtnombre.Text)
        sqladap.SelectCommand.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
        sqladap.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        sqladap.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)
        sqladap.Fill(data2, "datos")

        If data2.Tables("datos").Rows.Count > 0 Then
            totalestxt.Text = data2.Tables("datos").Rows(0)(0).ToString
        End If
    End Sub


    Private Sub cbostatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbostatus.SelectedIndexChanged
        Dim conn As New SqlConnection
        conn.ConnectionString = conexion

        ' Looks the status up by its shown name and copies the first column of the first match
        ' into Txtidestatus. If nothing matches, the previous id stays.
        Dim sqladap As New SqlDataAdapter("Select * from estatus where nomstatus =@nomstatus", conn)
        sqladap.SelectCommand.Parameters.AddWithValue("@nomstatus", cbostatus.Text)
        Dim data2 As New DataSet
        sqladap.Fill(data2, "datos")
        If data2.Tables("datos").Rows.Count > 0 Then
            Txtidestatus.Text = data2.Tables("datos").Rows(0)(0).ToString
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim conn As New SqlConnection
        conn.ConnectionString = conexion
        ' Same query as at load, with no filters, so this replaces whatever Button1 showed.
        Dim a_datos As New SqlDataAdapter("select idfacturas,fecha,total,cuentacroc,razonsem,nomstatus,
                                                idcoordinacion,nombrec from facturatotales", conn)
        Dim Ds_datos As New DataSet()
        Ds_datos.Tables.Add("facturatotales")

        a_datos.Fill(Ds_datos.Tables("facturatotales"))
        DataGridView1.DataSource = Ds_datos.Tables("facturatotales")
    End Sub
End Class
