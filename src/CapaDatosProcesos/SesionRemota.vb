''' <summary>
''' Disposable object keeping a name and whether it was disposed.
''' </summary>
Public Class SesionRemota : Implements System.IDisposable

#Region " Miembros "
  Private _nombre As String
  Private _disposed As Boolean
#End Region

End Class
