Imports System.Threading

''' <summary>
''' Releases a string key from a set shared between instances and guarded by a shared
''' ReaderWriterLockSlim. This class never adds the key; disposing it releases the key.
''' </summary>
Public Class BloqueoPorCadena
    Implements IDisposable

    Private CadenaBloqueo As String
    Private msTimeout As Integer
    Private BloqueoFinalizado As Boolean
    Private LockManager As ReaderWriterLockSlim
    Private ConjuntoBloqueos As HashSet(Of String)
    Public Sub New(ByVal CadenaBloqueo As String, ByVal msTimeout As Integer, ByVal LockManager As ReaderWriterLockSlim, ConjuntoBloqueos As HashSet(Of String))

        Me.CadenaBloqueo = CadenaBloqueo
        Me.msTimeout = msTimeout
        BloqueoFinalizado = False
        Me.LockManager = LockManager
        Me.ConjuntoBloqueos = ConjuntoBloqueos
    End Sub

    Public Sub Desbloquear()
        'Si ya hemos desbloqueado el método: salimos
        If BloqueoFinalizado Then Exit Sub

        ' The release is marked done once the lock is obtained. If the write lock is not obtained
        ' within msTimeout, the key stays in the set and a later call or Dispose retries.

        'Esperamos lo necesario ...
        If LockManager.TryEnterWriteLock(msTimeout) Then
            BloqueoFinalizado = True
            Try
                If ConjuntoBloqueos.Contains(CadenaBloqueo) Then ConjuntoBloqueos.Remove(CadenaBloqueo)
            Finally
                LockManager.ExitWriteLock()
            End Try
        End If
    End Sub

    Private disposedValue As Boolean

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If

            ' Disposing without an explicit Desbloquear still releases the key.
            If Not Me.BloqueoFinalizado Then Desbloquear()
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en el método "Dispose(disposing As Boolean)".
        Dispose(disposing:=True)
    End Sub
End Class
