Imports Newtonsoft.Json
''' <summary>
''' Generic base for typed commands. Execute deserializes the text into TIn, has the subclass fill a
''' TOut, and serializes it back. The flags are set by the AddCommand methods of BdpSocketClient and
''' BdpSocketCommandList.
''' </summary>
<Serializable()> _
Public MustInherit Class BdpSocketCommand(Of TIn, TOut)
    Implements IBdpSocketCommand, IDisposable

    Public MustOverride ReadOnly Property sID As String Implements IBdpSocketCommand.sID
    ''' <summary>
    ''' Receives an output object already created by CrearObjetoSalida("") and fills it in place;
    ''' its result is that object, not a return value.
    ''' </summary>
    Public MustOverride Sub EjecutarProceso(Vin As TIn, Vo As TOut, Session As IBdpSocketSessionInfo)
    ''' <summary>
    ''' Called with "" for a normal reply and with error text for a failure. Returning Nothing
    ''' yields an empty reply string.
    ''' </summary>
    Public MustOverride Function CrearObjetoSalida(sError As String) As TOut
    ''' <summary>
    ''' Cleanup hook that BdpSocketCommandList.Dispose calls on each command it holds.
    ''' </summary>
    Public MustOverride Sub onDispose() Implements IBdpSocketCommand.onDispose

    Private _IsEncrypted As Boolean
    Public Property IsEncrypted As Boolean Implements IBdpSocketCommand.IsEncrypted
        Get
            Return _IsEncrypted
        End Get
        Set(value As Boolean)
            _IsEncrypted = value
        End Set
    End Property


    Private _IsBlock As Boolean
    Public Property IsBlock As Boolean Implements IBdpSocketCommand.IsBlock
        Get
            Return _IsBlock
        End Get
        Set(value As Boolean)
            _IsBlock = value
        End Set
    End Property

    Private _NeedJwtAuthentication As Boolean
    Public Property NeedJwtAuthentication As Boolean Implements IBdpSocketCommand.NeedJwtAuthentication
        Get
            Return _NeedJwtAuthentication
        End Get
        Set(value As Boolean)
            _NeedJwtAuthentication = value
        End Set
    End Property


    Private _InputIsEncrypted As Boolean

    Public Property InputIsEncrypted As Boolean Implements IBdpSocketCommand.InputIsEncrypted
        Get
            Return _InputIsEncrypted
        End Get
        Set(value As Boolean)
            _InputIsEncrypted = value
        End Set
    End Property

    Private _OutputIsEncrypted As Boolean
    Public Property OutputIsEncrypted As Boolean Implements IBdpSocketCommand.OutputIsEncrypted
        Get
            Return _OutputIsEncrypted
        End Get
        Set(value As Boolean)
            _OutputIsEncrypted = value
        End Set
    End Property

    Public Function Execute(sData As String, Session As IBdpSocketSessionInfo) As String Implements IBdpSocketCommand.Execute
        If IsBlock Then
            ' A blocked command never deserializes its input; it answers with the fixed licence
            ' message through Fail.
            Return Fail("NO TIENE LICENCIA PARA EJECUTAR ESTE COMANDO.")
        End If
        Try
            Dim Vin = BdpSocketTransactionProcessor.Deserialize(Of TIn)(sData)
            Dim Vo = CrearObjetoSalida("")
            EjecutarProceso(Vin, Vo, Session)
            If Vo IsNot Nothing Then
                Return BdpSocketTransactionProcessor.Serialize(Vo)
            End If
        Catch ex As Exception
            ' Any exception, from deserializing, from CrearObjetoSalida or from EjecutarProceso,
            ' becomes an error reply that carries its message.
            Return Fail(ex.Message)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Builds the error reply through CrearObjetoSalida. If that throws or returns Nothing, "" is
    ''' returned instead.
    ''' </summary>
    Public Function Fail(sError As String) As String Implements IBdpSocketCommand.Fail
        Try
            Dim Vo = CrearObjetoSalida(sError)
            If Vo IsNot Nothing Then
                Return BdpSocketTransactionProcessor.Serialize(Vo)
            End If
        Catch ex As Exception
        End Try
        Return ""
    End Function

#Region " DISPOSE "
    Private disposedValue As Boolean ' To detect redundant calls.
    ''' <summary>
    ''' Only the flag is set here; command-specific cleanup belongs in onDispose.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
