' Pairs a payment method row with the amount paid through it.
Imports CapaDatos.DsParametrosTpv

Public Structure PaymentMethodAmount

    Public _paymentMethod As FormasDePagoRow
    Public _amount As Decimal

End Structure
