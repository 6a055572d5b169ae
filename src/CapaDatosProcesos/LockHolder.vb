Imports CapaUtil

Partial Public Class LockHolder
    Implements IDisposable

    ''' <summary>
    ''' IDisposable owner of the locks below; callers are expected to dispose every instance.
    ''' </summary>
    Private _ownLock As zClsBloqueo                 'Bloqueo que tiene en exclusiva para si el controlador (para que no pueda crearlo 2 veces).
    Private _entityLocks As List(Of zClsBloqueo)     'Bloqueos que tiene sobre los entes que controla.
    Private _disposed As Boolean                     'Indica si el objeto ha sido ya liberado.


    Public Sub Dispose() Implements IDisposable.Dispose
        _ownLock?.Dispose()
        If _entityLocks IsNot Nothing Then
            For Each bloqueo As zClsBloqueo In _entityLocks
                bloqueo.Dispose()
            Next
        End If
        _disposed = True
    End Sub
End Class
