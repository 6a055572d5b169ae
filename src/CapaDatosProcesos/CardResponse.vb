'****************************************************************************************
'******************************** C O N E X I O N   D A T O S ***************************
'****************************************************************************************
Public Class CardResponse

#Region " Constantes "
  Private _host As String
  Private _puerto As Integer
  ''' <summary>
  ''' 3334 is only the default port; _puerto holds the one in use.
  ''' </summary>
  Public Const PuertoPorDefecto As Integer = 3334
  Private Const Separador As Char = "|"c
#End Region

#Region " Miembros "
  Private _cliente As System.Net.Sockets.TcpClient
  Private _stream As System.Net.Sockets.NetworkStream

  Private _conectado As Boolean
  Private _ultimaRespuesta As String
#End Region

End Class
