''' <summary>
''' Applies a list of stock updates by running UpdateStockCommand once per article with the
''' request's shared reason, store and date, so each article goes through the full regularization
''' checks on its own. A refused article doesn't stop the loop. Only refused articles appear in
''' ErrorList, and the answer's own ErrorMessage stays as created.
''' </summary>
Public Class UpdateMassiveStockCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputUpdateMassiveStock, BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateMassiveStock)
    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_updateMassiveStock
        End Get
    End Property

    ''' <summary>
    ''' Each article of the list is the single stock update's regularization, with the request's
    ''' reason, store and date; an article it refuses goes to ErrorList with its error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputUpdateMassiveStock, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateMassiveStock, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' One UpdateStockCommand is reused for the whole list and disposed after the last article.
        Using Comando As New UpdateStockCommand()
            For Each Articulo In pInputParam.ArticlesList
                ' Each article gets a new output, so one article's error is never read for the
                ' next.
                Dim Salida = Comando.CrearObjetoSalida("")
                Comando.EjecutarProceso(New BrabeRo.WebLink_Comandos_InOut.wsInputUpdateStock With {
                    .Article = Articulo.Article, .Units = Articulo.Units, .CodReg = pInputParam.CodReg, .Store = pInputParam.Store, .DateReg = pInputParam.DateReg}, Salida, pSession)
                ' Saved articles leave no trace in the answer, so an empty ErrorList means every
                ' article went through.
                If Salida.ErrorMessage <> "" Then pOutputParam.ErrorList.Add(New BrabeRo.WebLink_Comandos_InOut.ArticleError With {.Article = Articulo.Article, .ErrorMessage = Salida.ErrorMessage})
            Next
        End Using
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateMassiveStock
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateMassiveStock With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
