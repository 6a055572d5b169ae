''' <summary>
''' Serializable shopping cart that holds distributor, billing, credit and document-series settings
''' together with its lines. AddLinea keeps PrecioTotalSinDto and PrecioTotalConDto in step with
''' Lineas by adding each appended line's grouped totals to them. A line added directly through
''' Lineas bypasses those totals. CarritoInfoLicencia is a separate container for license
''' registration data.
''' </summary>
<System.Serializable> Public Class Carrito

    Public Property CodigoDistribuidor As Integer

    ''' <summary>
    ''' Lineas starts as an empty list, so AddLinea can append without a null check; the setter can
    ''' still replace it.
    ''' </summary>
    Public Property Lineas As New List(Of CarritoLinea)

    Public Property FechaVenta As DateTime
    Public Property Operacion As EnumeracionesVentaWeb.OperacionCarrito

    Public Property Resultado As String

    Public Property ID_CobroTarjeta As String

    Public Property CodigoClienteFacturacion As Integer
    Public Property CodigoMayorista As Integer
    Public Property TipoFacturacion As EnumeracionesVentaWeb.TipoCredito
    Public Property LimiteCredito As Decimal

    Public Property emailEnvio As String

    Public Property SerieAlbaranesProg As String
    Public Property SerieFacturasProg As String

    Public Property SerieAlbaranesMto As String
    Public Property SerieFacturasMto As String

    Public Property SerieControlFacturas1 As String
    Public Property SerieControlFacturas2 As String
    Public Property SerieControlFacturas3 As String
    Public Property SerieControlFacturas4 As String
    Public Property SerieControlFacturas5 As String
    Public Property SerieControlFacturas6 As String
    Public Property SerieControlAlbaranes1 As String
    Public Property SerieControlAlbaranes2 As String
    Public Property SerieControlAlbaranes3 As String
    Public Property SerieControlAlbaranes4 As String
    Public Property SerieControlAlbaranes5 As String
    Public Property SerieControlAlbaranes6 As String
    Public Property SerieControlAlbaranes7 As String
    Public Property SerieControlAlbaranes8 As String
    Public Property SerieControlAlbaranes9 As String
    Public Property SerieControlAlbaranes10 As String

    ''' <summary>
    ''' These running totals only grow through AddLinea and are not recalculated from Lineas.
    ''' </summary>
    Public Property PrecioTotalSinDto As Decimal
    Public Property PrecioTotalConDto As Decimal

    Public Property NumeroContratoProductoCombinado As Long = 0
    Public Property OpcionDistribuidorPremium As Boolean

    ''' <summary>
    ''' Appends the line, then adds its grouped totals; for example, totals of 100 and 90 plus a
    ''' line with 50 and 45 give 150 and 135. A Nothing argument is added to the list before the
    ''' total read throws NullReferenceException.
    ''' </summary>
    Public Sub AddLinea(Linea As CarritoLinea)
        Lineas.Add(Linea)

        PrecioTotalSinDto += Linea.PrecioTotalAgrupacionSinDto
        PrecioTotalConDto += Linea.PrecioTotalAgrupacionConDto

    End Sub

End Class

''' <summary>
''' Holds license registration strings and flags, with no behavior of its own.
''' </summary>
<System.Serializable> Public Class CarritoInfoLicencia

    Public Property RegistroCompleto As String
    Public Property CadenaAplicacion As String
    Public Property CadenaModulos As String
    Public Property ImprimirLicenciaDeUso As Boolean
    Public Property FechaMtoYaExistente As Date
    Public Property SeAnyadeConectividad As Boolean
    Public Property SeAnyadeHandy As Boolean
    Public Property NumeroDeRegistro As Decimal

End Class
