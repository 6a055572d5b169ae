' Its one member is the private service-name constant BDPNETCapturadorHost.
Imports System.Net.Sockets
Imports CapaUtil

Public Class CapturadorHost

#Region " Constantes "
  Private Const NombreServicio As String = "BDPNETCapturadorHost"
#End Region

End Class
