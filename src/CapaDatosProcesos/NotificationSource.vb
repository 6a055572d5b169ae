''' <summary>
''' Holds one RankingCatalog.Ranking and raises two events, AlertRaised and InfoRaised, each
''' carrying a single message string.
''' </summary>
Public Class NotificationSource

	Private tBrabeRo As RankingCatalog.Ranking

	Public Event AlertRaised As AlertHandler
	Public Event InfoRaised As InfoHandler

	Public Delegate Sub AlertHandler(ByVal message As String)
	Public Delegate Sub InfoHandler(ByVal message As String)
End Class
