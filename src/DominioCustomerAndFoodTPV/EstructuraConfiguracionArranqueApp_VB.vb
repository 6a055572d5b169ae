Imports BrabeRo
''' <summary>
''' Startup settings in the point-of-sale format. FactoryDatosArranqueApp_VB converts them to and
''' from EstructuraConfiguracionArranqueApp.
''' </summary>
Public Class EstructuraConfiguracionArranqueApp_VB
#Region "Declaraciones"
    ''' <summary>
    ''' Lista de idiomas que se utilizara la app.
    ''' </summary>
    ''' <returns></returns>
    Public Property Idiomas As IEnumerable(Of DatosIdiomas)
    ''' <summary>
    ''' Tipo de aplicación (Solo carta, carta y pagos, Gestion comanda)
    ''' </summary>
    ''' <returns></returns>
    Public Property TipoAplicacion As EnumTipoAplicacionCAF
    ''' <summary>
    ''' Si está activado, en la pasarela de pagos utilizará el servidor desarrollo
    ''' </summary>
    ''' <returns></returns>
    Public Property ModoTestActivado As Boolean
    ''' <summary>
    ''' Si está activado mostrará el botón de llamar al camarero
    ''' </summary>
    ''' <returns></returns>
    Public Property MostrarBotonLlamarAlCamarero As Boolean

    ''' <summary>
    ''' Must be set before converting to the cloud format: the factory reads its members without a
    ''' null check.
    ''' </summary>
    Public Property DatosConfiguracionComanda As DatosConfiguracionComanda_VB
    ''' <summary>
    ''' Si está activado muestra el literal del idioma en castellano y catalan. Util cuando no entendemos
    ''' el literal en la carta
    ''' </summary>
    ''' <returns></returns>
    Public Property MostrarDescripcionIdiomas As Boolean
    ''' <summary>
    ''' A new instance starts at the Date default, not at FechaCierreTemporalDelServicio_PorDefecto;
    ''' assign that value explicitly if it is wanted.
    ''' </summary>
    Public Property FechaCierreTemporalDelServicio As Date
    ''' <summary>
    ''' Builds a fixed UTC value on each read. The date lies before any real closure date.
    ''' </summary>
    Public ReadOnly Property FechaCierreTemporalDelServicio_PorDefecto As Date
        Get
            Return New Date(1900, 1, 1, 0, 0, 0, DateTimeKind.Utc)
        End Get
    End Property
    Public Property ModoSoloCartaSiImpedirNuevasComandas As Boolean
    Public Property Establecimiento As DatosEstablecimiento
    Public Property Pasarela As DatosPasarelaPago
#End Region
#Region "Enumeraciones internas"
    ''' <summary>
    ''' Values are explicit. The factory maps these to EnumTipoAplicacion by name, so a new member
    ''' needs a case in both Select Case blocks.
    ''' </summary>
    Public Enum EnumTipoAplicacionCAF
        SoloCarta = 0
        SoloCartaMasPagos = 1
        GestionComanda = 2
        CustomerAndFood = 3
        SoloCobroComandas = 4
    End Enum
#End Region
End Class
