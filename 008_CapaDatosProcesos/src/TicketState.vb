Public Class TicketState

    Private _terminal As PosTerminalConfig
    Private _order As OrderEntry

    Private _copies As Integer
    Private _subtotal As Decimal
    Private _tax As Decimal
    Private _total As Decimal
    Private _label As String
    Private _isPrinted As Boolean
    Private _isClosed As Boolean

    ''' <summary>
    ''' The ledger of the documents of one terminal session: the order screen and its settings.
    ''' </summary>
    Public Sub New(ByVal Pedido As OrderEntry, ByVal Terminal As PosTerminalConfig)
        _order = Pedido
        _terminal = Terminal
    End Sub

    ''' <summary>
    ''' Draft is 0, so an unset TicketPhase reads as Draft.
    ''' </summary>
    Public Enum TicketPhase
        Draft = 0
        Open = 1
        Paid = 2
        Closed = 3
    End Enum
End Class
