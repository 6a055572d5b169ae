''' <summary>
''' Disposable display holder; Dispose only marks it disposed by setting _disposed.
''' </summary>
Public Class VisorCliente : Implements System.IDisposable

#Region " Miembros "
  Private _disposed As Boolean
  Private _abierto As Boolean
#End Region


    Public Sub Dispose() Implements IDisposable.Dispose
        _disposed = True
    End Sub
End Class
