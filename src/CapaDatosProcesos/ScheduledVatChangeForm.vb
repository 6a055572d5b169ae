' Holds the state for a scheduled VAT change: a processor whose events can be handled, a logger,
' and running and cancelled flags.
Imports CapaUtil
Imports System.Windows.Forms

Public Class ScheduledVatChangeForm
    Private WithEvents _vatChangeProcessor As VatChangeProcessor

    Public _eventLogger As EventLogger
    Dim _isRunning As Boolean
    Public _isCancelled As Boolean

End Class
