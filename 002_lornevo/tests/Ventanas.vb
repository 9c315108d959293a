Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' Helpers of the window tests: the program's connection string, message boxes closed and read
''' while an action runs, and values read straight from the database.
''' </summary>
Friend Module Ventanas
    Public Const Conexion As String = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"

    ''' <summary>
    ''' Runs accion, closes each message box and modal window that it shows and returns their
    ''' texts: a message box's message, a report window's viewer text, another window's title.
    ''' </summary>
    Public Function Mensajes(accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Using reloj As New Timer With {.Interval = 20}
            AddHandler reloj.Tick,
                Sub()
                    For Each ventana As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If ventana.GetType().Name = "MessageBoxForm" Then
                            textos.Add(CStr(ventana.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ventana)))
                            ventana.Close()
                        ElseIf ventana.Modal Then
                            Dim visor = ventana.Controls.Find("CrystalReportViewer1", True)
                            textos.Add(If(visor.Length > 0, visor(0).Text, ventana.Text))
                            ventana.Close()
                        End If
                    Next
                End Sub
            reloj.Start()
            accion()
        End Using
        Return textos
    End Function

    ''' <summary>Adds parameters given as name, value, name, value...</summary>
    Public Sub AgregarParametros(coleccion As SqlParameterCollection, parametros() As Object)
        For i = 0 To parametros.Length - 1 Step 2
            coleccion.AddWithValue(CStr(parametros(i)), parametros(i + 1))
        Next
    End Sub

    ''' <summary>The rows of a query, with its parameters given as name, value, name, value...</summary>
    Public Function Filas(sql As String, ParamArray parametros() As Object) As DataRowCollection
        Using adaptador As New SqlDataAdapter(sql, Conexion)
            AgregarParametros(adaptador.SelectCommand.Parameters, parametros)
            Dim tabla As New DataTable()
            adaptador.Fill(tabla)
            Return tabla.Rows
        End Using
    End Function

    ''' <summary>Runs a statement with its parameters given as name, value, name, value...</summary>
    Public Sub Ejecutar(sql As String, ParamArray parametros() As Object)
        Using conexionBd As New SqlConnection(Conexion), comando As New SqlCommand(sql, conexionBd)
            AgregarParametros(comando.Parameters, parametros)
            conexionBd.Open()
            comando.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a label.</summary>
    Public Sub Clic(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>A name no other test run has used.</summary>
    Public Function Unico(prefijo As String) As String
        Return prefijo & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function
End Module
