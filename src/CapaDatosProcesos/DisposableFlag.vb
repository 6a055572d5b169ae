' A partial IDisposable type whose _disposed flag starts False.
Partial Public Class DisposableFlag
    Implements IDisposable

    Private _disposed As Boolean
End Class
