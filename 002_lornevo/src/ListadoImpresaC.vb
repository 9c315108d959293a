' Lists fee ("cuota") records joined with their company and status, lets the user narrow them, and
' sends the chosen record's id back to the cuotased form. Load fills the company combo from the
' empresa table and shows every status-1 record. Button1 narrows the list by company name and date
' range, reusing the conexion string that Load stored. A content click, a double click or Button2
' copies the current row's first cell into cuotased.Txtidfac and closes this form.
Imports System.Globalization
Imports System.Data.SqlClient
Imports System.Threading

Public Class ListadoImpresaC
    Private consulta As String
    Private conexion As String
    ''' <summary>
    ''' Each query below replaces this adapter; the grid's own queries use local adapters instead.
    ''' </summary>
    Public Adatador As SqlDataAdapter
    Private data As DataSet
    ''' <summary>
    ''' Declared without a type, so it is Object and late-bound.
    ''' </summary>
    Public miReporte

    Private Sub DataGridView1_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
        ' Cells(0) is the FACTURA column bound to idcuota, so reordering columns changes what is
        ' returned; a header click returns nothing.
        If e.RowIndex < 0 Then Exit Sub
        My.Forms.cuotased.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Me.Close()
    End Sub
    ''' <summary>
    ''' Its conectar method is called once during Load.
    ''' </summary>
    Dim cone As New propiedades
    Private Sub ListadoImpresaC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Changes formatting for the whole UI thread, not just this form, so numbers and dates
        ' shown in the grid follow Mexican conventions.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()

        '---------------------------------------------------LLENAR COMBO BOX------------------------------------------------------
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from empresa"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        Adatador.Fill(data)
        ' The display and value members are both razonsem, so Txtnombre.Text is the company name
        ' that Button1 matches exactly.
        Txtnombre.DataSource = data.Tables(0)
        Txtnombre.DisplayMember = "razonsem"
        Txtnombre.ValueMember = "razonsem"
        '---------------------------------------------------CARGA DE DATATABLE------------------------------------------------------
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        cone.conectar()
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet()
        Dim conexio As New SqlClient.SqlConnection
        conexio.ConnectionString = conexion
        ' This is the same status filter that Button1 writes as a literal 1, so both lists only
        ' ever show status-1 records.
        Dim estatus As String = "1"
        Dim cadena As String = "select c.idcuota, c.fechac,c.totalc,c.cantidadletrac,c.cuentacrocc, e.razonsem,e.rfc,es.nomstatus
        from cuota c inner join [empresa] e 
        on e.idempresa=c.idempresa inner join estatus es 
        on es.idstatus=c.idstatus where es.idstatus=@estatus"
        Dim da3 As New SqlDataAdapter(cadena, conexio)
        da3.SelectCommand.Parameters.AddWithValue("@estatus", estatus)

        Dim ds3 As New DataSet
        ds3.Tables.Add("cuota")
        ' The grid gets a fresh table on each fill, replacing the previous binding rather than
        ' appending to it.
        da3.Fill(ds3.Tables("cuota"))
        DataGridView1.DataSource = ds3.Tables("cuota")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim conexio As New SqlClient.SqlConnection

        conexio.ConnectionString = conexion
        ' BETWEEN includes both ends, but the end date converts to midnight, so a row stamped at
        ' noon on the end day falls outside the range.
        Dim fechaini As String = fechainitext.Value.ToString("yyyy-MM-dd")
        Dim fechafin As String = fechafintext.Value.ToString("yyyy-MM-dd")
        Dim da3 As New SqlDataAdapter("select c.idcuota, c.fechac , c.totalc ,c.cantidadletrac,c.cuentacrocc, e.razonsem,e.rfc,es.nomstatus
                    from cuota c inner join [empresa] e 
                    on e.idempresa=c.idempresa inner join estatus es 
                    on es.idstatus=c.idstatus where e.razonsem =@razonsem and es.idstatus=1 and c.fechac between @fechaini and @fechafin", conexio)
        ' Text typed into the combo that matches no company returns an empty grid.
        da3.SelectCommand.Parameters.AddWithValue("@razonsem", Txtnombre.Text)
        da3.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        da3.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)
        Dim ds3 As New DataSet
        ds3.Tables.Add("cuota")
        da3.Fill(ds3.Tables("cuota"))
        DataGridView1.DataSource = ds3.Tables("cuota")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This guard prevents a null reference when the grid has no rows.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        My.Forms.cuotased.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' A header click gives RowIndex -1. Because a single click on content closes the form, the
        ' double-click handler rarely gets to run.
        If e.RowIndex < 0 Then Exit Sub
        My.Forms.cuotased.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Me.Close()
    End Sub
End Class
