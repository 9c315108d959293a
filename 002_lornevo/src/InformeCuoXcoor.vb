' Lists quota totals from the facturasc database in a grid and can filter them by coordination,
' status and date range, showing the filtered sum as currency text. Load fills the coordination
' and status combo boxes and the unfiltered grid. Picking a status copies its id into
' Txtidestatus. Button1 then filters with that id, the coordination box text and the two date
' pickers, and Button2 restores the full list. Every handler reads the shared conexion field,
' which is only set in Load, so Load must run before any query.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading
Imports CrystalDecisions.CrystalReports.Engine
Public Class InformeCuoXcoor
    Dim consulta, conexion As String
    Public Adatador As SqlDataAdapter
    Dim data As DataSet
    Public miReporte As Object
    Dim cone As New propiedades()
    Private Sub InformeCuoXcoor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the es-MX culture for this thread, so later culture-dependent formatting on the
        ' form follows Mexican Spanish conventions.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet
        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        '-----------------------CONSULTAR COGNACION-------------------
        consulta = "select * from coordinacion"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet

        ' Fill opens and closes the connection itself, so no explicit Open or Close is needed
        ' here.
        Adatador.Fill(data)

        ' Display and value both use idcoordinacion, so idbox.Text holds the raw id that Button1
        ' sends as a query parameter.
        idbox.DataSource = data.Tables(0)
        idbox.DisplayMember = "idcoordinacion"
        idbox.ValueMember = "idcoordinacion"
        '---------------------------------------------------------
        '--------------------Estatus-----------------------

        consulta = "select * from estatus"
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet

        Adatador.Fill(data)

        ' The display and value members are set before the data source. Binding may raise
        ' SelectedIndexChanged at once, and that handler looks the status up by its display text,
        ' which must already be nomstatus.
        cbostatus.DisplayMember = "nomstatus"
        cbostatus.ValueMember = "idstatus"
        cbostatus.DataSource = data.Tables(0)
        '----------------------------------------------------------

        conexion = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"
        cone.conectar()
        Adatador = New SqlDataAdapter(consulta, conexion)
        data = New DataSet

        Dim CN As New SqlConnection
        CN.ConnectionString = conexion

        Dim DA As New SqlDataAdapter("select idcuota,fechac,totalc,cuentacrocc,razonsem,nomstatus,
                                                idcoordinacion,nombrec from cuotatotales", CN)

        Dim DS As New DataSet
        ' The named table is added empty, and Fill builds its columns and rows from the query
        ' result.
        DS.Tables.Add("cuotatotales")
        DA.Fill(DS.Tables("cuotatotales"))
        DataGridView1.DataSource = DS.Tables("cuotatotales")
    End Sub


    Private Sub cbostatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbostatus.SelectedIndexChanged
        Dim CN As New SqlConnection

        CN.ConnectionString = conexion

        ' Finds the status by its visible name and takes the first column of the first match as
        ' its id. When nothing matches, Txtidestatus keeps its previous value.
        Dim DA As New SqlDataAdapter("Select * from estatus where nomstatus = @nomstatus", CN)
        DA.SelectCommand.Parameters.AddWithValue("@nomstatus", cbostatus.Text)

        Dim DS As New DataSet

        DA.Fill(DS, "datos")

        If DS.Tables("datos").Rows.Count > 0 Then

            Txtidestatus.Text = DS.Tables("datos").Rows(0)(0).ToString


        End If
    End Sub

    Private Sub fechafintext_ValueChanged(sender As Object, e As EventArgs) Handles fechafintext.ValueChanged

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub fechainitext_ValueChanged(sender As Object, e As EventArgs) Handles fechainitext.ValueChanged

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim CN As New SqlConnection
        Dim fecha1, fecha2 As String

        CN.ConnectionString = conexion
        ' Dates are sent as yyyy-MM-dd strings. BETWEEN includes both ends of the range.
        fecha1 = fechainitext.Value.ToString("yyyy-MM-dd")
        fecha2 = fechafintext.Value.ToString("yyyy-MM-dd")
        Dim DA As New SqlDataAdapter("select idcuota,fechac,totalc,cuentacrocc,razonsem,nomstatus,idcoordinacion,nombrec from cuotatotales where idcoordinacion =
                @idcoordinacion and idstatus = @idstatus and fechac between @fecha1 and @fecha2", CN)
        DA.SelectCommand.Parameters.AddWithValue("@idcoordinacion", idbox.Text)
        DA.SelectCommand.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
        DA.SelectCommand.Parameters.AddWithValue("@fecha1", fecha1)
        DA.SelectCommand.Parameters.AddWithValue("@fecha2", fecha2)

        Dim DS As New DataSet
        DS.Tables.Add("cuotatotales")
        DA.Fill(DS.Tables("cuotatotales"))
        DataGridView1.DataSource = DS.Tables("cuotatotales")



        Dim ds2 As DataSet = New DataSet
        ' The server builds the total text itself. MONEY with CONVERT style 1 adds thousands
        ' separators and two decimals, so a sum of 1234.5 becomes $1,234.50. SUM always returns
        ' one row, so the check below always passes. With no matching rows the value is NULL, and
        ' DBNull's ToString clears the textbox.
        Dim da2 As SqlDataAdapter = New SqlDataAdapter("SELECT'$' + CONVERT(VARCHAR(40), CAST(SUM(totalc) AS MONEY), 1) from cuotatotales where  idcoordinacion =
                @idcoordinacion and idstatus = @idstatus and fechac between @fecha1 and @fecha2", CN)
        da2.SelectCommand.Parameters.AddWithValue("@idcoordinacion", idbox.Text)
        da2.SelectCommand.Parameters.AddWithValue("@idstatus", Txtidestatus.Text)
        da2.SelectCommand.Parameters.AddWithValue("@fecha1", fecha1)
        da2.SelectCommand.Parameters.AddWithValue("@fecha2", fecha2)
        da2.Fill(ds2, "datos")

        If ds2.Tables("datos").Rows.Count > 0 Then

            totalestxt.Text = ds2.Tables("datos").Rows(0)(0).ToString

        End If

    End Sub

    Private Sub totalestxt_Click(sender As Object, e As EventArgs) Handles totalestxt.Click

    End Sub

    Private Sub Empresa_Enter(sender As Object, e As EventArgs) Handles Empresa.Enter

    End Sub

    ''' <summary>
    ''' Re-runs the same unfiltered query as Load. The filter controls keep their values, and the
    ''' total text is left as it was.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim CN As New SqlConnection

        CN.ConnectionString = conexion

        Dim DA As New SqlDataAdapter("select idcuota,fechac,totalc,cuentacrocc,razonsem,nomstatus,
                                                idcoordinacion,nombrec from cuotatotales", CN)

        Dim DS As New DataSet
        DS.Tables.Add("cuotatotales")
        DA.Fill(DS.Tables("cuotatotales"))
        DataGridView1.DataSource = DS.Tables("cuotatotales")
    End Sub

    Private Sub Txtidestatus_TextChanged(sender As Object, e As EventArgs) Handles Txtidestatus.TextChanged

    End Sub

End Class
