' Returns a customer's accumulated points after checking that the customer exists.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetPointsCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetPoints, wsOutputGetPoints)

    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(216025480)
        End Get
    End Property

    ''' <summary>
    ''' The customer's accumulated points; an unknown customer answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetPoints, pOutputParam As wsOutputGetPoints, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' Existence is checked first, so an unknown code gets an error instead of a points total;
        ' this message is fixed text and does not go through the translation table.
        If CustomerMaintenance.ObtenerCliente(pInputParam.Customer) Is Nothing Then
            pOutputParam.ErrorMessage = String.Format("El cliente {0} no existe.", pInputParam.Customer)
            Exit Sub
        End If
        ' The points come from PuntosAcumulados with an empty second argument, the same call the
        ' customer export makes.
        pOutputParam.Points = CustomerMaintenance.PuntosAcumulados(pInputParam.Customer, "")
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetPoints
        Return New wsOutputGetPoints With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
