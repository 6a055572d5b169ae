' One line of a payment: its amounts (base, tax, discount, surcharge, rounding, change, total),
' texts, flags and MetaInfoCobro details.
Imports CapaDatosProcesos.Tpv.Cobros

Public Class PaymentLine

    Public Amount As Decimal

    Public Tax As Decimal

    Public Discount As Decimal

    Public Surcharge As Decimal

    Public Change As Decimal

    Public Description As String

    Public Info As MetaInfoCobro

    Public IsPaid As Boolean

    Public Code As String

    Public IsRefund As Boolean

    Public IsCancelled As Boolean

    Public Rounding As Decimal

    Public Base As Decimal

    Public Total As Decimal

End Class
