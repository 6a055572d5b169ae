' Lists the payment methods by asking ReceiptTemplate for them and passing the result unchanged to
' the output.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetTenderListCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetTenderList, wsOutputGetTenderList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(328449266)
        End Get
    End Property

    ''' <summary>
    ''' Every payment method (code, description, kind); a failed read answers its error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetTenderList, pOutputParam As wsOutputGetTenderList, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' ObtenerFormasPago returns a TenderListCommand that carries a status, a message and the
        ' data.
        Dim Formas As TenderListCommand = New ReceiptTemplate().ObtenerFormasPago()
        ' Any status other than Correcto returns that object's message and leaves TenderList
        ' unset.
        If Formas.GetStatus() <> TenderListCommand.TenderListKind.Correcto Then
            pOutputParam.ErrorMessage = Formas.GetMessage()
            Exit Sub
        End If
        ' On success, the list is handed over exactly as returned.
        pOutputParam.TenderList = Formas.GetData()
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetTenderList
        Return New wsOutputGetTenderList With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
