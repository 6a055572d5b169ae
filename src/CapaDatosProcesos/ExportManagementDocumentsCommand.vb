' Ties the management documents by export profile messages to the socket command base and names
' the command after its type.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class ExportManagementDocumentsCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputExportManagmentDocumentsByExportProfile, wsOutputExportManagmentDocumentsByExportProfile)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
