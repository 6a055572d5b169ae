Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Datos para la configuración de una pasarela de pago.
''' </summary>
Public Class DatosPasarelaPago

    ''' <summary>
    ''' Tipo de pasarela.
    ''' </summary>
    Public Property TipoPasarela As EnumPaymentGatewayType

    ''' <summary>
    ''' Id de la forma de pago asociada en BDP, según mesas abiertas.
    ''' </summary>
    Public Property IdFormaDePagoRENVEREL As Long

End Class
