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

End Class
