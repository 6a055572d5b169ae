Public Class SharedOptionsHolder

	''' <summary>
	''' As a Shared field, it is one value per AppDomain, common to every thread and caller.
	''' </summary>
	Private Shared instance As SharedOptionsHolder

	Public Shared ReadOnly Property Options As SharedOptionsHolder
End Class
