''' <summary>
''' Holds a WithEvents DeviceSession2, a TicketCodeParser, the last scroller click, value, code and
''' reading, busy, loaded and resizing flags, and the original form size.
''' </summary>
Public Class TpvReadingsEmployeesForm
    Private WithEvents DeviceSession As DeviceSession2
    Private myLastClickArgs As CapaUtil.ctrlTpvLecturasScroller.ClickOpcionEventArgs
    Private myLastValue As Object
    Private myLastCode As String
    Private myIsBusy As Boolean
    Private myIsLoaded As Boolean
    Private myTicketCodeParser As TicketCodeParser
    Private myLastReading As String
    Private myIsResizing As Boolean
    Private myOriginalSize As System.Drawing.Size
End Class
