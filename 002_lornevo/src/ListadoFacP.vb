' Lets the user choose an invoice and hand its id to the Pagofac form. On load, the form fills a
' company combo from the empresa table and fills the grid with every invoice joined to its
' company, status and coordination, keeping only status 1. Button1 narrows the grid to the chosen
' company and a date range. A cell click or Button2 copies the id from the current row into
' Pagofac and closes this form. Both queries use the connection string that Load stores in the
' conexion field, so Load must run first.
Imports System.Data.SqlClient
Imports System.Threading


Public Class ListadoFacP
    Dim consulta As String
    Dim conexion As String
    ''' <summary>
    ''' Public, but only this form's Load assigns it; each step replaces it with a new adapter.
    ''' </summary>
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte As Object
    Dim cone As propiedades = New propiedades

    Private Sub ListadoFacP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-MX")
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from empresa"

        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        ' Both DisplayMember and ValueMember are razonsem, so the combo's Text is the same value
        ' that Button1 compares against c.razonsem.
        Txtnombre.DataSource = data.Tables(0)
        Txtnombre.DisplayMember = "razonsem"
        Txtnombre.ValueMember = "razonsem"

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        cone.conectar()

        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet


        ' conexion already holds the string set just above, and Button1_Click reuses this field.
        Dim conBase As New SqlConnection
        conBase.ConnectionString = conexion

        Dim AdapterBasesC As New SqlDataAdapter("SELECT a.idfacturas, a.fecha, a.total, a.cuentacroc,c.razonsem,c.rfc, d.nomstatus, e.nombrec
                           FROM   dbo.facturas AS a INNER JOIN
                         dbo.empresa AS c ON a.idempresa = c.idempresa INNER JOIN
                         dbo.estatus AS d ON a.idstatus = d.idstatus INNER JOIN
                         dbo.coordinacion AS e ON a.idcoordinacion = e.idcoordinacion
                          WHERE a.idfacturas = idfacturas and d.idstatus=1", conBase)

        Dim conjuntoDatos As New DataSet
        ' The table is created and named first so that Fill loads the rows into that named table
        ' and the grid binds to it.
        conjuntoDatos.Tables.Add("facturas")
        AdapterBasesC.Fill(conjuntoDatos.Tables("facturas"))
        Me.DataGridView1.DataSource = conjuntoDatos.Tables("facturas")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conBase As New SqlConnection
        conBase.ConnectionString = conexion
        ' The fixed yyyy-MM-dd pattern keeps the parameter text the same whatever culture Load set
        ' on the thread.
        Dim fechaini As String = fechainitext.Value.ToString("yyyy-MM-dd")
        Dim fechafin As String = fechafintext.Value.ToString("yyyy-MM-dd")

        Dim AdapterBasesC As New SqlDataAdapter("SELECT a.idfacturas, a.fecha, a.total, a.cuentacroc,c.razonsem,c.rfc, d.nomstatus, e.nombrec
                           FROM   dbo.facturas AS a INNER JOIN
                         dbo.empresa AS c ON a.idempresa = c.idempresa INNER JOIN
                         dbo.estatus AS d ON a.idstatus = d.idstatus INNER JOIN
                         dbo.coordinacion AS e ON a.idcoordinacion = e.idcoordinacion
                          WHERE a.idfacturas = idfacturas and c.razonsem = @razonsem and d.idstatus=1 and a.fecha between @fechaIni and @fechaFin", conBase)
        AdapterBasesC.SelectCommand.Parameters.AddWithValue("@razonsem", Txtnombre.Text)
        AdapterBasesC.SelectCommand.Parameters.AddWithValue("@fechaIni", fechaini)
        AdapterBasesC.SelectCommand.Parameters.AddWithValue("@fechaFin", fechafin)

        Dim conjuntoDatos As New DataSet
        conjuntoDatos.Tables.Add("facturas")
        AdapterBasesC.Fill(conjuntoDatos.Tables("facturas"))
        Me.DataGridView1.DataSource = conjuntoDatos.Tables("facturas")
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Cells(0) is the FACTURA column bound to idfacturas, so moving that column changes what
        ' is handed to Pagofac. A header click hands on nothing.
        If e.RowIndex < 0 Then Exit Sub
        Pagofac.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Without a current row, Cells(0) would fail, so the handler stops and Pagofac is left
        ' unchanged.
        If DataGridView1.CurrentRow Is Nothing Then Return
        Pagofac.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        Me.Close()
    End Sub
End Class
