''' <summary>
''' Login check for the server hosts. DefaultServerHandler answers it from the database, accepting a
''' user configured for the default terminal on an active server that listens on the given port.
''' </summary>
Public Interface IServerHandler
  Function Autenticar(ByVal usuario As String, ByVal clave As String, ByVal puerto As Integer, ByVal direccion As Uri) As Boolean
End Interface

Public Class DefaultServerHandler
  Implements IServerHandler
  Private _sesiones As SessionHolder

  ''' <summary>
  ''' Accepts a login of the users configured for this terminal's active server on the port
  ''' (Config_WebService_Usuarios under Config_WebService_Servidores), with its password.
  ''' </summary>
  Public Function Autenticar(ByVal usuario As String, ByVal clave As String, ByVal puerto As Integer, ByVal direccion As Uri) As Boolean Implements IServerHandler.Autenticar
    ' A null or empty user fails at once, before any query.
    If String.IsNullOrEmpty(usuario) Then Return False
    Dim Usuarios As New CapaDatos.DsConfigWebService.Config_WebService_UsuariosDataTable
    Using Adaptador As New CapaUtil.zTableAdapter
      Adaptador.MostrarMensajesError = False
      ' The terminal, port and login travel as SQL parameters. The join keeps only users whose
      ' server row matches on terminal and server line, is active, and listens on the port.
      Adaptador.FillConParametros(Usuarios, "U.*", "Config_WebService_Usuarios U INNER JOIN Config_WebService_Servidores S ON S.Terminal = U.Terminal AND S.LineaServidor = U.LineaServidor",
                                  "U.Terminal = @Terminal AND S.ListeningPort = @Puerto AND S.Activo = 1 AND U.Login = @Login",
                                  New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", CapaUtil.zClsAplicacion.TerminalPorDefecto),
                                                                            New SqlClient.SqlParameter("@Puerto", puerto), New SqlClient.SqlParameter("@Login", usuario)}, "", True)
    End Using
    For Each Fila As CapaDatos.DsConfigWebService.Config_WebService_UsuariosRow In Usuarios.Rows
      ' Any matching row whose Password is set and equals clave accepts the login.
      If Not Fila.IsNull("Password") AndAlso Fila.Password = clave Then Return True
    Next
    Return False
  End Function
End Class
