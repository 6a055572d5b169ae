''' <summary>
''' Holds a web shopping cart as serializable data: CarritoWeb carries order-level totals, payment
''' and shipping fields and a list of lines, CarritoLinea groups one or more VentaItem entries into
''' one priced line, and CarritoWebItem pairs an IdFacturacion string with two prices. Only
''' CarritoLinea computes anything: its full constructor normalizes the unit count and then calls
''' AddItems, which builds the description and accumulates unit and total prices according to the
''' contract type. Callers using the parameterless constructor must set Uds and
''' TipoContratoSubscripcion before calling AddItems, since both are read as each item is added.
''' </summary>
<Serializable>
Public Class CarritoWeb
    Public Shared ReadOnly Property MaxUdsPermitidas() As Integer
        Get
            Return _MaxUdsPermitidas
        End Get
    End Property
    ''' <summary>
    ''' Shared, so one value serves every cart; the shown code only reads it through
    ''' MaxUdsPermitidas, and as a static field it is not written out when a cart is serialized.
    ''' </summary>
    Private Shared _MaxUdsPermitidas As Integer = 50


    Public Shared ReadOnly Property MaxUdsPermitidasProductosCombinados() As Integer
        Get
            Return _MaxUdsPermitidasProductosCombinados
        End Get
    End Property
    ''' <summary>
    ''' Separate shared limit for combined products, exposed read-only through
    ''' MaxUdsPermitidasProductosCombinados.
    ''' </summary>
    Private Shared _MaxUdsPermitidasProductosCombinados As Integer = 1

    Public Property CodigoDistribuidor() As Integer

    Public Property Lineas As New List(Of CarritoWebLinea)

    Public Property PrecioTotalSinIva() As Decimal
    Public Property PrecioTotalSinIvaConDescuento() As Decimal
    Public Property PagoTarjeta() As Boolean
    Public Property ID_CobroTarjeta() As String
    Public Property FinalizarFacturacion() As Boolean
    Public Property DistribuidorPremium() As Boolean  'Indica si el distribuidor es premium

    Public Property PersonaContactoEnvio As String
    Public Property DireccionEnvio As String
    Public Property CodigoPostalEnvio As String
    Public Property PoblacionEnvio As String
    Public Property ProvinciaEnvio As String
    Public Property TelefonoEnvio As String
    Public Property MailEnvio As String
    Public Property EstablecerDireccionDeEnvioPorDefecto As Boolean
    Public Property Observaciones_NombreLocal As String
    Public Property NumeroContratoPropuesto() As Long
    Public Property LoginParaContratoPropuesto() As String
    Public Property HashContratoPropuesto() As String

End Class

<Serializable>
Public Class CarritoLinea

    Public Property Uds() As Decimal
    Public Property ItemsVenta As New List(Of VentaItem)
    Public Property Descripcion As String


    Public Property PrecioUnitarioAgrupacionSinDto() As Decimal
    Public Property PrecioUnitarioAgrupacionConDto() As Decimal
    Public Property PrecioTotalAgrupacionSinDto() As Decimal
    Public Property PrecioTotalAgrupacionConDto() As Decimal

    Public Property CodigoDistribuidorParaMayorista() As Integer
    Public Property NombreDistribuidorParaMayorista() As String

    Public Property NumeroRegistroAModificar() As Long
    Public Property TipoContratoSubscripcion() As EnumeracionesVentaWeb.TipoContratoSubscripcionWeb


    Public Property CodigoDistribuidorParaValley() As Integer
    Public Property NombreDistribuidorParaValley() As String
    Public Property ReferenciaPedidoParaValley() As String
    Public Property ReferenciaPedidoClienteParaValley() As String
    Public Property PersonaContacto() As String
    Public Property DireccionEnvio() As String
    Public Property CodigoPostalEnvio() As String
    Public Property PoblacionEnvio() As String
    Public Property ProvinciaEnvio() As String
    Public Property TelefonoEnvio() As String
    Public Property MailEnvio() As String

    Public Property ActualizarDireccion() As Boolean
    Public Property Observaciones_NombreLocal As String

    Public Property LicenciasAsociadas As List(Of CarritoInfoLicencia)

    Public Property RegistrosAgrupados As String
    Public Property VerionPrograma As String
    Public Property CambioDe_KitNF_KitManager As Boolean
    Public Property CambioDe_KitUPDATE_KitManager As Boolean
    Public Property FechaInicio_Cambio_KitManager As Date
    Public Property Reactivacion_KitManager As Boolean

    ''' <summary>
    ''' Leaves the text fields as empty strings rather than Nothing, so AddItems can test
    ''' Descripcion = "" and callers can concatenate address fields; Uds and every price field stay
    ''' at 0.
    ''' </summary>
    Public Sub New()
        Descripcion = ""
        PersonaContacto = ""
        DireccionEnvio = ""
        CodigoPostalEnvio = ""
        PoblacionEnvio = ""
        ProvinciaEnvio = ""
        TelefonoEnvio = ""
        MailEnvio = ""
        LicenciasAsociadas = New List(Of CarritoInfoLicencia)
    End Sub
    ''' <summary>
    ''' The Long distributor code is narrowed with CInt, which throws OverflowException for values
    ''' outside the Integer range.
    ''' </summary>
    Public Sub New(ByVal TipoContrato As EnumeracionesVentaWeb.TipoContratoSubscripcionWeb, ByVal Uds As Decimal, _
                                           ByVal CodigoDistribuidorParaMayorista As Long, ByVal RegistroAModificar As Long, _
                                           ByVal EsCambioDeNF_Kit As Boolean, ByVal EsCambioDeUPDATE_Kit As Boolean, ByVal FechaInicioCF_CambioDeKit As Date, ByVal EsReactivacionKitManager As Boolean, _
                                           ByVal ParamArray xItemsVenta() As VentaItem)
        Descripcion = ""
        PersonaContacto = ""
        DireccionEnvio = ""
        CodigoPostalEnvio = ""
        PoblacionEnvio = ""
        ProvinciaEnvio = ""
        TelefonoEnvio = ""
        MailEnvio = ""
        LicenciasAsociadas = New List(Of CarritoInfoLicencia)
        ' CInt rounds to the nearest whole number with ties going to the even value, so 2.5
        ' becomes 2 and 3.7 becomes 4 before being stored back as Decimal.
        Me.Uds = CInt(Uds)
        ' Negative quantities are clamped to zero, so -2 units gives zero totals.
        If Me.Uds < 0 Then
            Me.Uds = 0
        End If

        Me.CodigoDistribuidorParaMayorista = CInt(CodigoDistribuidorParaMayorista)
        NumeroRegistroAModificar = RegistroAModificar
        CambioDe_KitNF_KitManager = EsCambioDeNF_Kit
        CambioDe_KitUPDATE_KitManager = EsCambioDeUPDATE_Kit
        FechaInicio_Cambio_KitManager = FechaInicioCF_CambioDeKit
        Reactivacion_KitManager = EsReactivacionKitManager

        ' Must be set before AddItems, because the price branch chosen for every item depends on
        ' it.
        TipoContratoSubscripcion = TipoContrato

        AddItems(xItemsVenta)
    End Sub

    ''' <summary>
    ''' Appends items and updates the line; unit prices accumulate across calls and are never reset,
    ''' so calling it twice with the same item counts that item twice.
    ''' </summary>
    Public Sub AddItems(ByVal ParamArray xItemsVenta() As VentaItem)
        ' A ParamArray call with no arguments yields an empty array, so this only skips an
        ' explicit Nothing.
        If Not xItemsVenta Is Nothing Then
            For Each xItem As VentaItem In xItemsVenta
                ItemsVenta.Add(xItem)
                ' Descriptions are joined with "+", so items "A" and "B" give "A+B".
                If Descripcion = "" Then
                    Descripcion = xItem.Descripcion
                Else
                    Descripcion = Descripcion & "+" & xItem.Descripcion
                End If

                ' Mensual adds the undiscounted price to both unit fields, Anual adds the
                ' discounted price to both, and any other contract type keeps them apart, the
                ' undiscounted price going to SinDto and the discounted price to ConDto.
                Select Case TipoContratoSubscripcion
                    Case EnumeracionesVentaWeb.TipoContratoSubscripcionWeb.Mensual
                        Dim xPrecio As Decimal = xItem.PrecioSinIva
                        PrecioUnitarioAgrupacionSinDto += xPrecio
                        PrecioUnitarioAgrupacionConDto += xPrecio
                    Case EnumeracionesVentaWeb.TipoContratoSubscripcionWeb.Anual
                        Dim xPrecio As Decimal = xItem.PrecioSinIvaConDto
                        PrecioUnitarioAgrupacionSinDto += xPrecio
                        PrecioUnitarioAgrupacionConDto += xPrecio
                    Case Else
                        Dim xPrecio As Decimal = 0
                        PrecioUnitarioAgrupacionSinDto += xItem.PrecioSinIva
                        PrecioUnitarioAgrupacionConDto += xItem.PrecioSinIvaConDto
                End Select

                ' Totals are recomputed from the running unit price on each item, so after the
                ' loop they cover every item; with Uds 3 and Mensual items priced 10 and 5, unit
                ' prices reach 15 and both totals 45. Changing Uds later does not update them
                ' until AddItems runs again.
                PrecioTotalAgrupacionSinDto = Uds * PrecioUnitarioAgrupacionSinDto
                PrecioTotalAgrupacionConDto = Uds * PrecioUnitarioAgrupacionConDto
            Next
        End If

    End Sub
End Class

<Serializable>
Public Class CarritoWebItem
    Public Property IdFacturacion() As String

    Public Property PrecioSinIva() As Decimal
    Public Property PrecioSinIvaConDescuento() As Decimal

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets the id and both prices in one step; the parameterless constructor leaves them at
    ''' Nothing and 0 for setting afterwards.
    ''' </summary>
    Public Sub New(ByVal IdFacturacion As String, ByVal PrecioSinIva As Decimal, ByVal PrecioSinIvaConDescuento As Decimal)
        Me.IdFacturacion = IdFacturacion
        Me.PrecioSinIva = PrecioSinIva
        Me.PrecioSinIvaConDescuento = PrecioSinIvaConDescuento
    End Sub
End Class
