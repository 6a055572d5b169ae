Public Class SharedOptionsHolder

	''' <summary>
	''' As a Shared field, it is one value per AppDomain, common to every thread and caller.
	''' </summary>
	Private Shared instance As SharedOptionsHolder

	Public Shared ReadOnly Property Options As SharedOptionsHolder
		Get
			If instance Is Nothing Then
				instance = New SharedOptionsHolder()
			End If
			Return instance
		End Get
	End Property

	''' <summary>
	''' A server of the options type (its users may run every command) gets all the web link
	''' commands.
	''' </summary>
	Public Sub AttachServer(ByVal Server As CapaUtil.RenverelSocketServer)
		SharedSettingsHolder.Settings.AttachServer(Server, True)
	End Sub
End Class
