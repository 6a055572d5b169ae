' Holds two zClsBloqueo locks and a zBloqueoWCF lock. Dispose releases _lock and _secondaryLock,
' each only if it is set, then marks the holder as disposed.
Imports CapaUtil

Partial Public Class ServiceLockHolder : Implements IDisposable

    Private _lock As zClsBloqueo
    Private _remoteLock As zBloqueoWCF

    Private _secondaryLock As zClsBloqueo
    Private _disposed As Boolean


    Public Sub Dispose() Implements IDisposable.Dispose
        _lock?.Dispose()
        _secondaryLock?.Dispose()
        _disposed = True
    End Sub
End Class
