''' <summary>
''' An IWatchNotifier carrying terminal, company and local codes plus a path and a file.
''' </summary>
Public Class NotificadorCambios
  Implements FileWatcherHost.IWatchNotifier

#Region " Miembros "
  Public Terminal, Empresa, Local As Decimal
  Public Ruta, Fichero As String
#End Region

End Class
