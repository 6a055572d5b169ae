Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class GetItemsCostPricesCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputGetItemsCostPrices, wsOutputGetItemsCostPrices)

	''' <summary>
	''' Command ID is the class name; renaming the class changes it.
	''' </summary>
	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' The average and last purchase prices of each article asked for, as GetItemCostPricesCommand
	''' answers them (an unknown article carries its error in its own result).
	''' </summary>
	Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetItemsCostPrices, pOutputParam As wsOutputGetItemsCostPrices, pSession As IBdpSocketSessionInfo)
		pOutputParam.Results = New Dictionary(Of Long, wsOutputGetItemCostPrices)
		Using Comando As New GetItemCostPricesCommand()
			For Each Articulo As Long In pInputParam.Articles
				If pOutputParam.Results.ContainsKey(Articulo) Then Continue For
				Dim Salida = Comando.CrearObjetoSalida("")
				Comando.EjecutarProceso(New wsInputGetItemCostPrices With {.Article = Articulo}, Salida, pSession)
				pOutputParam.Results.Add(Articulo, Salida)
			Next
		End Using
	End Sub

	Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetItemsCostPrices
		Return New wsOutputGetItemsCostPrices With {.ErrorMessage = sError}
	End Function

	Public Overrides Sub onDispose()
	End Sub

End Class
