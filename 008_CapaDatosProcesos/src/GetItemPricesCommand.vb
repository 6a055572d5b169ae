Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class GetItemPricesCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputGetItemPrices, wsOutputGetItemPrices)

	''' <summary>
	''' Command ID is the class name "GetItemPricesCommand".
	''' </summary>
	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
