' Lists cuota records with status 1, joined with their company, status and coordination names, and
' lets the user pick one for the PagoCuota form. Load fills the company list from empresa and the
' grid with every status-1 cuota. Button1 reloads the grid for one company and a date range,
' reusing the conexion field that Load sets, so Load must run first. Button2 or a cell click
' copies the selected row's first column into PagoCuota.Txtidfac and closes the form.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading
Public Class ListadoCuoP
    Dim consulta As String
    Dim conexion As String
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte As Object
    Dim cone As New propiedades

    Private Sub ListadoCuoP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Dates and numbers formatted on this thread after this point follow es-MX conventions.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()


        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from empresa"

        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        Adatador.Fill(data)
        Txtnombre.DataSource = data.Tables(0)
        ' Display and value are both razonsem, so Txtnombre.Text holds the exact company name that
        ' Button1 compares against.
        Txtnombre.DisplayMember = "razonsem"
        Txtnombre.ValueMember = "razonsem"

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        cone.conectar()
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()

        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = conexion
        ' The inner joins drop any cuota that lacks a matching empresa, estatus or coordinacion
        ' row.
        Dim Adaptador As New SqlClient.SqlDataAdapter("SELECT a.idcuota, a.fechac, a.totalc, a.cuentacrocc,c.razonsem,c.rfc, d.nomstatus, e.nombrec
                           FROM   dbo.cuota AS a INNER JOIN
                         dbo.empresa AS c ON a.idempresa = c.idempresa INNER JOIN
                         dbo.estatus AS d ON a.idstatus = d.idstatus INNER JOIN
                         dbo.coordinacion AS e ON a.idcoordinacion = e.idcoordinacion
                          WHERE a.idcuota = idcuota and d.idstatus=1", conn)
        Dim ds As New DataSet
        ' The grid binds to this named table.
        ds.Tables.Add("cuota")
        Adaptador.Fill(ds.Tables("cuota"))
        DataGridView1.DataSource = ds.Tables("cuota")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conn As New SqlClient.SqlConnection
        ' conexion is only set in Load, which runs before any click can happen.
        conn.ConnectionString = conexion

        ' The custom pattern always gives year-month-day text, whatever culture Load set.
        Dim fechaini As String = fechainitext.Value.ToString("yyyy-MM-dd")
        Dim fechafin As String = fechafintext.Value.ToString("yyyy-MM-dd")
        Dim Adaptador As New SqlClient.SqlDataAdapter("SELECT a.idcuota, a.fechac, a.totalc, a.cuentacrocc,c.razonsem,c.rfc, d.nomstatus, e.nombrec
                           FROM   dbo.cuota AS a INNER JOIN
                         dbo.empresa AS c ON a.idempresa = c.idempresa INNER JOIN
                         dbo.estatus AS d ON a.idstatus = d.idstatus INNER JOIN
                         dbo.coordinacion AS e ON a.idcoordinacion = e.idcoordinacion
                          WHERE a.idcuota = idcuota and c.razonsem = @razon and d.idstatus=1 and a.fechac between @fechaini and @fechafin", conn)
        ' The values go in as parameters, so quotes in a company name cannot change the SQL text;
        ' BETWEEN keeps rows on both boundary values.
        Adaptador.SelectCommand.Parameters.AddWithValue("@razon", Txtnombre.Text)
        Adaptador.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        Adaptador.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)
        Dim ds As New DataSet
        ds.Tables.Add("cuota")
        Adaptador.Fill(ds.Tables("cuota"))
        DataGridView1.DataSource = ds.Tables("cuota")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' An empty grid has no current row, so PagoCuota is left unchanged and the form stays
        ' open.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Cell 0 is idcuota, the first column in the SELECT.
        PagoCuota.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking the content of any cell has the same effect as the Seleccionar button; a header
    ''' click selects nothing.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        PagoCuota.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Me.Close()
    End Sub
End Class
