Imports CapaDatos
Imports CapaUtil
Imports CapaDatos.DsConfigPasarelaPago
Imports CapaRecursos
Imports CapaDatos.DsJalsavelnda

Public Partial Class CashCountForm

    ''' <summary>
    ''' Decimal keeps the typed amount exact to the cent; AmountLabel shows it with two decimals.
    ''' </summary>
    Private amount As Decimal

End Class

Partial Public Class PaymentGatewaySession
    Implements PaymentBase

    ''' <summary>
    ''' Tipo de Pasarela
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela Implements PaymentBase.bglc

    Private currentPayment As PaymentGatewayManager.PaymentData

    ''' <summary>
    ''' Kept apart from currentPayment, so changes to currentPayment do not overwrite this value.
    ''' </summary>
    Private initialPayment As PaymentGatewayManager.PaymentData

    Private extraCostPayment As PaymentGatewayManager.PaymentData

    Private isCreditPayment As Boolean

    ''' <summary>
    ''' Si es True => Se hace el proceso completo de PedirCargo para añadir PRECARGOS
    ''' </summary>
    Private fullChargeProcess As Boolean

    ''' <summary>
    ''' Public through PaymentBase, unlike the private gateway field of the same type.
    ''' </summary>
    Public Property ActiveOrder As IPaymentGateway Implements PaymentBase.bglb

    ''' <summary>
    ''' Emisor de mensajes donde escribir mensajes de estado
    ''' </summary>
    ''' <remarks></remarks>
    Private messageEmitter As IEmisorMensajes

    ''' <summary>
    ''' Guardarmos la configuración que se ha cargado para poder actualizarla y capturar errores
    ''' </summary>
    ''' <remarks></remarks>
    Private config As DsConfigPasarelaPago.Config_VisaPaylinkRow

    ''' <summary>
    ''' Impresora donde se va a imprimir el ticket (En modo directo)
    ''' </summary>
    ''' <remarks></remarks>
    Private printer As DsImpresoras.ImpresorasRow

    Private gateway As IPaymentGateway

    ''' <summary>
    ''' Si es True => Vamos a hacer un TPV Paylink FF
    ''' </summary>
    ''' <remarks></remarks>
    Private isPaylinkFF As Boolean

    ''' <summary>
    ''' Para Saber si estamos dentro de una devolución
    ''' </summary>
    Private isRefund As Boolean
End Class
