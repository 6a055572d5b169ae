Imports CapaUtil.ClsCifradoCesar


Public Module RuntimeState
    ''' <summary>
    ''' These module fields exist once per process and are shared by the whole application.
    ''' </summary>
    Private terminal As VendingTerminal
    Private isInitialized As Boolean
    Private cardForm As PrepaidCardForm
    Private isCardFormOpen As Boolean
    Private WithEvents watchdogTimer As Timers.Timer
End Module
