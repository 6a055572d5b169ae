' Keeps nested SQL Server transactions per managed thread. zTransactionManager holds one stack per
' thread. NewTransaction pushes either a primary transaction, which owns a zTransMultiConex, or an
' associated one that shares the primary on top of the stack. Table adapters get their
' SqlTransaction through ComprobarSiTransaccion, which asks the top entry's primary for the
' connection's transaction; zTransMultiConex opens the connection and begins that transaction the
' first time it sees that connection object. Only the primary's Complete commits; disposing any
' scope unstacks it, and a scope disposed without Complete rolls back the whole shared primary, so
' scopes are meant to be disposed in reverse order of creation.
Imports System.Data.SqlClient
Imports System.Threading

''' <summary>
''' Nested scope: it has no database transaction of its own and sends every call to the primary it
''' was created from.
''' </summary>
Public Class zTransactionAsociada
    Implements IDisposable, zTransaction

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes
    ''' <summary>
    ''' Starts True, so disposing the scope without calling Complete or Rollback rolls back the
    ''' shared primary.
    ''' </summary>
    Private mHayQueAbortarAlLiberarRecursos As Boolean = True
    Private mTransaccionPrimaria As zTransactionPrimaria
    Private mThreadID As Integer

    Public Sub New(ByVal Tr As zTransaction)
        ' If Tr is itself an associated scope, this still resolves to the same primary, so every
        ' nesting level shares one primary.
        mTransaccionPrimaria = Tr.TransaccionPrimaria()
        mThreadID = Tr.ThreadID()
    End Sub

    Public Function TransaccionDeLaConexion(ByVal Conex As System.Data.SqlClient.SqlConnection) As SqlClient.SqlTransaction Implements zTransaction.TransaccionDeLaConexion
        Return mTransaccionPrimaria.TransaccionDeLaConexion(Conex)
    End Function

    ''' <summary>
    ''' Does not commit. It only stops this scope from rolling back on dispose. The data is
    ''' committed only when the primary's Complete runs, and if the primary has already ended this
    ''' call changes nothing.
    ''' </summary>
    Public Sub Complete() Implements zTransaction.Complete
        If Me.TransaccionIniciada() Then
            mHayQueAbortarAlLiberarRecursos = False
        End If
    End Sub

    ''' <summary>
    ''' Rolls back the whole primary, which also undoes the work of outer and sibling scopes. After
    ''' that the primary reports it is not started, so later Complete calls on any scope sharing it
    ''' do nothing.
    ''' </summary>
    Public Sub Rollback() Implements zTransaction.Rollback
        If Me.TransaccionIniciada() Then
            mTransaccionPrimaria.Rollback()
            mHayQueAbortarAlLiberarRecursos = False
        End If
    End Sub

    Public Function TransaccionPrimaria() As zTransactionPrimaria Implements zTransaction.TransaccionPrimaria
        Return mTransaccionPrimaria
    End Function

    ''' <summary>
    ''' Reads and writes the primary's flag, so setting it through this scope changes it for every
    ''' scope sharing that primary.
    ''' </summary>
    Public Property TransaccionIniciada() As Boolean Implements zTransaction.TransaccionIniciada
        Get
            Return mTransaccionPrimaria.TransaccionIniciada
        End Get
        Set(ByVal Value As Boolean)
            mTransaccionPrimaria.TransaccionIniciada = Value
        End Set
    End Property

    Public Function ThreadID() As Integer Implements zTransaction.ThreadID
        Return mThreadID
    End Function

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' disposedValue makes a second Dispose do nothing. The disposing argument is not used, so
        ' the same cleanup runs either way.
        If Not Me.disposedValue Then
            LiberarRecursos()
        End If
        disposedValue = True
    End Sub

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


    ''' <summary>
    ''' Unstacks first, so later NewTransaction calls on the thread no longer join this scope, and
    ''' then rolls back if the scope was not completed. Clearing the reference means members that
    ''' reach the primary fail on this object afterwards.
    ''' </summary>
    Private Sub LiberarRecursos()
        zTransactionManager.DesagregaTransaccion(Me)

        If mHayQueAbortarAlLiberarRecursos Then
            Rollback()
        End If
        mTransaccionPrimaria = Nothing
    End Sub
End Class


Public Class zTransactionManager

#Region " IMPLEMENTACIÓN NUEVA DEL MANTENIMIENTO DE TRANSACCIONES ANIDADAS "

    ''' <summary>
    ''' One stack per ManagedThreadId, shared by all instances. Entries are never removed from the
    ''' dictionary; stacks are only emptied.
    ''' </summary>
    Private Shared mListaTransaccionesPorThread As New Dictionary(Of Integer, Stack(Of zTransaction))

    Public Enum TipoTransaccion
        Nueva_o_Existente = 0
        CompletamenteNueva = 1
    End Enum

    ''' <summary>
    ''' Example: on a thread with an empty stack, the first default call creates primary P. A second
    ''' default call creates an associated scope that shares P. A CompletamenteNueva call creates
    ''' primary Q with its own SqlTransactions, even while P is open. Because Q is now on top, later
    ''' default calls join Q.
    ''' </summary>
    Public Shared Function NewTransaction(Optional ByVal TT As TipoTransaccion = TipoTransaccion.Nueva_o_Existente) As zTransaction
        Dim Tr As zTransaction = Nothing
        Dim ThreadID As Integer = Thread.CurrentThread.ManagedThreadId()
        Dim ListaTr As Stack(Of zTransaction) = zDameListaTransaccionesDelThread(ThreadID)

        Select Case TT
            Case TipoTransaccion.Nueva_o_Existente
                ' The top entry may itself be associated; its constructor resolves it to the
                ' underlying primary.
                If ListaTr.Count > 0 Then
                    Tr = New zTransactionAsociada(ListaTr.Peek)
                Else
                    Tr = New zTransactionPrimaria(ThreadID)
                End If
            Case TipoTransaccion.CompletamenteNueva
                Tr = New zTransactionPrimaria(ThreadID)
        End Select

        ' Every new scope is pushed, whether primary or associated, so every scope must be
        ' disposed to come off the stack.
        ListaTr.Push(Tr)

        Return Tr
    End Function

#End Region

    Friend Shared Sub DesagregaTransaccion(ByVal Tr As zTransaction)
        Dim ListaTr As Stack(Of zTransaction)
        ListaTr = zDameListaTransaccionesDelThread(Tr.ThreadID)
        ' Pops every entry above Tr and then Tr itself. Disposing an outer scope first therefore
        ' drops the inner scopes from the stack without disposing them, and if Tr is not on the
        ' stack the whole stack is emptied.
        Do While ListaTr.Count > 0 AndAlso ListaTr.Peek IsNot Tr
            ListaTr.Pop()
        Loop
        If ListaTr.Count > 0 Then
            ListaTr.Pop()
        End If
    End Sub

    ' Si existe transacción para el meteadata, comprueba que exista ssu commandbuilder y le asigna si existe esa transacción.
    Friend Shared Sub ComprobarSiTransaccion(ByVal Ta As zTableAdapter, ByVal ComprobarCommandBuilder As Boolean)
        ' With no scope open on the adapter's thread, the adapter is left as it is. Otherwise
        ' AsignarTransaccion receives the primary's SqlTransaction for the adapter's connection,
        ' which is Nothing once the primary has ended, along with the flag.
        Dim ListaTr As Stack(Of zTransaction)
        Dim Tr As zTransaction
        ListaTr = zDameListaTransaccionesDelThread(Ta.ThreadID)
        If ListaTr.Count > 0 Then
            Tr = ListaTr.Peek.TransaccionPrimaria()
            Ta.AsignarTransaccion(Tr.TransaccionDeLaConexion(Ta.Conexion), ComprobarCommandBuilder)
        End If
    End Sub

    Private Shared Function zDameListaTransaccionesDelThread(ByVal ThreadID As Integer) As Stack(Of zTransaction)
        Dim Lista As Stack(Of zTransaction)
        ' The lock covers only the lookup and the creation of a stack; the stack itself is
        ' returned and then used without the lock.
        SyncLock mListaTransaccionesPorThread
            If Not mListaTransaccionesPorThread.ContainsKey(ThreadID) Then
                Lista = New Stack(Of zTransaction)
                mListaTransaccionesPorThread.Add(ThreadID, Lista)
            Else
                Lista = mListaTransaccionesPorThread.Item(ThreadID)
            End If
        End SyncLock
        Return Lista
    End Function


End Class

''' <summary>
''' Root scope: it owns the per-connection transactions and commits or rolls them all back together.
''' </summary>
Public Class zTransactionPrimaria
    Implements IDisposable, zTransaction

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes
    Private mTransaccionIniciada As Boolean
    Private mTransMulti As zTransMultiConex
    Private mThreadID As Integer

    Public Sub New(ByVal ThreadID As Integer)
        ' No connection is opened here; each connection is opened and enlisted the first time
        ' TransaccionDeLaConexion is asked for it.
        mTransaccionIniciada = True ' Nada más iniciar se inicia la transacción.
        mTransMulti = New zTransMultiConex()
        mThreadID = ThreadID
    End Sub

    ''' <summary>
    ''' Returns Nothing for a Nothing connection or after Complete or Rollback, so adapters then run
    ''' their commands outside any transaction.
    ''' </summary>
    Public Function TransaccionDeLaConexion(ByVal Conex As System.Data.SqlClient.SqlConnection) As SqlClient.SqlTransaction Implements zTransaction.TransaccionDeLaConexion
        If Conex Is Nothing Then
            Return Nothing
        Else
            If Not mTransaccionIniciada Then
                Return Nothing
            Else
                Return mTransMulti.TransaccionDeLaConexion(Conex)
            End If
        End If
    End Function

    ''' <summary>
    ''' Commits every enlisted connection and then clears the started flag, so a second Complete or
    ''' Rollback does nothing.
    ''' </summary>
    Public Sub Complete() Implements zTransaction.Complete
        If mTransaccionIniciada Then
            mTransMulti.Complete()
            mTransaccionIniciada = False
        End If
    End Sub

    Public Sub Rollback() Implements zTransaction.Rollback
        If mTransaccionIniciada Then
            mTransMulti.Rollback()
            mTransaccionIniciada = False
        End If
    End Sub

    Public Property TransaccionIniciada() As Boolean Implements zTransaction.TransaccionIniciada
        Get
            Return mTransaccionIniciada
        End Get
        Set(ByVal Value As Boolean)
            mTransaccionIniciada = Value
        End Set
    End Property

    Public Function TransaccionPrimaria() As zTransactionPrimaria Implements zTransaction.TransaccionPrimaria
        Return Me
    End Function

    Public Function ThreadID() As Integer Implements zTransaction.ThreadID
        Return mThreadID
    End Function

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            LiberarRecursos()
        End If
        disposedValue = True
    End Sub

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Unstacks, rolls back if still started, and then disposes the connections. The Finally block
    ''' closes the connections even when the rollback throws.
    ''' </summary>
    Private Sub LiberarRecursos()
        zTransactionManager.DesagregaTransaccion(Me)

        If mTransMulti IsNot Nothing Then
            Try
                If mTransaccionIniciada Then
                    mTransMulti.Rollback()
                End If
            Finally
                mTransMulti.Dispose()
                mTransMulti = Nothing
            End Try
        End If
    End Sub

