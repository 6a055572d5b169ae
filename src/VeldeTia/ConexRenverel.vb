Imports System.Data.SqlClient

Public Module ConexRenverel
    ''' <summary>
    ''' Comprueba que la instancia de SQL recién instalada acepta conexiones en su puerto fijo
    ''' (InfoSQL.PuertoRENVEREL) de esta máquina, con el usuario de Windows que instala.
    ''' </summary>
    Public Function AsegurarConexionSQL() As Boolean
        Dim Cadena As New SqlConnectionStringBuilder With {
            .DataSource = $"127.0.0.1,{BelsaNor.InfoSQL.PuertoRENVEREL}",
            .IntegratedSecurity = True,
            .ConnectTimeout = 15
        }
        Try
            Using Conexion As New SqlConnection(Cadena.ConnectionString)
                Conexion.Open()
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function
End Module
