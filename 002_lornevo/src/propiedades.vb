Imports System.Data.SqlClient

Public Class propiedades
    ''' <summary>
    ''' All methods share this one connection, and each opens it and closes it again before
    ''' returning.
    ''' </summary>
    Public cn As New SqlConnection("Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True")
    Dim cmb As SqlCommandBuilder
    Public ds As New DataSet, da As SqlDataAdapter, comando As SqlClient.SqlCommand

    ''' <summary>
    ''' Opens and then closes the connection in Finally, so it always ends closed; a failed open
    ''' only shows a message box.
    ''' </summary>
    Sub conectar()

        Try

            cn.Open()
        Catch ex As Exception
            MessageBox.Show("error")
        Finally
            cn.Close()
        End Try

    End Sub

    Sub desconectar()
        cn.Close()
    End Sub

    Sub Consulta(sql As String, tabla As String)
        ' Removes every earlier table, so the DataSet holds only this query's result.
        ds.Tables.Clear()
        da = New SqlDataAdapter(sql, cn)
        ' The builder gives da the insert, update and delete commands that a later da.Update would
        ' run against the filled table.
        cmb = New SqlCommandBuilder(da)
        da.Fill(ds, tabla)
    End Sub

    Function insertarfac(sql As String, ParamArray parametros() As SqlParameter)
        cn.Open()
        comando = New SqlClient.SqlCommand(sql, cn)
        comando.Parameters.AddRange(parametros)
        Dim temp As Integer
        Try
            temp = comando.ExecuteNonQuery()
        Finally
            cn.Close()
        End Try
        ' True only when at least one row was affected; an exception from the command still
        ' propagates after Finally closes the connection.
        If temp > 0 Then
            insertarfac = True
        Else
            insertarfac = False
        End If
    End Function


    Function Actualizar(tabla As String, campos As String, condicion As String, ParamArray parametros() As SqlParameter)
        cn.Open()
        Dim sql As String
        ' Only the values in parametros are bound; the names and clauses go in as text, e.g.
        ' ("clientes","nombre=@n","id=@id") gives "update clientes set nombre=@n where id=@id".
        sql = "update " + tabla + " set " + campos + " where " + condicion
        comando = New SqlClient.SqlCommand(sql, cn)
        comando.Parameters.AddRange(parametros)
        Dim temp As Integer
        Try
            temp = comando.ExecuteNonQuery()
        Finally
            cn.Close()
        End Try
        If temp > 0 Then
            Actualizar = True
        Else
            Actualizar = False
        End If

    End Function

    Function Eliminar(tabla, condicion)
        cn.Open()
        Dim sql As String
        ' No parameters can be bound here, so any values must already be written into condicion.
        sql = "delete from " + tabla + " where " + condicion
        comando = New SqlClient.SqlCommand(sql, cn)
        Dim temp As Integer
        Try
            temp = comando.ExecuteNonQuery()
        Finally
            cn.Close()
        End Try
        If temp > 0 Then
            Eliminar = True
        Else
            Eliminar = False
        End If

    End Function


    Sub FormatoMoneda(ByRef xTBox As TextBox)
        If xTBox.Text <> String.Empty Then
            Dim Valor As Decimal
            ' Parsing uses the current culture and throws on non-numeric text; with en-US,
            ' "1234.5" becomes "1,234.50".
            Valor = Convert.ToDecimal(xTBox.Text)
            xTBox.Text = Valor.ToString("#,##0.00")
        End If
    End Sub


End Class
