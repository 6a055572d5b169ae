' Ties the price modification messages to the socket command base, named after its type.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class ModifyPricesCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputModifyPrices, wsOutputModifyPrices)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
