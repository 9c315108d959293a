Imports System.Data.SqlClient

''' <summary>
''' Alta Empresas: the rows of empresa, found, added, edited and deleted by id.
''' </summary>
Public Class AltaEmpresas
    ''' <summary>
    ''' Load binds idtext to every empresa row with idempresa as both shown text and value, so the
    ''' id typed or picked is what the find, update and delete handlers send through idtext.Text.
    ''' </summary>
    Private Sub AltaEmpresas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        idtext.DataSource = Altas.Tabla("select * from empresa")
        idtext.DisplayMember = "idempresa"
        idtext.ValueMember = "idempresa"
        Listar()
    End Sub

    ''' <summary>
    ''' Listar re-reads the whole table into the grid after each insert, update or delete that
    ''' succeeds. idtext's list is bound only at load and is not re-read here.
    ''' </summary>
    Private Sub Listar()
        DataGridView1.DataSource = Altas.Tabla("select * from empresa")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The id goes to the server as a text parameter, so the server compares it with idempresa.
        Dim fila = Altas.Tabla("select * from empresa where idempresa = @idempresa", New SqlParameter("@idempresa", idtext.Text))
        ' With no matching row, the boxes keep their earlier text and only the message shows. With
        ' a match, the seven boxes fill from the first row, and ToString turns a database null
        ' into an empty text.
        If fila.Rows.Count > 0 Then
            txtnombreem.Text = fila.Rows(0)("nombreem").ToString()
            txtrazonsem.Text = fila.Rows(0)("razonsem").ToString()
            txtestadoem.Text = fila.Rows(0)("estadoem").ToString()
            txtdireccionem.Text = fila.Rows(0)("direccionem").ToString()
            txttelefonoem.Text = fila.Rows(0)("telefonoem").ToString()
            txtcorreoeleem.Text = fila.Rows(0)("correoeleem").ToString()
            txtrfc.Text = fila.Rows(0)("rfc").ToString()
        Else
            MessageBox.Show("LA EMPRESA NO EXISTE")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' idempresa is left out of the insert, so the table supplies it. Ejecutar gives True only
        ' when a row was affected and False when the server refuses the statement, so a failed
        ' insert shows no message here.
        If Altas.Ejecutar("insert into empresa (nombreem, razonsem, estadoem, direccionem, telefonoem, correoeleem, rfc) values (@nombreem, @razonsem, @estadoem, @direccionem, @telefonoem, @correoeleem, @rfc)",
                New SqlParameter("@nombreem", txtnombreem.Text),
                New SqlParameter("@razonsem", txtrazonsem.Text),
                New SqlParameter("@estadoem", txtestadoem.Text),
                New SqlParameter("@direccionem", txtdireccionem.Text),
                New SqlParameter("@telefonoem", txttelefonoem.Text),
                New SqlParameter("@correoeleem", txtcorreoeleem.Text),
                New SqlParameter("@rfc", txtrfc.Text)) Then
            Listar()
            MessageBox.Show("Se ha agregado Correctamente")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Only the seven data boxes are cleared. idtext keeps its id, so a later update or delete
        ' still targets that row.
        txtnombreem.Text = ""
        txtrazonsem.Text = ""
        txtestadoem.Text = ""
        txtdireccionem.Text = ""
        txttelefonoem.Text = ""
        txtcorreoeleem.Text = ""
        txtrfc.Text = ""
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' SqlClient binds parameters by name, so @idempresa can come first in the list. An id that
        ' matches no row affects 0 rows, and it shows "error" just as a refused statement does.
        If Altas.Ejecutar("update empresa set nombreem = @nombreem, razonsem = @razonsem, estadoem = @estadoem, direccionem = @direccionem, telefonoem = @telefonoem, correoeleem = @correoeleem, rfc = @rfc where idempresa = @idempresa",
                New SqlParameter("@idempresa", idtext.Text),
                New SqlParameter("@nombreem", txtnombreem.Text),
                New SqlParameter("@razonsem", txtrazonsem.Text),
                New SqlParameter("@estadoem", txtestadoem.Text),
                New SqlParameter("@direccionem", txtdireccionem.Text),
                New SqlParameter("@telefonoem", txttelefonoem.Text),
                New SqlParameter("@correoeleem", txtcorreoeleem.Text),
                New SqlParameter("@rfc", txtrfc.Text)) Then
            Listar()
            MessageBox.Show("SE GENERARON CAMBIOS A LA EMPRESA")
        Else
            MessageBox.Show("error")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' An unknown id deletes nothing and shows nothing. On success the message ends with the id
        ' text, for example "SE ELIMINO LA EMPRESA 7".
        If Altas.Ejecutar("delete from empresa where idempresa = @idempresa", New SqlParameter("@idempresa", idtext.Text)) Then
            Listar()
            MessageBox.Show("SE ELIMINO LA EMPRESA " + idtext.Text)
        End If
    End Sub
End Class
