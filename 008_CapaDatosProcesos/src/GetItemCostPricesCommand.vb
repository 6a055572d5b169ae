Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class GetItemCostPricesCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputGetItemCostPrices, wsOutputGetItemCostPrices)

	''' <summary>
	''' Differs from GetItemsCostPricesCommand by name, so it has a distinct ID.
	''' </summary>
	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
