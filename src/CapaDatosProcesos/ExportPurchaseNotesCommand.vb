' Ties the purchase notes export messages to the socket command base, named after its own type.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class ExportPurchaseNotesCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputExportPurchaseNotes, wsOutputExportPurchaseNotes)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
