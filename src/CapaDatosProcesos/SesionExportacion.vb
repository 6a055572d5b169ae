''' <summary>
''' Disposable object holding a private name and a disposed flag.
''' </summary>
Public Class SesionExportacion : Implements System.IDisposable

#Region " Miembros "
  Private _nombre As String
  Private _disposed As Boolean
#End Region

End Class
