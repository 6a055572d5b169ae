Imports System.Net.Sockets

''' <summary>
''' 6045 is only the default; _puerto holds the port actually in use.
''' </summary>
Public Class LicenseKeyStore : Implements System.IDisposable

#Region " Miembros "
  Public Const PuertoPorDefecto As Integer = 6045

  Private _puerto As Integer

  Private _direccion As System.Net.IPAddress
  Private _escuchando As Boolean
  Private _clave As Byte()

  Private _activo As Boolean
  Private _ultimoError As String
  Private _listener As TcpListener
  Private _cliente As TcpClient
  Private _cifrador As System.Security.Cryptography.ICryptoTransform
  Private _codificacion As System.Text.Encoding
  Private _disposed As Boolean
#End Region


    ''' <summary>
    ''' The licensed link that hands the till's orders and collections to another program over
    ''' TCP. Its licence data and its messages are in no file: the licence is never found, so the
    ''' link is never created, and its members below are plain stand-ins.
    ''' </summary>
    Public Shared Function LeerLicencia(ByVal Terminal As Integer, ByRef Dato As Integer, ByRef Opcion1 As Boolean, ByVal Clave() As Byte, ByRef Opcion2 As Boolean) As Boolean
        Return False
    End Function

    Public Sub New(ByVal Dato As Integer, ByVal Opcion1 As Boolean, ByVal Clave() As Byte, ByVal Opcion2 As Boolean)
        _puerto = PuertoPorDefecto
        _clave = Clave
        _activo = Opcion1
    End Sub

    Public Sub Iniciar()
    End Sub

    Public Sub EnviarComanda(ByVal Comanda As Order2)
    End Sub

    Public Sub Limpiar()
    End Sub

    Public Sub RegistrarCobro(ByVal Comanda As Order2, ByVal Entregado As Decimal, ByVal Cambio As Decimal)
    End Sub

    Public Sub CreateWorkOrder(ByVal Comanda As Order2)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _cliente?.Close()
        _disposed = True
    End Sub
End Class
