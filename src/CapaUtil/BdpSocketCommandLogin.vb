Imports Newtonsoft.Json
''' <summary>
''' Login counterpart of BdpSocketCommand. It receives the concrete BdpSocketSession and has no
''' IsBlock check.
''' </summary>
Public MustInherit Class BdpSocketCommandLogin(Of TIn, TOut)
    Implements IBdpSocketCommandLogin
    Public MustOverride ReadOnly Property sID As String Implements IBdpSocketCommandLogin.sID


    Public MustOverride Sub EjecutarProceso(Vin As TIn, Vo As TOut, session As BdpSocketSession)
    Public MustOverride Function CrearObjetoSalida(sError As String) As TOut
    ''' <summary>
    ''' Follows the same flow as BdpSocketCommand.Execute. On an error, though, CrearObjetoSalida is
    ''' called outside any handler, so an exception it throws propagates to the caller.
    ''' </summary>
    Public Function ExecuteLogin(sData As String, Session As BdpSocketSession) As String Implements IBdpSocketCommandLogin.ExecuteLogin
        Try
            Dim Vin = BdpSocketTransactionProcessor.Deserialize(Of TIn)(sData)
            Dim Vo = CrearObjetoSalida("")
            EjecutarProceso(Vin, Vo, Session)
            If Vo IsNot Nothing Then
                Return BdpSocketTransactionProcessor.Serialize(Vo)
            End If
        Catch ex As Exception
            Dim VoError = CrearObjetoSalida(ex.Message)
            If VoError IsNot Nothing Then
                Return BdpSocketTransactionProcessor.Serialize(VoError)
            End If
        End Try
        Return ""
    End Function
End Class
