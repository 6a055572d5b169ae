Public Class SharedContextHolder

	''' <summary>
	''' Shared, so a single field per AppDomain that all threads and callers see.
	''' </summary>
	Private Shared instance As SharedContextHolder

	Public Shared ReadOnly Property Context As SharedContextHolder
End Class
