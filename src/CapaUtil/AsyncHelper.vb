' Blocks the caller until an async delegate finishes, by starting it on the default thread-pool
' scheduler and waiting on the unwrapped inner task, so its awaits do not need to resume on the
' blocked caller's context.
Imports System.Threading

Public Module AsyncHelper
    Private ReadOnly _taskFactory As _
        New TaskFactory(CancellationToken.None,
                        TaskCreationOptions.None,
                        TaskContinuationOptions.None,
                        TaskScheduler.Default)

    Public Function RunSync(Of TResult)(func As Func(Of Task(Of TResult)), Optional cancellationToken As CancellationToken = Nothing) As TResult
        ' GetResult rethrows the delegate's own exception rather than wrapping it in an
        ' AggregateException.
        Return _taskFactory _
            .StartNew(func, cancellationToken) _
            .Unwrap() _
            .GetAwaiter() _
            .GetResult()
    End Function

    Public Sub RunSync(func As Func(Of Task), Optional cancellationToken As CancellationToken = Nothing)
        _taskFactory _
            .StartNew(func, cancellationToken) _
            .Unwrap() _
            .GetAwaiter() _
            .GetResult()
    End Sub

    Public Sub RunSyncInNewTask(func As Func(Of Task), Optional cancellationToken As CancellationToken = Nothing)
        Task.Factory.StartNew(Sub() RunSync(func, cancellationToken))
    End Sub
End Module
