' Wraps timed acquisition of a Monitor or a ReaderWriterLockSlim in a disposable result, so
' callers can write a Using block and then check BloqueoConseguido. Each factory returns a failed
' result instead of throwing when the lock object is Nothing, the wait times out, or entering
' raises an exception. A failed result holds no lock object, so disposing it does nothing. A
' successful result releases exactly the kind of lock it took. The default timeout of 10000 ms is
' ten seconds.
Option Strict On
Imports System.Threading

Public Class RenverelLock
    ''' <summary>
    ''' Callers must check BloqueoConseguido before touching the protected data, because a failed
    ''' attempt still returns an object that can be disposed.
    ''' </summary>
    Public Interface ILockResult
        Inherits IDisposable
        ReadOnly Property BloqueoConseguido As Boolean
    End Interface

    ''' <summary>
    ''' Gives shared read access. Errors from TryEnterReadLock, such as a timeout below -1 or
    ''' re-entry under the no-recursion policy, come back as a failed result.
    ''' </summary>
    Public Shared Function GeTimeoutReadLock(ByVal ObjetoBloqueo As ReaderWriterLockSlim, Optional ByVal MilisegundosTimeout As Integer = 10000) As ILockResult
        Try
            If ObjetoBloqueo Is Nothing Then
                Return New ReadWriteUnlock(BloqueoConseguido:=False, ObjetoBloqueoRW:=Nothing, TipoBloqueo:=TipoLock.Lectura)
            End If

            ' The lock object is stored only on success, so Dispose always has a valid target when
            ' it calls the exit method.
            If ObjetoBloqueo.TryEnterReadLock(MilisegundosTimeout) Then
                Return New ReadWriteUnlock(BloqueoConseguido:=True, ObjetoBloqueoRW:=ObjetoBloqueo, TipoBloqueo:=TipoLock.Lectura)
            Else
                Return New ReadWriteUnlock(BloqueoConseguido:=False, ObjetoBloqueoRW:=Nothing, TipoBloqueo:=TipoLock.Lectura)
            End If
        Catch ex As Exception
            Return New ReadWriteUnlock(BloqueoConseguido:=False, ObjetoBloqueoRW:=Nothing, TipoBloqueo:=TipoLock.Lectura)
        End Try
    End Function

    ''' <summary>
    ''' Gives exclusive write access and mirrors the read variant. A thread that already holds the
    ''' read lock cannot upgrade here; that attempt fails instead of waiting.
    ''' </summary>
    Public Shared Function GeTimeoutWriteLock(ByVal ObjetoBloqueo As ReaderWriterLockSlim, Optional ByVal MilisegundosTimeout As Integer = 10000) As ILockResult
        Try
            If ObjetoBloqueo Is Nothing Then
                Return New ReadWriteUnlock(BloqueoConseguido:=False, ObjetoBloqueoRW:=Nothing, TipoBloqueo:=TipoLock.Escritura)
            End If

            If ObjetoBloqueo.TryEnterWriteLock(MilisegundosTimeout) Then
                Return New ReadWriteUnlock(BloqueoConseguido:=True, ObjetoBloqueoRW:=ObjetoBloqueo, TipoBloqueo:=TipoLock.Escritura)
            Else
                Return New ReadWriteUnlock(BloqueoConseguido:=False, ObjetoBloqueoRW:=Nothing, TipoBloqueo:=TipoLock.Escritura)
            End If
        Catch ex As Exception
            Return New ReadWriteUnlock(BloqueoConseguido:=False, ObjetoBloqueoRW:=Nothing, TipoBloqueo:=TipoLock.Escritura)
        End Try
    End Function

    ''' <summary>
    ''' Works with any reference type through Monitor, so the same object must be passed everywhere
    ''' it guards.
    ''' </summary>
    Public Shared Function GetTimeoutLock(ByVal ObjetoBloqueo As Object, Optional ByVal MilisegundosTimeout As Integer = 10000) As ILockResult
        Try
            If ObjetoBloqueo Is Nothing Then
                Return New TimeoutUnlock(BloqueoConseguido:=False, ObjetoBloqueo:=Nothing)
            End If
            ' A timeout of -1 waits indefinitely, and 0 tries once and returns at once.
            If Monitor.TryEnter(ObjetoBloqueo, MilisegundosTimeout) Then
                Return New TimeoutUnlock(BloqueoConseguido:=True, ObjetoBloqueo:=ObjetoBloqueo)
            End If

            Return New TimeoutUnlock(BloqueoConseguido:=False, ObjetoBloqueo:=Nothing)
        Catch ex As Exception
            Return New TimeoutUnlock(BloqueoConseguido:=False, ObjetoBloqueo:=Nothing)
        End Try
    End Function

    Private Enum TipoLock
        Lectura
        Escritura
    End Enum
    ''' <summary>
    ''' Records whether the read or the write mode was entered, so that Dispose calls the matching
    ''' Exit method.
    ''' </summary>
    Private Structure ReadWriteUnlock
        Implements ILockResult
        Private _BloqueoConseguido As Boolean
        Private _TipoBloqueo As TipoLock
        Private _ObjetoBloqueoRW As ReaderWriterLockSlim

        Public Sub New(ByVal BloqueoConseguido As Boolean, ByVal ObjetoBloqueoRW As ReaderWriterLockSlim, ByVal TipoBloqueo As TipoLock)
            _BloqueoConseguido = BloqueoConseguido
            _TipoBloqueo = TipoBloqueo
            _ObjetoBloqueoRW = ObjetoBloqueoRW
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Failed results carry Nothing as the lock object, so this check is what keeps Dispose
            ' from dereferencing it.
            If _BloqueoConseguido Then
                If _TipoBloqueo = TipoLock.Lectura Then
                    _ObjetoBloqueoRW.ExitReadLock()
                Else
                    _ObjetoBloqueoRW.ExitWriteLock()
                End If
            End If
        End Sub

        Public ReadOnly Property BloqueoConseguido As Boolean Implements ILockResult.BloqueoConseguido
            Get
                Return _BloqueoConseguido
            End Get
        End Property
    End Structure

    Private Structure TimeoutUnlock
        Implements ILockResult
        Private _BloqueoConseguido As Boolean
        Private _ObjetoBloqueo As Object

        Public Sub New(ByVal BloqueoConseguido As Boolean, ByVal ObjetoBloqueo As Object)
            _BloqueoConseguido = BloqueoConseguido
            _ObjetoBloqueo = ObjetoBloqueo
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _BloqueoConseguido Then
                ' Monitor.Exit has to run on the thread that entered the lock, which holds when
                ' the result is disposed at the end of a Using block.
                Monitor.Exit(_ObjetoBloqueo)
            End If
        End Sub

        Public ReadOnly Property BloqueoConseguido As Boolean Implements ILockResult.BloqueoConseguido
            Get
                Return _BloqueoConseguido
            End Get
        End Property
    End Structure
End Class
