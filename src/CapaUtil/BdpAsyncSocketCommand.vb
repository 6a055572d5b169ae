<Serializable()> _
Public MustInherit Class BdpAsyncSocketCommand(Of TIn, TOut)
    Inherits BdpSocketCommand(Of TIn, TOut)

    Public MustOverride Function EjecutarProcesoAsync(Vin As TIn, Vo As TOut, Session As IBdpSocketSessionInfo) As Threading.Tasks.Task

    ''' <summary>
    ''' Execute runs the process here: the asynchronous one is waited for.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(Vin As TIn, Vo As TOut, Session As IBdpSocketSessionInfo)
        EjecutarProcesoAsync(Vin, Vo, Session).Wait()
    End Sub
End Class
