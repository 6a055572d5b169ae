' Answers an article's five prices and five discounts as two lists, or only an error for an
' unknown code.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class GetItemPricesCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputGetItemPrices, wsOutputGetItemPrices)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' The article's five prices and five discounts (PVP1..5, Dto1..5); an unknown code answers
	''' only the error.
	''' </summary>
	Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetItemPrices, pOutputParam As wsOutputGetItemPrices, pSession As CapaUtil.IBdpSocketSessionInfo)
		Dim Art As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False) With {.MostrarMensajesError = False}
		' An unknown code leaves Prices and Discounts unset.
		If Not Art.Leer(pInputParam.Article) Then
			pOutputParam.ErrorMessage = String.Format(Traducs.Traducs.Traduc(16263), pInputParam.Article)
			Exit Sub
		End If
		With Art.Article
			' Both lists keep field order, so index 0 is PVP1/Dto1 and index 4 is PVP5/Dto5. A
			' caller after price list 3 reads Prices(2).
			pOutputParam.Prices = New List(Of Decimal) From {.PVP1, .PVP2, .PVP3, .PVP4, .PVP5}
			pOutputParam.Discounts = New List(Of Decimal) From {.Dto1, .Dto2, .Dto3, .Dto4, .Dto5}
		End With
	End Sub

	Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetItemPrices
		Return New wsOutputGetItemPrices With {.ErrorMessage = sError}
	End Function

	Public Overrides Sub onDispose()
	End Sub

End Class
