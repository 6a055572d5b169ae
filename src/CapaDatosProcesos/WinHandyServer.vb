Imports CapaUtil
Imports CapaUtil.zClsImpresionGeneral
Imports CapaDatos.DsImpresoras
Imports BrabeRo
Imports CapaDatos.DsConfigPasarelaPago

Partial Public Class WinHandyServer

#Region " Declaracion de variables "

    Public Shared _instance As WinHandyServer

    Private WithEvents SocketServer As BdpSocketServer

    Private Const LocalHostName As String = "localhost"
    Private Const AnyComputerName As String = "Any" 'Definimos en la constante weComputersName.Any porque provoca que trate a cualquier máquina
    ''' <summary>
    ''' Fixed listening port. Clients have to connect on this same number.
    ''' </summary>
    Public Const ServerPort As Integer = 8587
    Private msNombreServidor As String

#End Region

End Class
