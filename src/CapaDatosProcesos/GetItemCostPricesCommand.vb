' Answers an article's cost prices over the socket: it reads the article by code and returns its
' PMC and UPC, or only a formatted error when the code is unknown.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class GetItemCostPricesCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputGetItemCostPrices, wsOutputGetItemCostPrices)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' The article's average and last purchase prices (PMC, UPC); an unknown code answers only the
	''' error.
	''' </summary>
	Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetItemCostPrices, pOutputParam As wsOutputGetItemCostPrices, pSession As CapaUtil.IBdpSocketSessionInfo)
		Dim Art As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False) With {.MostrarMensajesError = False}
		' When Leer returns False, the command ends with Traduc(16263) formatted with the
		' requested code, and PMC and UPC stay unset.
		If Not Art.Leer(pInputParam.Article) Then
			pOutputParam.ErrorMessage = String.Format(Traducs.Traducs.Traduc(16263), pInputParam.Article)
			Exit Sub
		End If
		pOutputParam.PMC = Art.Article.PMC
		pOutputParam.UPC = Art.Article.UPC
	End Sub

	''' <summary>
	''' The error answer carries only the message.
	''' </summary>
	Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetItemCostPrices
		Return New wsOutputGetItemCostPrices With {.ErrorMessage = sError}
	End Function

	Public Overrides Sub onDispose()
	End Sub

End Class
