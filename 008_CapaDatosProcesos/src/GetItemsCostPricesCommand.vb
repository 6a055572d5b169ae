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

End Class
