''' <summary>
''' Ticket formatting over a session, price rules and a culture name.
''' </summary>
Public Class TicketFormatter

    Private ReadOnly _session As SessionContext
    Private ReadOnly _priceRules As PriceRules
    Private ReadOnly _culture As String

End Class
