' Ties the stock and sales summary by export profile messages to the socket command base, named
' after its type.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class ExportStockAndSalesSummaryCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputExportStockAndSalesSummaryByExportProfile, wsOutputExportStockAndSalesSummaryByExportProfile)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
