''' <summary>
''' Checkout state: a session, its carrier, a tax rule and untyped extra state.
''' </summary>
Public Class CheckoutState

    Private _session As SessionContext
    Private _carrier As SessionCarrier
    Private _taxRule As TaxRule
    Private _state As Object

End Class
