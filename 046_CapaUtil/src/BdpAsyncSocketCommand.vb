<Serializable()> _
Public MustInherit Class BdpAsyncSocketCommand(Of TIn, TOut)
    Inherits BdpSocketCommand(Of TIn, TOut)

    Public MustOverride Function EjecutarProcesoAsync(Vin As TIn, Vo As TOut, Session As IBdpSocketSessionInfo) As Threading.Tasks.Task
End Class
