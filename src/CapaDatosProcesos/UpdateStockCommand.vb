''' <summary>
''' Turns a single stock update into a regularization request, runs RegularizationsCommand on it,
''' and copies back only its ErrorMessage. Article, units, reason, store and date are passed
''' through, and the three descriptions are empty strings. UpdateMassiveStockCommand calls this once
''' per article.
''' </summary>
Public Class UpdateStockCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputUpdateStock, BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateStock)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_updateStock
        End Get
    End Property

    ''' <summary>
    ''' A stock regularization of the article (no sizes or colours) in the store, with its reason
    ''' and date: the regularizations command's, whose checks and error answer it keeps.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputUpdateStock, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateStock, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' Because the descriptions are empty, an Articulo_TyC article with any active definition
        ' fails the 1-to-10 length check. TechnicianNumber and Terminal are not set, so
        ' LineItemValidator receives their default values.
        Dim Regularizacion As New BrabeRo.WebLink_Comandos_InOut.wsInputRegularizations With {
            .Article = pInputParam.Article, .sD1 = "", .sD2 = "", .sD3 = "", .Units = pInputParam.Units,
            .CodReg = pInputParam.CodReg, .Store = pInputParam.Store, .DateReg = pInputParam.DateReg}
        Using Comando As New RegularizationsCommand()
            Dim Salida = Comando.CrearObjetoSalida("")
            Comando.EjecutarProceso(Regularizacion, Salida, pSession)
            ' An empty text means the regularization was saved.
            pOutputParam.ErrorMessage = Salida.ErrorMessage
        End Using
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateStock
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateStock With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
