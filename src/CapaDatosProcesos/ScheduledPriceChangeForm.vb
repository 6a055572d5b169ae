' Holds the state for a scheduled price change: a message router whose events can be handled, a
' logger, and running and cancelled flags.
Imports CapaUtil
Imports System.Windows.Forms

Public Class ScheduledPriceChangeForm
    Private WithEvents _messageRouter As MessageRouter

    Public _ownerWindow As EventLogger
    Dim _isRunning As Boolean
    Public _isCancelled As Boolean

End Class
