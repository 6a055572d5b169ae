''' <summary>
''' Keeps three private Decimal amounts and one DsParametrosTpv.FormasDePagoRow as form state.
''' </summary>
Public Class MultiplePaymentsForm
    Private Importetotal As Decimal
    Private ImporteCobrando As Decimal
    Private ImportePendiente2 As Decimal
    Private FirstRow As CapaDatos.DsParametrosTpv.FormasDePagoRow

End Class
