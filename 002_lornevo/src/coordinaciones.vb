Imports System.Data.SqlClient

''' <summary>
''' Alta Coordinaciones: the rows of coordinacion, found, added, edited and deleted by id.
''' </summary>
Public Class coordinaciones
    ''' <summary>
    ''' Load binds idtext to the coordinacion ids and fills the grid. The new invoice window reads
    ''' the same ids into its own list.
    ''' </summary>
    Private Sub coordinaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        idtext.DataSource = Altas.Tabla("select * from coordinacion")
        idtext.DisplayMember = "idcoordinacion"
        idtext.ValueMember = "idcoordinacion"
        Listar()
    End Sub

    ''' <summary>
    ''' Every change that succeeds reloads the grid. The id list keeps the rows it had at load.
    ''' </summary>
    Private Sub Listar()
        DataGridView1.DataSource = Altas.Tabla("select * from coordinacion")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The find sends idtext.Text as @idcoordinacion. A match copies only nombrec.
        Dim fila = Altas.Tabla("select * from coordinacion where idcoordinacion = @idcoordinacion", New SqlParameter("@idcoordinacion", idtext.Text))
        If fila.Rows.Count > 0 Then
            txtnombrec.Text = fila.Rows(0)("nombrec").ToString()
        Else
            MessageBox.Show("LA COORDINACION NO EXISTE")
        End If
    End Sub

    ''' <summary>
    ''' The insert writes only nombrec and leaves idcoordinacion to the table. A refused insert
    ''' shows nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Altas.Ejecutar("insert into coordinacion (nombrec) values (@nombrec)",
                New SqlParameter("@nombrec", txtnombrec.Text)) Then
            Listar()
            MessageBox.Show("Se ha agregado Correctamente")
        End If
    End Sub

    ''' <summary>
    ''' Only nombrec is cleared. The chosen id stays in idtext.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        txtnombrec.Text = ""
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' An unknown id affects no rows and shows "error", the same message a refused update gets.
        If Altas.Ejecutar("update coordinacion set nombrec = @nombrec where idcoordinacion = @idcoordinacion",
                New SqlParameter("@idcoordinacion", idtext.Text),
                New SqlParameter("@nombrec", txtnombrec.Text)) Then
            Listar()
            MessageBox.Show("SE GENERARON CAMBIOS A LA COORDINACION")
        Else
            MessageBox.Show("error")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The message appears only when a row was deleted, and it ends with the id text.
        If Altas.Ejecutar("delete from coordinacion where idcoordinacion = @idcoordinacion", New SqlParameter("@idcoordinacion", idtext.Text)) Then
            Listar()
            MessageBox.Show("SE ELIMINO LA COORDINACION " + idtext.Text)
        End If
    End Sub
End Class
