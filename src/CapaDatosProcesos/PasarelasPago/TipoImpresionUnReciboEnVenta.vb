Namespace PasarelasPago
Namespace Impresion

#Region "EnumeradosPasarelas"

    ''' <summary>
    ''' Determina el tipo de impresión de un recibo de pasarela de pago.
    ''' </summary>
    <Serializable>
    Public Enum TipoImpresionUnReciboEnVenta
        ''' <summary>
        ''' Se define que para un Tipo de Tarjeta de Pasarela, no se debe imprimir su recibo (tanto Comercio como Cliente ven).
        ''' </summary>
        NoImprimir = 0
        ''' <summary>
        ''' Se define que para un Tipo de Tarjeta de Pasarela, se debe imprimir su recibo (tanto Comercio como Cliente ven).
        ''' </summary>
        Imprimir = 1
        ''' <summary>
        ''' Se define que las TPVs presenciales deberán confirmar (con Comercio y Cliente cara a cara) su impresión.
        ''' </summary>
        Preguntar = 2
        ''' <summary>
        ''' La tarjeta en si no requiere recibo para su uso, su opción correcta es no imprimir.
        ''' </summary>
        NoAplicable = 10
    End Enum

#End Region

End Namespace
End Namespace
