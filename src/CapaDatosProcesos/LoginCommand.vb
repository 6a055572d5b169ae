''' <summary>
''' Unlike the other WebLink commands here, this one derives from the login base class
''' BdpSocketCommandLogin.
''' </summary>
Public Class LoginCommand
    Inherits CapaUtil.BdpSocketCommandLogin(Of BrabeRo.WebLink_Comandos_InOut.wsInputLogin, BrabeRo.WebLink_Comandos_InOut.wsOutputLogin)

    ''' <summary>
    ''' Se le pasa el username, y retorna el newPassword
    ''' </summary>
    ''' <remarks></remarks>
    Private newPasswordsByUser As Generic.Dictionary(Of String, String)



    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_Login
        End Get
    End Property

    Public Sub New(ByVal UsersList As Generic.Dictionary(Of String, String))
        newPasswordsByUser = UsersList
    End Sub

    ''' <summary>
    ''' A login and password of the server's users opens the session (its Login and Password are
    ''' what the server's access list is checked with); any other answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(Vin As BrabeRo.WebLink_Comandos_InOut.wsInputLogin, Vo As BrabeRo.WebLink_Comandos_InOut.wsOutputLogin, session As CapaUtil.BdpSocketSession)
        Dim Clave As String = Nothing
        If Vin Is Nothing OrElse String.IsNullOrEmpty(Vin.Login) OrElse Not newPasswordsByUser.TryGetValue(Vin.Login, Clave) OrElse Clave <> Vin.Password Then
            Vo.ErrorMessage = "USUARIO O CLAVE INCORRECTOS"
            Exit Sub
        End If
        session.Login = Vin.Login
        session.Password = Vin.Password
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputLogin
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputLogin With {.ErrorMessage = sError}
    End Function

End Class
