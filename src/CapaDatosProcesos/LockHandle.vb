' A disposable holder of a key, an owner and a CapaUtil.zBloqueoWCF lock.
Imports CapaUtil

Partial Public Class LockHandle
    Implements IDisposable

    Private _key As String
    Private _owner As String
    Private _lock As CapaUtil.zBloqueoWCF
    Private _disposed As Boolean
End Class
