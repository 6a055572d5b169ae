''' <summary>
''' Shared session flag and start date, plus a shared event whose handlers receive both values.
''' </summary>
Public Class AppSessionState
	Public Shared IsSessionActive As Boolean
	Public Shared SessionStart As Date
	Public Shared Event SessionStateChanged As SessionStateHandler

	Public Delegate Sub SessionStateHandler(ByVal active As Boolean, ByVal startDate As Date)

End Class
