Public Class SharedContextHolder

	''' <summary>
	''' Shared, so a single field per AppDomain that all threads and callers see.
	''' </summary>
	Private Shared instance As SharedContextHolder

	Public Shared ReadOnly Property Context As SharedContextHolder
		Get
			If instance Is Nothing Then
				instance = New SharedContextHolder()
			End If
			Return instance
		End Get
	End Property

	''' <summary>
	''' The kitchen monitor's notices reach the options server's clients while the socket services
	''' are on.
	''' </summary>
	Public Sub AttachServer(ByVal Server As CapaUtil.RenverelSocketServer, ByVal Enabled As Boolean)
		If Enabled Then
			Server.AddCommand(New SetKitchenMonitorNoticeCommand())
			Server.AddCommand(New SetKitchenMonitorNoticeListCommand())
		End If
	End Sub
End Class
