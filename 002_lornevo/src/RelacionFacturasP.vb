Imports System.Data.SqlClient

''' <summary>
''' Lists paid invoices, all of them or a date range, with their peso total, and opens the report
''' for that range.
''' </summary>
Public Class RelacionFacturasP
    Dim consulta As String
    Dim conexion As String

    'Declarasmo la vriabale de Adatador con SqlCliente
    Public Adatador As SqlDataAdapter

    'Declaramos la tabla que utilizaremos de tipo Data
    Dim data As DataSet
    'Declaramos la variable donde almacenaremos el reporte
    Public miReporte 'variables
    Dim cone As New propiedades
    ''' <summary>
    ''' Setting the es-MX culture here makes the C2 column show pesos; it stays on this thread for
    ''' later clicks.
    ''' </summary>
    Private Sub RelacionFacturasP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'mostrar numeros en peso mexicano
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")

        'Almacenamos la cadena de conexión con la base de datos
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"

        'Establecemos la conexion mediante la variable SqlDataAdapter
        Adatador = New SqlDataAdapter(consulta, conexion)

        'Inicializamos la variable Data
        data = New DataSet()

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"

        'Almacenamos la consulta
        consulta = "select * from empresa"
        'Establecemos la conexion mediante la variable SqlDataAdapter
        Adatador = New SqlDataAdapter(consulta, conexion)

        'Inicializamos la variable Data
        data = New DataSet()

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"

        'Definimos cual es la cadena de conexión que vamos a utilizar mediante la capsula prop
        cone.conectar()

        'Establecemos la conexión mediante el SqlDataAdapter
        Adatador = New SqlDataAdapter(consulta, conexion)

        'Inicializamos la variable data
        data = New DataSet()

        Dim cn As New SqlConnection
        cn.ConnectionString = conexion
        Dim adp As New SqlDataAdapter("select * from facturaPagadas ", cn)

        Dim con As New DataSet
        con.Tables.Add("facturaPagadas")
        ' Fill opens and closes the connection itself, so no Open call is needed.
        adp.Fill(con.Tables("facturaPagadas"))
        DataGridView1.DataSource = con.Tables("facturaPagadas")

        'mostrar el total de todo
        Dim ds8 As New DataSet
        ' An aggregate without GROUP BY always returns one row; with no rows SUM is NULL, so the
        ' label shows an empty string. Style 1 adds thousands separators, e.g. 1234567.5 gives
        ' $1,234,567.50.
        Dim adp8 As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from facturaPagadas", cn)
        adp8.Fill(ds8, "datos")

        If ds8.Tables("datos").Rows.Count > 0 Then
            totalestxt.Text = ds8.Tables("datos").Rows(0).Item(0).ToString
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim cn As New SqlConnection
        ' conexion is only assigned in Load, so this handler depends on Load having run first.
        cn.ConnectionString = conexion
        Dim fechaini, fechafin As String
        ' The time of day is dropped and BETWEEN includes both ends; a start date after the end
        ' date returns no rows.
        fechaini = fechainitext.Value.ToString("yyyy-MM-dd")
        fechafin = fechafintext.Value.ToString("yyyy-MM-dd")
        'Seleccionara todo lo que se quiera imprimir-----------------------------
        Dim adp As New SqlDataAdapter("select idfactura,banco,fechaPago,precio,nCheque,cuentacroc,razonsem,idcoordinacion from
                                                facturaPagadas where fechaPago between @fechaini and @fechafin", cn)
        adp.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        adp.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)

        'Incio del codigo--------------------------------------------------------
        Dim con As New DataSet 'Llamar datatable 
        con.Tables.Add("facturaPagadas") 'cambiar nombre de la tabla para qwue cargue la consulta 
        adp.Fill(con.Tables("facturaPagadas"))
        DataGridView1.DataSource = con.Tables("facturaPagadas") 'cargar datos del data base al datagridview1 

        'mostrar total de lo limitado------------------------------------
        Dim ds8 As New DataSet
        Dim adp8 As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from facturaPagadas where fechaPago between @fechaini and @fechafin", cn)
        adp8.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        adp8.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)
        adp8.Fill(ds8, "datos")

        If ds8.Tables("datos").Rows.Count > 0 Then
            totalestxt.Text = ds8.Tables("datos").Rows(0).Item(0).ToString
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim cn As New SqlConnection
        cn.ConnectionString = conexion
        Dim adp As New SqlDataAdapter("select * from facturaPagadas ", cn)

        Dim con As New DataSet
        con.Tables.Add("facturaPagadas")
        adp.Fill(con.Tables("facturaPagadas"))
        DataGridView1.DataSource = con.Tables("facturaPagadas")

        'mostrar el total de todo
        Dim ds8 As New DataSet
        Dim adp8 As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from facturaPagadas", cn)
        adp8.Fill(ds8, "datos")

        If ds8.Tables("datos").Rows.Count > 0 Then
            totalestxt.Text = ds8.Tables("datos").Rows(0).Item(0).ToString
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The report receives only the date of each picker, from its Value.
        Dim fc As New InformeFacturasP
        fc.fechainicial = fechainitext.Value.Date
        fc.fechafinal = fechafintext.Value.Date

        ' Modal, so this form waits until the report window closes.
        fc.ShowDialog()
        fc.Dispose()
    End Sub
End Class
