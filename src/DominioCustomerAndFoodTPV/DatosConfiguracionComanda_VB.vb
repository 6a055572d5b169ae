Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Datos de la configuración de la comanda
''' </summary>
Public Class DatosConfiguracionComanda_VB

    ''' <summary>
    ''' Tipo de final de comanda (comanda - pagar)
    ''' </summary>
    Public Property OrderEndType As EnumOrderEndType

    ''' <summary>
    ''' True si se permiten pagos parciales en el TPV, false en caso contrario
    ''' </summary>
    Public Property PermitirPagarPorPartes As Boolean

    ''' <summary>
    ''' true si se permite al cliente pasar a pagar por separado o no, false en caso contrario.
    ''' </summary>
    Public Property PermitirPedirPagarPorSeparado As Boolean

    ''' <summary>
    ''' True si se permite enviar la factura final al consumidor, false en caso contrario
    ''' </summary>
    Public Property PermitirEnviarFacturasAlConsumidor As Boolean

End Class
