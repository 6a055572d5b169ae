''' <summary>
''' Receives T values through OnNext, plus separate error and completion notifications.
''' </summary>
Public Interface IObserver(Of T)
    Sub OnCompleted()

    Sub OnError(ByVal [error] As Exception)

    Sub OnNext(ByVal value As T)

End Interface
