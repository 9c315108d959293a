' Windows form that lists quota records from the cuotatotales table, filters them by company name,
' status and date range, and shows the formatted sum of their totals. On load it fills the company
' and status combo boxes and the grid. Choosing a status looks up its id and puts it in
' Txtidestatus, which the filter button then sends as the status parameter. Every handler reads
' the connection string from the conexion field, which is set during load.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Threading
Public Class CuotasXempresa
    Dim consulta As String
    Dim conexion As String
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte As Object

    Private Sub CuotasXempresa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the culture for this thread, so dates and numbers that controls and ToString format
        ' without an explicit format follow es-MX conventions.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-MX")
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from empresa"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        Txtnombre.DataSource = data.Tables(0)
        Txtnombre.DisplayMember = "razonsem"
        Txtnombre.ValueMember = "razonsem"

        consulta = "select * from estatus"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        cbostatus.DisplayMember = "nomstatus"
        cbostatus.ValueMember = "idstatus"
        ' The display and value members are set before the data source is bound. Binding can raise
        ' SelectedIndexChanged, and that handler already has the connection string it needs.
        cbostatus.DataSource = data.Tables(0)
        'MOSTRAR - cuotatotales
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        cone.conectar()
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = conexion
        Dim da As New SqlDataAdapter("select idcuota,fechac,totalc,cuentacrocc,razonsem,nomstatus,
                                                idcoordinacion,nombrec from cuotatotales", cn)

        Dim ds As New DataSet
        ' Adds a named table and fills it directly, so the grid binds to exactly the columns
        ' listed in the query.
        ds.Tables.Add("cuotatotales")
        da.Fill(ds.Tables("cuotatotales"))
        DataGridView1.DataSource = ds.Tables("cuotatotales")
    End Sub

    Private Sub cbostatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbostatus.SelectedIndexChanged
        Dim cn As New SqlConnection
        cn.ConnectionString = conexion
        ' Finds the status row whose name matches the text shown in the combo box. The first
        ' column of the first match goes into Txtidestatus; with no match, the text box keeps its
        ' previous value.
        Dim da As New SqlDataAdapter("Select * from estatus where nomstatus =@nomstatus", cn)
        da.SelectCommand.Parameters.AddWithValue("@nomstatus", cbostatus.Text)
        Dim ds As New DataSet
        da.Fill(ds, "datos")

        If ds.Tables("datos").Rows.Count > 0 Then
            Txtidestatus.Text = ds.Tables("datos").Rows(0)(0).ToString
        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Consulta 08-11-2023

        Dim cn As New SqlConnection
        cn.ConnectionString = conexion
        ' Both dates are turned into fixed yyyy-MM-dd strings, so the query parameters do not
        ' depend on the es-MX culture. BETWEEN includes both end dates.
        Dim StringfechaInicial As String = Me.fechainitext.Value.ToString("yyyy-MM-dd")
        Dim StringfechaFinal As String = Me.fechafintext.Value.ToString("yyyy-MM-dd")
        Dim da As New SqlDataAdapter("select idcuota,fechac,totalc,cuentacrocc,razonsem,nomstatus,idcoordinacion,nombrec from cuotatotales where razonsem =
                @razonsem and idstatus=@idstatus and fechac between @fechaini and @fechafin", cn)
        da.SelectCommand.Parameters.AddWithValue("@razonsem", Txtnombre.Text)
        da.SelectCommand.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
        da.SelectCommand.Parameters.AddWithValue("@fechaini", StringfechaInicial)
        da.SelectCommand.Parameters.AddWithValue("@fechafin", StringfechaFinal)

        Dim ds As New DataSet
        ds.Tables.Add("cuotatotales")
        da.Fill(ds.Tables("cuotatotales"))
        DataGridView1.DataSource = ds.Tables("cuotatotales")

        '05 - 02 - 2022 Sumatoria
        Dim ds2 As New DataSet
        ' Uses the same filters as the grid query. Style 1 of CONVERT on a MONEY value adds
        ' thousands separators and two decimals, so a sum of 1234.5 becomes $1,234.50. With no
        ' matching rows SUM is NULL, the whole expression is NULL, and the text box gets empty
        ' text.
        Dim da2 As New SqlDataAdapter("SELECT'$' + CONVERT(VARCHAR(40), CAST(SUM(totalc) AS MONEY), 1) from cuotatotales where  razonsem =
                @razonsem and idstatus=@idstatus and fechac between @fechaini and @fechafin", cn)
        da2.SelectCommand.Parameters.AddWithValue("@razonsem", Txtnombre.Text)
        da2.SelectCommand.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
        da2.SelectCommand.Parameters.AddWithValue("@fechaini", StringfechaInicial)
        da2.SelectCommand.Parameters.AddWithValue("@fechafin", StringfechaFinal)
        da2.Fill(ds2, "datos")

        If ds2.Tables("datos").Rows.Count > 0 Then
            totalestxt.Text = ds2.Tables("datos").Rows(0)(0).ToString
        End If

    End Sub
    ''' <summary>
    ''' Reloads the unfiltered list with the same query used on load; the totals box is left
    ''' unchanged.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim cn As New SqlConnection
        cn.ConnectionString = conexion
        Dim da As New SqlDataAdapter("select idcuota,fechac,totalc,cuentacrocc,razonsem,nomstatus,
                                                idcoordinacion,nombrec from cuotatotales", cn)

        Dim ds As New DataSet
        ds.Tables.Add("cuotatotales")
        da.Fill(ds.Tables("cuotatotales"))
        DataGridView1.DataSource = ds.Tables("cuotatotales")
    End Sub
    Dim cone As New propiedades
End Class
