''' <summary>
''' Lets an observer register with a source of T values; registration returns an IDisposable handle.
''' </summary>
Public Interface IObservable(Of T)
    Function Subscribe(ByVal observer As IObserver(Of T)) As IDisposable

End Interface
