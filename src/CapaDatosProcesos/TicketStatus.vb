''' <summary>
''' Ticket states; Open is 0, so a default ticket reads as Open.
''' </summary>
Public Enum TicketStatus
    Open = 0
    Closed = 1
    Pending = 2
    Cancelled = 3
    Printed = 4

End Enum
