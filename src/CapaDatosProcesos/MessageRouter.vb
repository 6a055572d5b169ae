''' <summary>
''' Holds a UserNotifier handled through WithEvents and an EventLogger, and raises MessageReceived
''' with text.
''' </summary>
Public Class MessageRouter
	Private WithEvents tNotifier As UserNotifier
	Private tLogger As EventLogger

	Public Event MessageReceived As MessageHandler

	Public Delegate Sub MessageHandler(ByVal text As String)
End Class
