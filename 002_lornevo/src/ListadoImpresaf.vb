' A selection form that lists invoices with status 1, each joined to its company and status names,
' and sends the chosen invoice id back to facturased.Txtidfac before closing. On load it fills the
' company combo from the empresa table and fills the grid with every status-1 invoice. Button1
' runs the query again, filtered by the selected company name and the two date pickers. Both a
' cell click and Button2 copy Cells(0) of the current row.
Imports System.Data.SqlClient

Public Class ListadoImpresaf
    Dim consulta As String
    Dim conexion As String
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte

    Dim cone As New propiedades
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Cells(0) is the FACTURA column (idfacturas), so the grid's column order must keep it
        ' first. A header click returns nothing.
        If e.RowIndex < 0 Then Exit Sub
        facturased.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString

        Me.Close()
    End Sub


    Private Sub ListadoImpresaf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Values shown on this form format with es-MX rules, but the date strings in Button1 use a
        ' fixed pattern and do not depend on this culture.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-MX")

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        'Para llenar el combo box con el nombre de las empresas
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from empresa"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        Txtnombre.DataSource = data.Tables(0)
        ' Display and value members are both razonsem, so Txtnombre.Text holds the company name
        ' that Button1 compares against e.razonsem.
        Txtnombre.DisplayMember = "razonsem"
        Txtnombre.ValueMember = "razonsem"
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        cone.conectar()
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Dim CXN As New SqlConnection
        CXN.ConnectionString = conexion
        Dim estatuscont As String = "1"
        ' The select lists idfacturas first, which is the column that the cell click and Button2
        ' read from Cells(0).
        Dim cmd As New SqlDataAdapter("select f.idfacturas, f.fecha,f.total,f.cantidadletra,f.cuentacroc, e.razonsem,e.rfc,es.nomstatus
        from facturas f inner join [empresa] e 
        on e.idempresa=f.idempresa inner join estatus es 
        on es.idstatus=f.idstatus where es.idstatus='" & estatuscont & "'", CXN)
        Dim DS As New DataSet
        ' Fill opens and closes the closed CXN itself, then loads the rows into the named
        ' "facturas" table that the grid binds to.
        DS.Tables.Add("facturas")
        cmd.Fill(DS.Tables("facturas"))
        DataGridView1.DataSource = DS.Tables("facturas")
        cone.desconectar()

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim CXN As New SqlConnection
        CXN.ConnectionString = conexion
        ' BETWEEN includes both bounds, so picking the same day twice returns that day's invoices;
        ' a start later than the end returns no rows.
        Dim fechaini As String = fechainitext.Value.ToString("yyyy-MM-dd")
        Dim fechafin As String = fechafintext.Value.ToString("yyyy-MM-dd")

        Dim cmd As New SqlDataAdapter("select f.idfacturas, f.fecha,f.total,f.cantidadletra,f.cuentacroc, e.razonsem,e.rfc,es.nomstatus
                    from facturas f inner join [empresa] e 
                    on e.idempresa=f.idempresa inner join estatus es 
                    on es.idstatus=f.idstatus where e.razonsem = @razon and es.idstatus=1 and f.fecha between @fechaini and @fechafin", CXN)
        cmd.SelectCommand.Parameters.AddWithValue("@razon", Txtnombre.Text)
        cmd.SelectCommand.Parameters.AddWithValue("@fechaini", fechaini)
        cmd.SelectCommand.Parameters.AddWithValue("@fechafin", fechafin)

        Dim DS As New DataSet
        DS.Tables.Add("facturas")
        cmd.Fill(DS.Tables("facturas"))
        DataGridView1.DataSource = DS.Tables("facturas")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' With no selected row, nothing is copied and the form stays open.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        facturased.Txtidfac.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString

        Me.Close()
    End Sub

    ''' <summary>
    ''' Changing either date does not refresh the grid; new results appear only when Button1 is
    ''' clicked.
    ''' </summary>
    Private Sub fechainitext_ValueChanged(sender As Object, e As EventArgs) Handles fechainitext.ValueChanged

    End Sub

    Private Sub fechafintext_ValueChanged(sender As Object, e As EventArgs) Handles fechafintext.ValueChanged

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Txtnombre_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
