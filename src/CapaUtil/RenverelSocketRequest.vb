''' <summary>
''' Tracks one outgoing request and its reply. The caller stores a command and typed input with
''' SetTransactionData. BeginTransaction builds the message with a fresh GUID and starts a timeout
''' timer. The transaction then ends through EndTransaction, AbortTransaction or the timer tick.
''' EndTransaction deserializes the reply into type O and raises FinishedOK, while deserialization
''' errors, aborts and timeouts raise FinishedWithError. A lock plus the _IsRunning flag let only
''' the first ending raise an event, after which the object accepts new data and can run again.
''' </summary>
Public Class RenverelSocketRequest(Of I, O)
    Implements IBdpSocketRequest
    Implements IDisposable

    Protected _Command As String
    Protected _sGUID As String
    Protected _InputData As I
    Protected _OutputData As O
    Protected _Timeout As Integer
    Protected _StartTime As DateTime
    Protected _IsRunning As Boolean
    Protected _Message As String
    ''' <summary>
    ''' Serialises the ending paths, so a reply and a timeout that race each other raise only one
    ''' event.
    ''' </summary>
    Private _LockFinishTransaction As New Object
    ''' <summary>
    ''' A Windows Forms timer raises Tick through the message loop of the thread that owns it, so
    ''' timeouts only fire while that loop is running.
    ''' </summary>
    Private WithEvents _TimeoutTimer As New System.Windows.Forms.Timer

    Public Event FinishedWithError(ErrorDescription As String) Implements IBdpSocketRequest.FinishedWithError
    Public Event FinishedOK() Implements IBdpSocketRequest.FinishedOK

    ''' <summary>
    ''' Refuses changes while a transaction runs, so Message always matches the data it was built
    ''' from; Timeout is in milliseconds because it becomes Timer.Interval, and the default 5000
    ''' gives five seconds.
    ''' </summary>
    Public Sub SetTransactionData(ByVal sCommand As String, ByVal InputData As I, Optional ByVal Timeout As Integer = 5000)
        If _IsRunning Then
            Throw New Exception("YA EXISTE UNA TRANSACCIÓN EN CURSO")
        End If
        _Command = sCommand
        _InputData = InputData
        _Timeout = Timeout
    End Sub

    Public Sub BeginTransaction() Implements IBdpSocketRequest.BeginTransaction
        If _IsRunning Then
            Throw New Exception("YA EXISTE UNA TRANSACCIÓN EN CURSO")
        End If
        _IsRunning = True
        ' The "N" format gives 32 hex digits without hyphens; the id goes into
        ' ComposeRequestMessage together with the command and input.
        _sGUID = Guid.NewGuid.ToString("N")
        _Message = BdpSocketTransactionProcessor.ComposeRequestMessage(_Command, _sGUID, _InputData)
        _StartTime = DateTime.Now
        ' Timer.Interval must be at least 1, so a Timeout of zero or less throws
        ' ArgumentOutOfRangeException here.
        _TimeoutTimer.Interval = _Timeout
        _TimeoutTimer.Start()
    End Sub

    Public Sub EndTransaction(ByVal ResponseData As String) Implements IBdpSocketRequest.EndTransaction
        ' Stopped before taking the lock, so no further tick queues an abort while the reply is
        ' processed.
        _TimeoutTimer.Stop()
        SyncLock _LockFinishTransaction
            If _IsRunning Then
                Try
                    ' A reply that fails to deserialize, or an exception thrown by a FinishedOK
                    ' handler, ends the transaction with FinishedWithError carrying the exception
                    ' message.
                    _OutputData = BdpSocketTransactionProcessor.Deserialize(Of O)(ResponseData)
                    RaiseEvent FinishedOK()
                Catch ex As Exception
                    RaiseEvent FinishedWithError(ex.Message)
                End Try
                ' Cleared only after the events, so handlers still see IsRunning as True and get
                ' the exception if they try to start a new transaction from inside them.
                _IsRunning = False
            End If
        End SyncLock
    End Sub

    Public Sub AbortTransaction(ByVal sError As String) Implements IBdpSocketRequest.AbortTransaction
        _TimeoutTimer.Stop()
        SyncLock _LockFinishTransaction
            ' A call after the transaction has ended does nothing, so a late timeout or a repeated
            ' abort raises no second event.
            If _IsRunning Then
                RaiseEvent FinishedWithError(sError)
                _IsRunning = False
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' AbortTransaction stops the timer, so this fires at most once per transaction.
    ''' </summary>
    Private Sub _TimeoutTimer_Tick(sender As Object, e As System.EventArgs) Handles _TimeoutTimer.Tick
        AbortTransaction("TIMEOUT ERROR")
    End Sub

    Public ReadOnly Property InputData As I
        Get
            Return _InputData
        End Get
    End Property

    Public ReadOnly Property OutputData As O
        Get
            Return _OutputData
        End Get
    End Property

    Public ReadOnly Property Command As String Implements IBdpSocketRequest.Command
        Get
            Return _Command
        End Get
    End Property

    Public ReadOnly Property sGUID As String Implements IBdpSocketRequest.sGUID
        Get
            Return _sGUID
        End Get
    End Property

    Public ReadOnly Property Message As String Implements IBdpSocketRequest.Message
        Get
            Return _Message
        End Get
    End Property

    Public ReadOnly Property IsRunning As Boolean Implements IBdpSocketRequest.IsRunning
        Get
            Return _IsRunning
        End Get
    End Property

    Public ReadOnly Property StartTime As Date Implements IBdpSocketRequest.StartTime
        Get
            Return _StartTime
        End Get
    End Property

    Public ReadOnly Property Timeout As Integer Implements IBdpSocketRequest.Timeout
        Get
            Return _Timeout
        End Get
    End Property

    ''' <summary>
    ''' Para detectar llamadas redundantes
    ''' </summary>
    Private disposedValue As Boolean

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If _TimeoutTimer IsNot Nothing Then
                ' Stops the timer under the same lock as the ending paths; assigning Nothing to
                ' the WithEvents field also detaches the Tick handler.
                SyncLock _LockFinishTransaction
                    _TimeoutTimer.Stop()
                    _TimeoutTimer = Nothing
                End SyncLock
            End If


            _Command = Nothing
            _sGUID = Nothing
            _InputData = Nothing
            _OutputData = Nothing
            _Message = Nothing
        End If
        ' Set even on repeated calls, which then skip the cleanup.
        Me.disposedValue = True
    End Sub


    ' Visual Basic agregó este código para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en el método Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
