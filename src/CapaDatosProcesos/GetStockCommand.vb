''' <summary>
''' Answers the stock of one article in one store. The article is read through
''' ArticuloMantenimiento, its stock lines are filtered by store code, and Stock_Actual is copied
''' into the answer. GetStockListCommand runs this command once per article, so this answer is what
''' each of its list items carries.
''' </summary>
Public Class GetStockCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetStock, BrabeRo.WebLink_Comandos_InOut.wsOutputGetStock)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getStock
        End Get
    End Property

    ''' <summary>
    ''' The article's current stock in the store asked for (its Articulos_Stock line of that store;
    ''' 0 where it has none); an unknown code answers only the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputGetStock, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputGetStock, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' Only the second constructor flag is True here, while IsItemInventoriableCommand passes
        ' all False; the stock rows used below are taken from Art.Lin(2) after Leer.
        Dim Art As New ArticuloMantenimiento(False, True, False, False, False, False, False, False, False, False, False) With {.MostrarMensajesError = False}
        If Not Art.Leer(pInputParam.Article) Then
            ' Message 16263 takes the article code; the regularization and transfer checks use the
            ' same text for an unknown article.
            pOutputParam.ErrorMessage = String.Format(Traducs.Traducs.Traduc(16263), pInputParam.Article)
            Exit Sub
        End If
        ' The store number goes straight into the DataTable filter, so Store 3 gives
        ' "Codigo_Almacen = 3". When several lines match, the last non-null Stock_Actual wins, and
        ' a null one keeps the value already set.
        For Each Linea As CapaDatos.DsArticulos.Articulos_StockRow In Art.Lin(2).Select(String.Format("Codigo_Almacen = {0}", pInputParam.Store))
            If Not Linea.IsNull("Stock_Actual") Then pOutputParam.Stock = Linea.Stock_Actual
        Next
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputGetStock
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputGetStock With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
