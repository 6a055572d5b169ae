' Loads and checks a terminal's web service settings: a web link header with three line tables,
' holding servers, their users and the commands each user may call. The constructor keys the
' tables by terminal and line numbers, and EnlaceTipadoCabecera and EnlaceTipadoLineas keep the
' typed fields on the rows being worked on. ValidarCampoLineas reads those fields to check each
' column. Load reads the default terminal, Validate returns the collected errors, and the Get
' functions return each level's rows in line order, filtered by the parent's line numbers.
Imports CapaUtil


Partial Public Class ServerConfigValidator
    Inherits zMantenimiento

    Public ConfigWebLink As CapaDatos.DsConfigWebLink.Config_WebLinkRow
    Public Servidor As CapaDatos.DsConfigWebService.Config_WebService_ServidoresRow
    Public Usuario As CapaDatos.DsConfigWebService.Config_WebService_UsuariosRow
    Public ComandoActual As CapaDatos.DsConfigWebService.Config_WebService_ComandosRow

    ''' <summary>
    ''' Config_WebService_Servidores.TipoServicio: what a server row starts (ServiceStarter). Types 2
    ''' and 3 are socket servers, grouped by port; 1 starts nothing there.
    ''' </summary>
    Public Enum ServiceType
        ''' <summary>
        ''' ValidarCampoLineas tests TipoServicio against plain numbers, not against these members,
        ''' so renumbering here does not change validation.
        ''' </summary>
        Sockets = 2
        Wordpress = 4
        WeblinkRestAPI = 5
        CAF = 6
        EstadoEntrega = 7
        WeblinkRestAPIAux = 8
        WeblinkRestAPIGratuito = 9
        ' The two order services the configuration screen lists that start nothing here: 1, which
        ' is switched off on conversion (its tab shows only on demo data), and the SyleNex orders.
        PedidosSinqro = 1
        PedidosSyleNex = 10
    End Enum

    ''' <summary>
    ''' A terminal's web link settings, with its web service servers (1), their users (2) and the
    ''' commands each user may call (3).
    ''' </summary>
    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsConfigWebLink.Config_WebLinkDataTable)
        Dim Servidores As New CapaDatos.DsConfigWebService.Config_WebService_ServidoresDataTable
        Dim Usuarios As New CapaDatos.DsConfigWebService.Config_WebService_UsuariosDataTable
        Dim Comandos As New CapaDatos.DsConfigWebService.Config_WebService_ComandosDataTable
        ' Lines are read by the header key, so the terminal leads each line key.
        Servidores.PrimaryKey = {Servidores.TerminalColumn, Servidores.LineaServidorColumn}
        Usuarios.PrimaryKey = {Usuarios.TerminalColumn, Usuarios.LineaServidorColumn, Usuarios.LineaUsuarioColumn}
        Comandos.PrimaryKey = {Comandos.TerminalColumn, Comandos.LineaServidorColumn, Comandos.LineaUsuarioColumn, Comandos.LineaComandoColumn}
        ' The table numbers given here are the ones Lin(n), EnlaceTipadoLineas and
        ' ValidarCampoLineas use: 1 for servers, 2 for users, 3 for commands.
        EnlaceLineas(1, Servidores)
        EnlaceLineas(2, Usuarios)
        EnlaceLineas(3, Comandos)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ConfigWebLink = dr
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(ByVal nTabla As Integer, ByRef dr As DataRow)
        ' ValidarCampoLineas reads these fields rather than its Fila argument, so they must point
        ' at the row being checked.
        If nTabla = 1 Then Servidor = dr
        If nTabla = 2 Then Usuario = dr
        If nTabla = 3 Then ComandoActual = dr
    End Sub

    ''' <summary>
    ''' The server line a user belongs to, or Nothing when the user's server is not loaded.
    ''' </summary>
    Private Function ObtenerServidor(ByVal FilaUsuario As CapaDatos.DsConfigWebService.Config_WebService_UsuariosRow) As CapaDatos.DsConfigWebService.Config_WebService_ServidoresRow
        ' The match uses LineaServidor alone, without the terminal, and the first matching row is
        ' returned.
        For Each Fila As CapaDatos.DsConfigWebService.Config_WebService_ServidoresRow In Lin(1).Select(String.Format("LineaServidor = {0}", FilaUsuario.LineaServidor))
            Return Fila
        Next
        Return Nothing
    End Function

    Protected Overrides Sub ValidarCampoLineas(ByVal Tabla As Integer,
                                               ByRef Columna As DataColumn,
                                               ByRef Fila As DataRow,
                                               ByRef Valor As Object,
                                               ByRef MensajeError As String)

        Dim Encontrado As Boolean

        If Tabla = 1 Then
            If Columna.ColumnName = "ListeningIP" Then
                ' A listening IP that is blank or not a LAN address is replaced with "Any" rather
                ' than reported; "Any" itself is kept.
                Servidor.ListeningIP = Servidor.ListeningIP.Trim()
                If Servidor.ListeningIP <> "Any" Then
                    If Servidor.ListeningIP.Trim() = "" OrElse Not zClsAplicacion.ConexBdp.EsFormatoIpLan(Servidor.ListeningIP) Then
                        Servidor.ListeningIP = "Any"
                    End If
                End If
            End If

            If Columna.ColumnName = "ListeningPort" Then
                ' Ports outside 1–65535 are reported, for example 0 or 70000.
                If Servidor.ListeningPort <= 0 OrElse Servidor.ListeningPort > 65535 Then
                    MensajeError = Traducs.Traducs.Traduc(22404)
                End If
            End If

            If PuedoValidar(Fila, Traducs.Traducs.Traduc(23215), New String() {"UsarPassword", "TipoServicio"}) Then
                ' Server types 5, 8 and 10 require UsarPassword.
                If Servidor.TipoServicio = 5 OrElse Servidor.TipoServicio = 8 OrElse Servidor.TipoServicio = 10 Then
                    If Not Servidor.UsarPassword Then
                        ActivaError("")
                    End If
                End If
            End If

            If PuedoValidar(Fila, Traducs.Traducs.Traduc(21452), New String() {"ClaveEncriptacion", "UsarPassword", "TipoServicio"}) Then
                ' For types 2, 4, 5, 6, 8 and 10 with a password, the trimmed key needs at least 8
                ' characters. A socket server (type 2) without a password may leave the key blank,
                ' but a key that is given must still reach 8 characters: "abc" fails and ""
                ' passes.
                If Servidor.TipoServicio = 5 OrElse Servidor.TipoServicio = 8 OrElse Servidor.TipoServicio = 4 OrElse
                    Servidor.TipoServicio = 6 OrElse Servidor.TipoServicio = 2 OrElse Servidor.TipoServicio = 10 Then
                    If Servidor.UsarPassword Then
                        If Servidor.ClaveEncriptacion.Trim().Length < 8 Then
                            ActivaError("")
                        End If
                    ElseIf Servidor.TipoServicio = 2 AndAlso Servidor.ClaveEncriptacion.Trim().Length > 0 AndAlso Servidor.ClaveEncriptacion.Trim().Length < 8 Then
                        ActivaError("")
                    End If
                End If
            End If

            If PuedoValidar(Fila, Traducs.Traducs.Traduc(21453), New String() {"Audiencia", "UsarPassword", "TipoServicio"}) Then
                ' For the same types, a server with a password cannot have a blank audience. A
                ' socket server without a password needs an audience only once a key is given.
                If Servidor.TipoServicio = 5 OrElse Servidor.TipoServicio = 8 OrElse Servidor.TipoServicio = 4 OrElse
                    Servidor.TipoServicio = 6 OrElse Servidor.TipoServicio = 2 OrElse Servidor.TipoServicio = 10 Then
                    If Servidor.UsarPassword Then
                        If Servidor.Audiencia.Trim().Length < 1 Then
                            ActivaError("")
                        End If
                    ElseIf Servidor.TipoServicio = 2 AndAlso Servidor.ClaveEncriptacion.Trim().Length > 0 AndAlso Servidor.Audiencia.Trim().Length < 1 Then
                        ActivaError("")
                    End If
                End If
            End If
        End If

        If Tabla = 2 Then
            If Columna.ColumnName = "Login" Then
                ' The login is trimmed and required, and users of a socket server (type 2) need a
                ' login containing "@". That check is skipped when the user's server is not
                ' loaded.
                Usuario.Login = Usuario.Login.Trim()
                If Usuario.Login = "" Then
                    MensajeError = Traducs.Traducs.Traduc(17379)
                Else
                    Dim ServidorUsuario As CapaDatos.DsConfigWebService.Config_WebService_ServidoresRow = ObtenerServidor(Usuario)
                    If ServidorUsuario IsNot Nothing AndAlso ServidorUsuario.TipoServicio = 2 AndAlso Not Usuario.Login.Contains("@") Then
                        MensajeError = Traducs.Traducs.Traduc(21593)
                    End If
                End If
            End If

            If Columna.ColumnName = "Password" Then
                ' The password is trimmed and required and needs at least 8 characters, except for
                ' the two short values listed in the condition, which are accepted.
                Usuario.Password = Usuario.Password.Trim()
                If Usuario.Password = "" Then
                    MensajeError = Traducs.Traducs.Traduc(4080)
                ElseIf Usuario.Password.Trim().Length < 8 And (Usuario.Password.Trim() <> "*" AndAlso Usuario.Password.Trim() <> "12345") Then
                    MensajeError = Traducs.Traducs.Traduc(20745)
                End If
            End If
        End If

        If Tabla = 3 AndAlso Columna.ColumnName = "Comando" Then
            ' The check runs when the command's LineaServidor is 5, 8 or 10. The stored command
            ' must equal, as text, the integer value of one key from GetCommandList, otherwise it
            ' is reported.
            If ComandoActual.LineaServidor = 5 OrElse ComandoActual.LineaServidor = 8 OrElse ComandoActual.LineaServidor = 10 Then
                For Each Par As KeyValuePair(Of BrabeRo.BdpSockets_Enumerados.Comando, String) In BrabeRo.BdpSockets_Enumerados.CommandListProvider.GetCommandList()
                    If ComandoActual.Comando = CInt(Par.Key).ToString() Then
                        Encontrado = True
                        Exit For
                    End If
                Next
                If Not Encontrado Then
                    MensajeError = Traducs.Traducs.Traduc(17380)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads this terminal's web link settings and its servers, users and commands.
    ''' </summary>
    Public Function Load() As Boolean
        ' True only when the read succeeds and data came back.
        Return Leer(zClsAplicacion.TerminalPorDefecto) AndAlso HayDatos()
    End Function

    ''' <summary>
    ''' "" when the settings read are valid, else the validation errors.
    ''' </summary>
    Public Function Validate() As String
        ' ComprobarSiTodoBien runs the base class checks; when they fail, CadenaExcepcion holds
        ' the messages.
        If ComprobarSiTodoBien() Then Return ""
        Return CadenaExcepcion
    End Function

    Public Function GetServers() As DataRow()
        Return Lin(1).Select("", "LineaServidor")
    End Function

    Public Function GetUsers(ByVal FilaServidor As CapaDatos.DsConfigWebService.Config_WebService_ServidoresRow) As DataRow()
        Return Lin(2).Select(String.Format("LineaServidor = {0}", FilaServidor.LineaServidor), "LineaUsuario")
    End Function

    Public Function GetCommands(ByVal FilaUsuario As CapaDatos.DsConfigWebService.Config_WebService_UsuariosRow) As DataRow()
        ' Commands are matched by server line and user line only; the terminal is not part of the
        ' filter.
        Return Lin(3).Select(String.Format("LineaServidor = {0} AND LineaUsuario = {1}", FilaUsuario.LineaServidor, FilaUsuario("LineaUsuario")), "LineaComando")
    End Function

End Class
