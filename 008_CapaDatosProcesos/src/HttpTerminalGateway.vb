Imports CapaUtil

Partial Public Class HttpTerminalGateway
	Inherits GatewayBase

	Private _display As IDevicePrinter
	Private ReadOnly _server As String
	Private ReadOnly _comPort As Integer
	Private ReadOnly _terminalId As Integer

	Private _payment As PaymentGatewayManager.PaymentData
	Private ReadOnly _gatewayType As PaymentGatewayManager.TipoPasarela
	Private _statusText As String
	''' <summary>
	''' Constant, so every instance shows the same waiting text.
	''' </summary>
	Private Const WaitingText As String = "· · ·"
	Private ReadOnly _log As ILog
	Private ReadOnly _isAndroid As Boolean


	Private _busy As Boolean

End Class
