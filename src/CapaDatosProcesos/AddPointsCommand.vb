Imports BrabeRo.WebLink_Comandos_InOut

Public Class AddPointsCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputAddPoints, wsOutputAddPoints)

    Public Overrides ReadOnly Property sID As String
        Get
            ' Identifier comes from StringTable. Keep the key to keep the id.
            Return StringTable.GetValue(Of String)(1635164229)
        End Get
    End Property

    ''' <summary>
    ''' Writes the points (negative to take them off) to the customer's points history, today and
    ''' on this terminal; an unknown customer or a failed save answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputAddPoints, pOutputParam As wsOutputAddPoints, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim MsgError As String = ""
        If Not CustomerMaintenance.AnotarPuntos(pInputParam.Customer, pInputParam.PointsAdded, Date.Today, CapaUtil.zClsAplicacion.TerminalPorDefecto, MsgError) Then
            pOutputParam.ErrorMessage = MsgError
        End If
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputAddPoints
        Return New wsOutputAddPoints With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
