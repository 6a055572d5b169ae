' Binds the dashboard data input and output messages to the socket command base and identifies the
' command by its own type name.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil

Public Class DashboardDataCommand
	Inherits CapaUtil.BdpSocketCommand(Of WebLink_ComandosEncriptados_InOut.wsInputGetDashboardData, WebLink_ComandosEncriptados_InOut.wsOutputGetDashboardData)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
