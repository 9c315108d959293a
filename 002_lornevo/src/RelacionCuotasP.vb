Imports System.Data.SqlClient

Public Class RelacionCuotasP
    Dim consulta As String
    Dim conexion As String


    'Variable de conexión al adaptador
    Public Adatador As SqlDataAdapter

    'dataset para almacenar temporalmente lo resivido por el adaptador
    Dim data As DataSet
    Public miReporte As Object

    Dim cone As New propiedades

    Private Sub RelacionCuotasP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the culture for this thread, which the C2 money column and the CDate calls in
        ' Button3_Click both use.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
        'cadena de conexion al visor de base de datos mediante el servidor y el nombre asignado a la conexion.
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        'Consulta para rescatar datos de nuestra base
        consulta = "select * from empresa"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        'Conexion con la base de datos
        cone.conectar()
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()


        'Relizando la Conexion a la base
        Dim Conect As New SqlClient.SqlConnection()
        ' Button1_Click and Button2_Click reuse this conexion value, so Load must have run first.
        ' Fill opens and closes the connection on its own.
        Conect.ConnectionString = conexion

        'Damos comando sql para mostrar datos 

        Dim sqlData_Adaptador As New SqlDataAdapter("select * from cutasPagadas ", Conect)
        Dim DataSet_Datos As New DataSet()
        DataSet_Datos.Tables.Add("cutasPagadas")

        'se comunica el data adapter con el dataset
        sqlData_Adaptador.Fill(DataSet_Datos.Tables("cutasPagadas"))

        DataGridView1.DataSource = DataSet_Datos.Tables("cutasPagadas")


        'codigo para sumar precio todos los registros de la tabla
        Dim datosdeprecio As New DataSet()
        ' With style 1 the total gets thousands separators and two decimals, so 1234.5 shows as
        ' "$1,234.50". On an empty table SUM is NULL, and '$' + NULL is NULL too, so the label
        ' shows an empty string.
        Dim data_Adaptadortotal As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from cutasPagadas", Conect)
        data_Adaptadortotal.Fill(datosdeprecio, "datos")

        ' An aggregate without GROUP BY always returns one row, so this check always passes.
        If (datosdeprecio.Tables("datos").Rows.Count > 0) Then
            totalestxt.Text = datosdeprecio.Tables("datos").Rows(0).Item(0).ToString()


        End If


    End Sub
    'Boton para buscar elementos por fechas de pagos 
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Relizando la Conexion a la base
        Dim Conect As New SqlClient.SqlConnection()
        Conect.ConnectionString = conexion


        'codigo para acomodar las fechas en el orden correcto
        Dim fechaini As String = fechainitext.Value.ToString("yyyy-MM-dd")
        Dim fechafin As String = fechafintext.Value.ToString("yyyy-MM-dd")

        'tablas customizadas para mostrar datos en el datagrid
        Dim sqlData_Adaptador As New SqlDataAdapter("select idcuota,banco,fechaPago,precio,nCheque,cuentacrocc,razonsem,idcoordinacion from
                                                cutasPagadas where fechaPago between @fechaini and @fechafin", Conect)
        sqlData_Adaptador.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        sqlData_Adaptador.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)
        Dim DataSet_Datos As New DataSet()
        DataSet_Datos.Tables.Add("cutasPagadas")

        'se comunica el data adapter con el dataset
        sqlData_Adaptador.Fill(DataSet_Datos.Tables("cutasPagadas"))

        DataGridView1.DataSource = DataSet_Datos.Tables("cutasPagadas")


        'codigo para sumar precio cuando se buscaran elementos con between fechas 
        Dim datosdeprecio As New DataSet()
        ' Uses the same range as the grid query, so the total matches the rows shown.
        Dim data_Adaptadortotal As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from cutasPagadas where fechaPago between @fechaini and @fechafin", Conect)
        data_Adaptadortotal.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        data_Adaptadortotal.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)
        data_Adaptadortotal.Fill(datosdeprecio, "datos")

        If (datosdeprecio.Tables("datos").Rows.Count > 0) Then
            totalestxt.Text = datosdeprecio.Tables("datos").Rows(0).Item(0).ToString()


        End If

    End Sub

    'Boton para mostrar todos los datos del Gridview , y de esta manera hacer comparativas con la funcion Between
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Relizando la Conexion a la base
        Dim Conect As New SqlClient.SqlConnection()
        Conect.ConnectionString = conexion

        'Codigo para mostrar todos los datos o registros en el data grid
        Dim sqlData_Adaptador As New SqlDataAdapter("select * from cutasPagadas", Conect)
        Dim DataSet_Datos As New DataSet()
        DataSet_Datos.Tables.Add("cutasPagadas")


        'se comunica el data adapter con el dataset
        sqlData_Adaptador.Fill(DataSet_Datos.Tables("cutasPagadas"))

        DataGridView1.DataSource = DataSet_Datos.Tables("cutasPagadas")

        'codigo para sumar todos los datos en precios 
        Dim datosdeprecio As New DataSet()
        Dim data_Adaptadortotal As New SqlDataAdapter("Select '$' + CONVERT(VARCHAR(40), CAST(SUM(precio) AS MONEY), 1) from cutasPagadas", Conect)
        data_Adaptadortotal.Fill(datosdeprecio, "datos")

        If (datosdeprecio.Tables("datos").Rows.Count > 0) Then
            totalestxt.Text = datosdeprecio.Tables("datos").Rows(0).Item(0).ToString()


        End If

    End Sub

    'Boton para imprimir un reporte de cuotas pagadas , por conveniencia de oficina
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only the date of each picker is taken, from its Value, so no culture reads it back.
        Dim form = New InformeCuotasP With {
                .fechainicial = Me.fechainitext.Value.Date,
                .fechafinal = Me.fechafintext.Value.Date
            }
        ' This is modal, so it returns only after the report window closes.
        form.ShowDialog()
        form.Dispose()
    End Sub
End Class
