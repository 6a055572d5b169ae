Public Class SharedSettingsHolder

	''' <summary>
	''' As a Shared field, there is one per AppDomain, seen by every caller and thread.
	''' </summary>
	Private Shared instance As SharedSettingsHolder

	Public Shared ReadOnly Property Settings As SharedSettingsHolder
End Class
