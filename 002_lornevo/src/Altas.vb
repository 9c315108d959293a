Imports System.Data.SqlClient

''' <summary>
''' Database access of the windows written for the program (Alta Empresas, Coordinaciones,
''' Conceptos, Nueva Factura): each statement runs with its values as parameters.
''' </summary>
Module Altas
    Private Const conexion As String = "Data Source=localhost;Initial Catalog=facturasc;Integrated Security=True"

    Function Tabla(sql As String, ParamArray parametros() As SqlParameter) As DataTable
        Dim adaptador As New SqlDataAdapter(sql, conexion)
        adaptador.SelectCommand.Parameters.AddRange(parametros)
        Dim resultado As New DataTable()
        adaptador.Fill(resultado)
        Return resultado
    End Function

    ''' <summary>True when a row was written; a statement the server refuses gives False.</summary>
    Function Ejecutar(sql As String, ParamArray parametros() As SqlParameter) As Boolean
        Try
            Using cn As New SqlConnection(conexion), cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddRange(parametros)
                cn.Open()
                Return cmd.ExecuteNonQuery() > 0
            End Using
        Catch ex As SqlException
            Return False
        End Try
    End Function
End Module
