''' <summary>
''' Disposable object with a private name and a disposed flag.
''' </summary>
Public Class SesionSincronizacion : Implements System.IDisposable

#Region " Miembros "
  Private _nombre As String
  Private _disposed As Boolean
#End Region

End Class
