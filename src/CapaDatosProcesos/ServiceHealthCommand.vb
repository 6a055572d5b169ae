' Liveness check: any call that reaches EjecutarProceso answers IsAlive True and does no other
' work.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class ServiceHealthCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputServiceHealth, wsOutputServiceHealth)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' A service that answers is alive.
	''' </summary>
	Public Overrides Sub EjecutarProceso(pInputParam As wsInputServiceHealth, pOutputParam As wsOutputServiceHealth, pSession As IBdpSocketSessionInfo)
		pOutputParam.IsAlive = True
	End Sub

	''' <summary>
	''' sError is ignored, so an error answer carries no message and IsAlive is not set.
	''' </summary>
	Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputServiceHealth
		Return New wsOutputServiceHealth
	End Function

	Public Overrides Sub onDispose()
	End Sub

End Class
