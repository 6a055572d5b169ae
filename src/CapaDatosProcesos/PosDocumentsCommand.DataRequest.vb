' Binds the POS documents input and output messages to the socket command base, identified by its
' own type name.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil

Public Class PosDocumentsCommand
	Inherits CapaUtil.BdpSocketCommand(Of WebLink_ComandosEncriptados_InOut.wsInputGetPOSDocuments, WebLink_ComandosEncriptados_InOut.wsOutputGetPOSDocuments)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
