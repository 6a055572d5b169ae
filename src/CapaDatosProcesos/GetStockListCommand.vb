''' <summary>
''' Answers the stock of many articles in one store by running GetStockCommand for each requested
''' article. It collects one ListStock item per article, in request order. Failures stay with their
''' item: an unknown article puts its message in that item's ErrorMessage and the loop goes on, so
''' the list answer's own ErrorMessage stays as created.
''' </summary>
Public Class GetStockListCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetListStock, BrabeRo.WebLink_Comandos_InOut.wsOutputGetListStock)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getListStock
        End Get
    End Property

    ''' <summary>
    ''' The stock in the store of each article asked for, as GetStockCommand answers it (an unknown
    ''' article carries its error in its own item).
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputGetListStock, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputGetListStock, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' One GetStockCommand serves the whole list and is disposed once the loop ends.
        Using Comando As New GetStockCommand()
            For Each Articulo As BrabeRo.WebLink_Comandos_InOut.ArticleListItem In pInputParam.Articles
                ' Each article gets a fresh output, so a stock value or error never carries into
                ' the next item.
                Dim Salida = Comando.CrearObjetoSalida("")
                Comando.EjecutarProceso(New BrabeRo.WebLink_Comandos_InOut.wsInputGetStock With {.Article = Articulo.Article, .Altern = Articulo.Altern, .Store = pInputParam.Store}, Salida, pSession)
                ' Altern is echoed back, but GetStockCommand reads only Article and Store; an
                ' empty Articles list adds nothing to Stock.
                pOutputParam.Stock.Add(New BrabeRo.WebLink_Comandos_InOut.ListStock With {.Article = Articulo.Article, .Altern = Articulo.Altern, .Units = Salida.Stock, .ErrorMessage = Salida.ErrorMessage})
            Next
        End Using
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputGetListStock
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputGetListStock With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
