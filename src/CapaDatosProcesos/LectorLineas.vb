''' <summary>
''' Disposable holder of a public array of text lines.
''' </summary>
Public Class LectorLineas : Implements System.IDisposable

#Region " Miembros "
  Private _disposed As Boolean
  Public Lineas As String()
#End Region

End Class
