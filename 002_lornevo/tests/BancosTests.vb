''' <summary>The Bancos window ("Alta Bancos") against the SQL Server stand-in.</summary>
Public Class BancosTests
    ''' <summary>
    ''' Agregar types the name, clicks Button1 and requires exactly the one success message. It then
    ''' reads the new idbanco back from bancos by that name and returns the first row found, so
    ''' callers pass a name from Unico.
    ''' </summary>
    Private Function Agregar(ventana As lornevo.Bancos, nombre As String) As Integer
        ventana.descBox2.Text = nombre
        Assert.Equal({"Se ha agregado Correctamente"}, Mensajes(Sub() ventana.Button1.PerformClick()))
        Return CInt(Filas("select idbanco from bancos where banco = @banco", "@banco", nombre)(0)(0))
    End Function

    <Fact>
    Public Sub AgregarAddsTheBankAndTheGridShowsIt()
        Using ventana As New lornevo.Bancos()
            ventana.Show()
            Dim nombre = Unico("Banco")
            Agregar(ventana, nombre)
            ' CType needs the grid's DataSource to be a DataTable and throws if it is not, which
            ' fails the test.
            Dim tabla = CType(ventana.DataGridView1.DataSource, DataTable)
            Assert.Contains(tabla.Rows.Cast(Of DataRow)(), Function(fila) CStr(fila("banco")) = nombre)
        End Using
    End Sub

    <Fact>
    Public Sub BuscarFillsTheNameOfTheIdOrSaysItDoesNotExist()
        Using ventana As New lornevo.Bancos()
            ventana.Show()
            Dim nombre = Unico("Banco")
            Dim id = Agregar(ventana, nombre)
            ' Clearing descBox2 first shows that the search itself writes the name back. Otherwise
            ' the text left there by Agregar would pass the check.
            ventana.descBox2.Text = ""
            ventana.idbancotext.Text = id.ToString()
            Assert.Empty(Mensajes(Sub() ventana.Button6.PerformClick()))
            Assert.Equal(nombre, ventana.descBox2.Text)

            ' This test takes 999999 as an id that bancos lacks, so the search must show only the
            ' not-exists message.
            ventana.idbancotext.Text = "999999"
            Assert.Equal({"EL BANCO NO EXISTE"}, Mensajes(Sub() ventana.Button6.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub EditarRenamesTheBank()
        Using ventana As New lornevo.Bancos()
            ventana.Show()
            Dim id = Agregar(ventana, Unico("Banco"))
            Dim nuevo = Unico("Renombrado")
            ventana.idbancotext.Text = id.ToString()
            ventana.descBox2.Text = nuevo
            Assert.Equal({"SE GENERARON CAMBIOS AL BANCO"}, Mensajes(Sub() ventana.Button3.PerformClick()))
            ' The new name is read from the table, not from the window.
            Assert.Equal(nuevo, Filas("select banco from bancos where idbanco = @id", "@id", id)(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub EliminarRemovesTheBank()
        Using ventana As New lornevo.Bancos()
            ventana.Show()
            Dim id = Agregar(ventana, Unico("Banco"))
            ventana.idbancotext.Text = id.ToString()
            ' The message ends with the id, so id 42 would give "SE ELIMINO EL BANCO 42". The next
            ' line checks that the row is gone.
            Assert.Equal({"SE ELIMINO EL BANCO " & id}, Mensajes(Sub() ventana.Button5.PerformClick()))
            Assert.Equal(0, Filas("select * from bancos where idbanco = @id", "@id", id).Count)
        End Using
    End Sub
End Class
