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


    Public Sub Dispose() Implements IDisposable.Dispose
        _cliente?.Close()
        _disposed = True
    End Sub
End Class