End Class

''' <summary>
''' One connection with one SqlTransaction, begun in the constructor.
''' </summary>
Public Class zTransMonoConex
    Implements IDisposable

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    Private mConex As SqlClient.SqlConnection
    Private mTrans As SqlClient.SqlTransaction

    Public Sub New(ByVal Conex As SqlClient.SqlConnection)
        mConex = Conex
        ' Opens the connection only when it is closed. Dispose later closes it if it is open,
        ' whoever opened it.
        If mConex.State = ConnectionState.Closed Then
            mConex.Open()
        End If
        mTrans = mConex.BeginTransaction()
    End Sub

    Public Sub Complete()
        mTrans.Commit()
    End Sub

    Public Sub Rollback()
        mTrans.Rollback()
    End Sub

    Public Function Connection() As SqlClient.SqlConnection
        Return mConex
    End Function

    Public Function Transaction() As SqlClient.SqlTransaction
        ' A committed or rolled-back SqlTransaction has no Connection, so this returns Nothing
        ' once the transaction has ended; zTransMultiConex.Rollback relies on that to skip
        ' finished entries.
        If mTrans.Connection Is Nothing Then
            Return Nothing
        Else
            Return mTrans
        End If
    End Function

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            LiberarRecursos()
        End If
        disposedValue = True
    End Sub

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    Private Sub LiberarRecursos()
        If mConex IsNot Nothing Then
            If mConex.State = ConnectionState.Open Then
                mConex.Close()
            End If
            mConex = Nothing
        End If
    End Sub

End Class

''' <summary>
''' Connections are matched by object identity, not by connection string, so two SqlConnection
''' objects to the same database get separate transactions.
''' </summary>
Public Class zTransMultiConex
    Implements IDisposable

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    Private mListaTransMonoConex As List(Of zTransMonoConex)

    Public Sub New()
        mListaTransMonoConex = New List(Of zTransMonoConex)
    End Sub

    ''' <summary>
    ''' Commits in the order the connections were enlisted. If one Commit throws, the earlier ones
    ''' stay committed and the later ones are left pending.
    ''' </summary>
    Public Sub Complete()
        Dim TMC As zTransMonoConex
        For Each TMC In mListaTransMonoConex
            TMC.Complete()
        Next
    End Sub
    Public Sub Rollback()
        Dim TMC As zTransMonoConex
        For Each TMC In mListaTransMonoConex
            If TMC.Transaction() IsNot Nothing Then
                TMC.Rollback()
            End If
        Next
    End Sub

    Public Function TransaccionDeLaConexion(ByVal Conex As SqlClient.SqlConnection) As SqlClient.SqlTransaction
        Dim TMC As zTransMonoConex = Nothing
        If Conex Is Nothing Then
            Return Nothing
        Else
            ' The loop does not stop at the first match; at most one entry matches, because an
            ' entry is added only when none matched.
            For Each TMC2 As zTransMonoConex In mListaTransMonoConex
                If ReferenceEquals(Conex, TMC2.Connection) Then
                    TMC = TMC2
                End If
            Next

            If TMC Is Nothing Then
                ' The first request for a connection opens it and begins its transaction here.
                TMC = New zTransMonoConex(Conex)
                mListaTransMonoConex.Add(TMC)
            End If

            Return TMC.Transaction()
        End If
    End Function

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            LiberarRecursos()
        End If
        disposedValue = True
    End Sub

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Disposing each entry closes its connection; the list is then cleared.
    ''' </summary>
    Private Sub LiberarRecursos()
        For Each TMC As zTransMonoConex In mListaTransMonoConex
            TMC.Dispose()
        Next
        mListaTransMonoConex.Clear()
    End Sub

End Class
