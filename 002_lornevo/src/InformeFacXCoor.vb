' Windows form that lists invoice totals from the facturatotales view and filters them by
' coordination, status and date range. Load fills the coordination and status combo boxes and
' shows every invoice in the grid. Picking a status copies its id into Txtidestatus, which Button1
' then uses with the coordination and dates to filter the grid and show the summed total. Button2
' shows the full list again. The handlers depend on the conexion string that Load sets.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading

Public Class InformeFacXCoor
    Dim consulta As String
    ''' <summary>
    ''' Connection string set in Load and reused by every handler's SqlConnection.
    ''' </summary>
    Dim conexion As String
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte
    Dim cone As New propiedades


    Private Sub InformeFacXCoor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the culture for this thread only, which affects how values are formatted and parsed
        ' on it.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        consulta = "select * from coordinacion"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        ' idcoordinacion serves as both the display and value member, so idbox.Text is the
        ' coordination id itself.
        idbox.DataSource = data.Tables(0)
        idbox.DisplayMember = "idcoordinacion"
        idbox.ValueMember = "idcoordinacion"
        consulta = "select * from estatus"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Adatador.Fill(data)
        cbostatus.DisplayMember = "nomstatus"
        cbostatus.ValueMember = "idstatus"
        ' DataSource is assigned after DisplayMember and ValueMember, so when binding selects the
        ' first row, cbostatus.Text is already the status name that the lookup handler searches
        ' for.
        cbostatus.DataSource = data.Tables(0)
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        cone.conectar()
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        Dim dtconexion = New SqlConnection
        dtconexion.ConnectionString = conexion
        Dim dta = New SqlDataAdapter("select idfacturas,fecha,total,cuentacroc,razonsem,nomstatus,idcoordinacion,nombrec from facturatotales",
                                     dtconexion)
        Dim ds = New DataSet()
        ds.Tables.Add("facturatotales")
        ' Fill opens and closes the connection itself, so no explicit Open is needed.
        dta.Fill(ds.Tables("facturatotales"))
        DataGridView1.DataSource = ds.Tables("facturatotales")


    End Sub

    Private Sub cbostatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbostatus.SelectedIndexChanged

        Dim dtconexion As New SqlConnection
        dtconexion.ConnectionString = conexion
        ' Looks up the status by its displayed name instead of using SelectedValue. The result is
        ' kept in Txtidestatus for the filter query.
        Dim dta As New SqlDataAdapter("Select * from estatus where nomstatus =@nomstatus", dtconexion)
        dta.SelectCommand.Parameters.AddWithValue("@nomstatus", cbostatus.Text)
        Dim ds As New DataSet
        dta.Fill(ds, "datos")

        ' If no row matches, Txtidestatus keeps its previous value.
        If ds.Tables("datos").Rows.Count > 0 Then
            Txtidestatus.Text = ds.Tables("datos").Rows(0).Item(0).ToString

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dtconexion As New SqlConnection
        dtconexion.ConnectionString = conexion
        Dim finicio As String
        ' The fixed yyyy-MM-dd pattern produces a date string that SQL Server reads the same way
        ' whatever the thread culture is. BETWEEN includes both end dates.
        finicio = fechainitext.Value.ToString("yyyy-MM-dd")
        Dim ffin As String
        ffin = fechafintext.Value.ToString("yyyy-MM-dd")
        Dim dta As New SqlDataAdapter("select idfacturas,fecha,total,cuentacroc,razonsem,nomstatus,idcoordinacion,nombrec from facturatotales where idcoordinacion =
                @idcoor and idstatus=@idstatus and fecha between @finicio and @ffin", dtconexion)
        ' All four values are passed as parameters, so the text typed in the controls is never
        ' spliced into the SQL.
        dta.SelectCommand.Parameters.AddWithValue("@idcoor", idbox.Text)
        dta.SelectCommand.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
        dta.SelectCommand.Parameters.AddWithValue("@finicio", finicio)
        dta.SelectCommand.Parameters.AddWithValue("@ffin", ffin)
        Dim ds As New DataSet()
        ds.Tables.Add("facturatotales")
        dta.Fill(ds.Tables("facturatotales"))
        DataGridView1.DataSource = ds.Tables("facturatotales")
        'Codigos para sacar la suma de los registros del datagrid

        Dim totaliq As New DataSet
        ' Style 1 of CONVERT on MONEY adds thousands separators and two decimals, so a sum of
        ' 1234.5 becomes "$1,234.50". With no matching rows, SUM is NULL and the concatenation is
        ' NULL too.
        Dim dta1 As New SqlDataAdapter("    SELECT'$' + CONVERT(VARCHAR(40), CAST(SUM(total) AS MONEY), 1) from facturatotales where  idcoordinacion =
                @idcoor and idstatus=@idstatus and fecha between @finicio and @ffin", dtconexion)
        dta1.SelectCommand.Parameters.AddWithValue("@idcoor", idbox.Text)
        dta1.SelectCommand.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
        dta1.SelectCommand.Parameters.AddWithValue("@finicio", finicio)
        dta1.SelectCommand.Parameters.AddWithValue("@ffin", ffin)

        dta1.Fill(totaliq, "datos")


        ' An aggregate query always returns one row, so a NULL total shows up as an empty string
        ' in totalestxt.
        If totaliq.Tables("datos").Rows.Count > 0 Then
            totalestxt.Text = totaliq.Tables("datos").Rows(0).Item(0).ToString

        End If

    End Sub

    ''' <summary>
    ''' Reloads the unfiltered list that Load showed, but leaves totalestxt and the filter controls
    ''' unchanged.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim dtconexion As New SqlConnection
        dtconexion.ConnectionString = conexion
        Dim dta As New SqlDataAdapter("select idfacturas,fecha,total,cuentacroc,razonsem,nomstatus,
                                                idcoordinacion,nombrec from facturatotales", dtconexion)

        Dim ds As New DataSet()
        ds.Tables.Add("facturatotales")
        dta.Fill(ds.Tables("facturatotales"))
        DataGridView1.DataSource = ds.Tables("facturatotales")
    End Sub


End Class
