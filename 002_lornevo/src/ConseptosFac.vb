Imports System.Data.SqlClient

''' <summary>
''' Alta Conceptos de Facturas: the rows of conseptos, found, added, edited and deleted by id.
''' </summary>
Public Class ConseptosFac
    ''' <summary>
    ''' Load binds idtext to the conseptos ids, then fills the grid. These are the rows the new
    ''' invoice window lists by descripcion.
    ''' </summary>
    Private Sub ConseptosFac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        idtext.DataSource = Altas.Tabla("select * from conseptos")
        idtext.DisplayMember = "idconseptos"
        idtext.ValueMember = "idconseptos"
        Listar()
    End Sub

    ''' <summary>
    ''' Every insert, update or delete that succeeds reloads the grid from conseptos. idtext is not
    ''' reloaded.
    ''' </summary>
    Private Sub Listar()
        DataGridView1.DataSource = Altas.Tabla("select * from conseptos")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Only the first matching row fills descripcion and precio. No match leaves both boxes
        ' unchanged.
        Dim fila = Altas.Tabla("select * from conseptos where idconseptos = @idconseptos", New SqlParameter("@idconseptos", idtext.Text))
        If fila.Rows.Count > 0 Then
            txtdescripcion.Text = fila.Rows(0)("descripcion").ToString()
            txtprecio.Text = fila.Rows(0)("precio").ToString()
        Else
            MessageBox.Show("EL CONCEPTO NO EXISTE")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The invoice window later finds a concept by its descripcion text and formats precio with
        ' a dot for decimals. The price saved here feeds that total.
        If Altas.Ejecutar("insert into conseptos (descripcion, precio) values (@descripcion, @precio)",
                New SqlParameter("@descripcion", txtdescripcion.Text),
                New SqlParameter("@precio", txtprecio.Text)) Then
            Listar()
            MessageBox.Show("Se ha agregado Correctamente")
        End If
    End Sub

    ''' <summary>
    ''' idtext is kept, so the cleared boxes can be filled again and sent as an update of the same
    ''' id.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        txtdescripcion.Text = ""
        txtprecio.Text = ""
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' If zero rows are affected, the id was not found, and "error" shows, the same as when the
        ' server refuses the statement.
        If Altas.Ejecutar("update conseptos set descripcion = @descripcion, precio = @precio where idconseptos = @idconseptos",
                New SqlParameter("@idconseptos", idtext.Text),
                New SqlParameter("@descripcion", txtdescripcion.Text),
                New SqlParameter("@precio", txtprecio.Text)) Then
            Listar()
            MessageBox.Show("SE GENERARON CAMBIOS AL CONCEPTO")
        Else
            MessageBox.Show("error")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' An unknown id removes nothing and shows no message. On success the id text is appended
        ' to the message.
        If Altas.Ejecutar("delete from conseptos where idconseptos = @idconseptos", New SqlParameter("@idconseptos", idtext.Text)) Then
            Listar()
            MessageBox.Show("SE ELIMINO EL CONCEPTO " + idtext.Text)
        End If
    End Sub
End Class
