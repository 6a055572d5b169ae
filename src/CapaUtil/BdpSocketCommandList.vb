''' <summary>
''' Thread-safe registry of commands that applies the same flag rules as BdpSocketClient's adders.
''' Every add and remove locks the Commands list itself. Dispose calls onDispose on each command,
''' empties the list and sets it to Nothing. After that, any add or remove fails, because SyncLock
''' needs a non-null object.
''' </summary>
Public Class BdpSocketCommandList
    Implements IBdpSocketCommandAdder, IDisposable
    Public Commands As List(Of IBdpSocketCommand)

    Public Sub New()
        Me.Commands = New List(Of IBdpSocketCommand)
    End Sub

    Public Sub AddCommand(Command As IBdpSocketCommand, Optional ByVal IsEncrypted As Boolean = False) Implements IBdpSocketCommandAdder.AddCommand
        SyncLock Commands
            Command.IsEncrypted = IsEncrypted
            Commands.Add(Command)
        End SyncLock
    End Sub

    Public Sub AddCommandEX(Command As IBdpSocketCommand, IsBlock As Boolean, Optional ByVal IsEncrypted As Boolean = False) Implements IBdpSocketCommandAdder.AddCommandEX
        SyncLock Commands
            Command.IsEncrypted = IsEncrypted
            Command.IsBlock = IsBlock
            Commands.Add(Command)
        End SyncLock
    End Sub

    Public Sub AddCommandJwtAuth(Command As IBdpSocketCommand, IsBlock As Boolean, InputIsEncrypted As Boolean, OutputIsEncrypted As Boolean, NeedJwtAuthenticacion As Boolean) Implements IBdpSocketCommandAdder.AddCommandJwtAuth
        SyncLock Commands
            Command.InputIsEncrypted = InputIsEncrypted
            Command.OutputIsEncrypted = OutputIsEncrypted
            ' Per-direction encryption replaces the single flag, which is always cleared here.
            Command.IsEncrypted = False
            Command.IsBlock = IsBlock
            Command.NeedJwtAuthentication = NeedJwtAuthenticacion
            Commands.Add(Command)
        End SyncLock
    End Sub

    Public Sub RemoveCommand(Command As IBdpSocketCommand) Implements IBdpSocketCommandAdder.RemoveCommand
        SyncLock Commands
            Commands.Remove(Command)
        End SyncLock
    End Sub

#Region " DISPOSE "
    Private disposedValue As Boolean ' To detect redundant calls.
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            SyncLock Commands
                ' Commands are disposed while the lock is held, so no add or remove can change the
                ' list during the loop.
                For Each Command As IBdpSocketCommand In Commands
                    Command.onDispose()
                Next
                Commands.Clear()
            End SyncLock
            Commands = Nothing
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
