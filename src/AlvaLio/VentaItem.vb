''' <summary>
''' Models a sale item that carries three sets of prices, each filled when an incoming billing code
''' matches one of its own codes, plus four child groupings that make the items into a tree.
''' VentaTarifa holds the top-level groupings and forwards each call to them. The price-assigning,
''' normalizing, maintenance-clearing and lookup methods all recurse into an item's groupings before
''' acting on the item itself, so one call at the tarifa reaches every item in the tree. Clona
''' copies an item together with its groupings, while ClonaSinAgrupacion copies only its scalar
''' fields. Each item records a parent grouping, set by the full constructor or by cloning.
''' </summary>
<Serializable>
Public Class VentaItem

    Public Property Descripcion As String
    Public Property TipoItem As EnumeracionesVentaWeb.TipoVentaWeb
    Public Property IdVenta As String

    ''' <summary>
    ''' Main billing code: AsignaPrecio fills the first price triple from it, and LocalizaItemVenta
    ''' and BorrarPrecioMto match against it.
    ''' </summary>
    Public Property IdFacturacion As Long
    Public Property PrecioSinIva As Decimal
    Public Property Dto As Decimal
    ''' <summary>
    ''' Stored as given by AsignaPrecio; nothing here computes it from PrecioSinIva and Dto.
    ''' </summary>
    Public Property PrecioSinIvaConDto As Decimal

    Public Property CadenaExclusion As String
    Public Property CadenaObligacion As String

    Public Property Agrupacion As VentaAgrupacion
    Public Property AgrupacionMtos As VentaAgrupacion
    Public Property AgrupacionHardware As VentaAgrupacion
    Public Property AgrupacionKitManagerONE As VentaAgrupacion

    ''' <summary>
    ''' Second billing code: a matching AsignaPrecio fills the MtoAux triple below, and
    ''' BorrarPrecioMto zeroes that triple without clearing this code.
    ''' </summary>
    Public Property IdFacturacionMtoAux As Long
    Public Property MtoAuxPrecioSinIva As Decimal
    Public Property MtoAuxDto As Decimal
    Public Property MtoAuxPrecioSinIvaConDto As Decimal

    Public Property PrecioFinalMtoACero As Boolean

    Public Property VersionMinima As String
    Public Property AvisoUsuario As String

    '26-09-2013 Se añaden las propiedades relativas a los módulos renovables
    Public Property EsModuloRenovable As Boolean
    ''' <summary>
    ''' Third billing code; when it is zero, NormalizarVisualizacionWeb fills it and its prices from
    ''' the main ones.
    ''' </summary>
    Public Property IdFacturacionModuloRenovable As Long
    Public Property PrecioSinIvaModuloRenovable As Decimal
    Public Property DtoModuloRenovable As Decimal
    Public Property PrecioSinIvaConDtoModuloRenovable As Decimal

    '16-10-2013 -> Para poder discriminar por el tipo de hardware (sus modelos)
    Public Property ModeloHardware As String

    '22-04-2015 -> Administrador
    Public Property ArticuloOculto As Boolean

    '12/02/2016 -> Añadimos la agrupacion Padre.
    Protected _AgrupacionPadre As VentaAgrupacion

    ''' <summary>
    ''' Groupings start as empty groupings, not Nothing, so the recursive methods always have
    ''' something to walk after this constructor.
    ''' </summary>
    Public Sub New()
        '11-12-2013 -> Inicializamos las propiedades de cadenas.
        CadenaExclusion = ""
        CadenaObligacion = ""

        '21-04-2015 -> Inicializamos potenciales nulos en los constructores.
        Me.Agrupacion = New VentaAgrupacion("", 0, 0, New VentaItem() {})
        Me.AgrupacionMtos = New VentaAgrupacion("", 0, 0, New VentaItem() {})
        Me.AgrupacionHardware = New VentaAgrupacion("", 0, 0, New VentaItem() {})
        Me.AgrupacionKitManagerONE = New VentaAgrupacion("", 0, 0, New VentaItem() {})

    End Sub

    '16-10-2013 -> Se añade el argumento Modelo.
    Public Sub New(ByVal TipoItem As EnumeracionesVentaWeb.TipoVentaWeb, ByVal IdVenta As String, ByVal IdFacturacion As Long, ByVal IdFacturacionMtoAux As Long,
                   ByVal EsModuloRenovable As Boolean, ByVal IdFacturacionModuloRenovable As Long, ByVal Descripcion As String, ByVal CadenaExclusion As String,
                  ByVal CadenaObligacion As String, AgrupacionPadre As VentaAgrupacion, ByVal TipoPrograma As EnumeracionesVentaWeb.TipoHardwareVentaWeb, ByVal Modelo As String,
                  ByVal ArticuloOculto As Boolean)

        'Se inicializan las propiedades.

        '11-12-2013 -> Inicializamos las propiedades de cadenas si las perdiesemos por cualquier despiste.
        Me.CadenaExclusion = ""
        Me.CadenaObligacion = ""

        '21-04-2015 -> Inicializamos potenciales nulos en los constructores.
        Me.Agrupacion = New VentaAgrupacion("", 0, 0, New VentaItem() {})
        Me.AgrupacionMtos = New VentaAgrupacion("", 0, 0, New VentaItem() {})
        Me.AgrupacionHardware = New VentaAgrupacion("", 0, 0, New VentaItem() {})
        Me.AgrupacionKitManagerONE = New VentaAgrupacion("", 0, 0, New VentaItem() {})

        ' Prices are not taken from the arguments; they stay at zero until AsignaPrecio finds a
        ' matching code.
        Me.TipoItem = TipoItem
        Me.IdVenta = IdVenta
        Me.IdFacturacion = IdFacturacion
        Me.IdFacturacionMtoAux = IdFacturacionMtoAux

        Me.Descripcion = Descripcion
        Me.CadenaExclusion = CadenaExclusion
        Me.CadenaObligacion = CadenaObligacion
        Me.EsModuloRenovable = EsModuloRenovable
        Me.IdFacturacionModuloRenovable = IdFacturacionModuloRenovable

        ' Held only in the protected field; GetAgrupacionPadre is the way to read it.
        Me._AgrupacionPadre = AgrupacionPadre

        Me.ModeloHardware = Modelo

        Me.ArticuloOculto = ArticuloOculto

        '05-02-2016 -> Importante ahora, todo articulo agrupado se debe instanciar
        'a la hora de su creacion -> Asi nos aseguramos de que no se cuelen objetos null
        'en el Rising.Se añaden las filiales.
        Me.PrecioSinIva = 0
        Me.Dto = 0
        Me.PrecioSinIvaConDto = 0

        '05-02-2016 -> Por seguridad despues de tanto error de programador.
        Me.MtoAuxPrecioSinIva = 0
        Me.MtoAuxDto = 0
        Me.MtoAuxPrecioSinIvaConDto = 0

        Me.PrecioFinalMtoACero = False
        Me.VersionMinima = ""
        Me.AvisoUsuario = ""
        '26-09-2013 Se añaden las propiedades relativas a los módulos renovables
        Me.PrecioSinIvaModuloRenovable = 0
        Me.DtoModuloRenovable = 0
        Me.PrecioSinIvaConDtoModuloRenovable = 0

    End Sub

    ''' <summary>
    ''' Copies the scalar fields through ClonaSinAgrupacion, then deep-copies each grouping with
    ''' VentaAgrupacion.Clona. Because of the ?. operator, a grouping that is Nothing here stays
    ''' Nothing in the copy. The copy's parent is the argument, not this item's own parent.
    ''' </summary>
    Public Function Clona(xAgrupacionPadre As VentaAgrupacion) As VentaItem
        Dim Nuevo As VentaItem = ClonaSinAgrupacion(xAgrupacionPadre)

        Nuevo.Agrupacion = Me.Agrupacion?.Clona
        Nuevo.AgrupacionMtos = Me.AgrupacionMtos?.Clona
        Nuevo.AgrupacionHardware = Me.AgrupacionHardware?.Clona
        Nuevo.AgrupacionKitManagerONE = Me.AgrupacionKitManagerONE?.Clona

        Return Nuevo
    End Function

    ''' <summary>
    ''' Starts from the parameterless constructor, which builds empty groupings, but then sets all
    ''' four to Nothing. The result therefore has no groupings at all, which is why every recursive
    ''' method here checks for Nothing first.
    ''' </summary>
    Public Function ClonaSinAgrupacion(xAgrupacionPadre As VentaAgrupacion) As VentaItem
        Dim Nuevo As New VentaItem()

        Nuevo._AgrupacionPadre = xAgrupacionPadre
        Nuevo.TipoItem = Me.TipoItem
        Nuevo.IdVenta = Me.IdVenta
        Nuevo.IdFacturacion = Me.IdFacturacion
        Nuevo.IdFacturacionMtoAux = Me.IdFacturacionMtoAux
        Nuevo.PrecioSinIva = Me.PrecioSinIva
        Nuevo.Dto = Me.Dto
        Nuevo.PrecioSinIvaConDto = Me.PrecioSinIvaConDto
        Nuevo.Descripcion = Me.Descripcion
        Nuevo.CadenaExclusion = Me.CadenaExclusion
        Nuevo.CadenaObligacion = Me.CadenaObligacion

        Nuevo.Agrupacion = Nothing
        Nuevo.AgrupacionMtos = Nothing
        Nuevo.AgrupacionHardware = Nothing
        Nuevo.AgrupacionKitManagerONE = Nothing

        Nuevo.MtoAuxPrecioSinIva = Me.MtoAuxPrecioSinIva
        Nuevo.MtoAuxDto = Me.MtoAuxDto
        Nuevo.MtoAuxPrecioSinIvaConDto = Me.MtoAuxPrecioSinIvaConDto
        Nuevo.PrecioFinalMtoACero = Me.PrecioFinalMtoACero
        Nuevo.VersionMinima = Me.VersionMinima
        Nuevo.AvisoUsuario = Me.AvisoUsuario
        Nuevo.IdFacturacionModuloRenovable = Me.IdFacturacionModuloRenovable
        Nuevo.EsModuloRenovable = Me.EsModuloRenovable
        Nuevo.PrecioSinIvaModuloRenovable = Me.PrecioSinIvaModuloRenovable
        Nuevo.DtoModuloRenovable = Me.DtoModuloRenovable
        Nuevo.PrecioSinIvaConDtoModuloRenovable = Me.PrecioSinIvaConDtoModuloRenovable
        Nuevo.ModeloHardware = Me.ModeloHardware
        Nuevo.ArticuloOculto = Me.ArticuloOculto
        Return Nuevo

    End Function

    ''' <summary>
    ''' Recurses into all four groupings first, then tests the three codes independently, so one
    ''' call can fill several triples. Example: IdFacturacion=100 and
    ''' IdFacturacionModuloRenovable=100, called with (100, 50, 10, 45), sets both the main and the
    ''' renewable triples to 50/10/45. The MtoAux triple changes only if IdFacturacionMtoAux is also
    ''' 100. A code of 0 matches every code still at its default of 0.
    ''' </summary>
    Public Sub AsignaPrecio(ByVal CodigoArticulo As Decimal, ByVal PrecioSinIva As Decimal, ByVal Dto As Decimal, ByVal PrecioSinIvaConDto As Decimal)

        '04-12-2014 -> Esta llamada se requiere para ir rastreando todas las agrupaciones que tenga el objeto
        'Independientemente de a quien le corresponda su precio.
        If Me.Agrupacion IsNot Nothing Then
            Me.Agrupacion.AsignaPrecio(CodigoArticulo, PrecioSinIva, Dto, PrecioSinIvaConDto)
        End If

        If Me.AgrupacionMtos IsNot Nothing Then
            Me.AgrupacionMtos.AsignaPrecio(CodigoArticulo, PrecioSinIva, Dto, PrecioSinIvaConDto)
        End If

        If Me.AgrupacionHardware IsNot Nothing Then
            Me.AgrupacionHardware.AsignaPrecio(CodigoArticulo, PrecioSinIva, Dto, PrecioSinIvaConDto)
        End If

        If Me.AgrupacionKitManagerONE IsNot Nothing Then
            Me.AgrupacionKitManagerONE.AsignaPrecio(CodigoArticulo, PrecioSinIva, Dto, PrecioSinIvaConDto)
        End If

        If Me.IdFacturacion = CodigoArticulo Then
            Me.PrecioSinIva = PrecioSinIva
            Me.Dto = Dto
            Me.PrecioSinIvaConDto = PrecioSinIvaConDto
        End If

        '27-05-2015 -> Fix al BugueaZO.
        If Me.IdFacturacionMtoAux = CodigoArticulo Then
            Me.MtoAuxPrecioSinIva = PrecioSinIva
            Me.MtoAuxDto = Dto
            Me.MtoAuxPrecioSinIvaConDto = PrecioSinIvaConDto
        End If

        '26-09-2013 Sustituimos el IdFacturacion por el IdFacturacionModuloRenovable.
        '17-02-2014: Se aclara que es un artPrincipal no un artMtoAux
        If Me.IdFacturacionModuloRenovable = CodigoArticulo Then
            Me.PrecioSinIvaModuloRenovable = PrecioSinIva
            Me.DtoModuloRenovable = Dto
            Me.PrecioSinIvaConDtoModuloRenovable = PrecioSinIvaConDto
        End If

    End Sub

    ''' <summary>
    ''' Recurses first. Then, when no renewable code was set, it mirrors the main code and prices
    ''' into the renewable slots. Example: IdFacturacion=200, PrecioSinIva=80,
    ''' IdFacturacionModuloRenovable=0 ends with the renewable code at 200 and price at 80. The code
    ''' is then non-zero, unless the main code is zero, so a repeat call copies nothing.
    ''' </summary>
    Public Sub NormalizarVisualizacionWeb()

        '04-12-2014 -> Esta llamada se requiere para ir rastreando todas las agrupaciones que tenga el objeto
        'Independientemente de a quien le corresponda su precio.
        If Me.Agrupacion IsNot Nothing Then
            Me.Agrupacion.NormalizarVisualizacionWeb()
        End If

        If Me.AgrupacionMtos IsNot Nothing Then
            Me.AgrupacionMtos.NormalizarVisualizacionWeb()
        End If

        If Me.AgrupacionHardware IsNot Nothing Then
            Me.AgrupacionHardware.NormalizarVisualizacionWeb()
        End If

        If Me.AgrupacionKitManagerONE IsNot Nothing Then
            Me.AgrupacionKitManagerONE.NormalizarVisualizacionWeb()
        End If

        '11-01-2017 -> Parche para que no se peten los Downgrades.
        If Me.IdFacturacionModuloRenovable = 0 Then
            Me.PrecioSinIvaModuloRenovable = Me.PrecioSinIva
            Me.DtoModuloRenovable = Me.Dto
            Me.PrecioSinIvaConDtoModuloRenovable = Me.PrecioSinIvaConDto
            Me.IdFacturacionModuloRenovable = Me.IdFacturacion
        End If

    End Sub

    ''' <summary>
    ''' Recurses first. A code of 0 clears the MtoAux prices on every item reached; any other code
    ''' clears them only on items whose main IdFacturacion matches, not their IdFacturacionMtoAux.
    ''' </summary>
    Public Sub BorrarPrecioMto(ByVal CodigoGestion As Decimal)

        '04-12-2014 -> Esta llamada se requiere para ir rastreando todas las agrupaciones que tenga el objeto
        'Independientemente de a quien le corresponda su precio.
        If Me.Agrupacion IsNot Nothing Then
            Me.Agrupacion.BorrarPrecioMto(CodigoGestion)
        End If

        If Me.AgrupacionMtos IsNot Nothing Then
            Me.AgrupacionMtos.BorrarPrecioMto(CodigoGestion)
        End If

        If Me.AgrupacionHardware IsNot Nothing Then
            Me.AgrupacionHardware.BorrarPrecioMto(CodigoGestion)
        End If

        If Me.AgrupacionKitManagerONE IsNot Nothing Then
            Me.AgrupacionKitManagerONE.BorrarPrecioMto(CodigoGestion)
        End If

        If CodigoGestion = 0 OrElse Me.IdFacturacion = CodigoGestion Then
            Me.MtoAuxPrecioSinIva = 0
            Me.MtoAuxDto = 0
            Me.MtoAuxPrecioSinIvaConDto = 0
        End If

    End Sub

    ''' <summary>
    ''' When this item matches, it returns a clone parented to the argument, so changes to the
    ''' result do not touch the tree. Otherwise it searches Agrupacion, AgrupacionMtos,
    ''' AgrupacionHardware and AgrupacionKitManagerONE in that order, and the first hit wins. With
    ''' Subramas False, no grouping is searched and a non-matching item gives Nothing.
    ''' </summary>
    Public Function LocalizaItemVenta(ByVal CodigoGestion As Decimal, AgrupacionPadre As VentaAgrupacion, Optional ByVal Subramas As Boolean = True) As VentaItem

        Dim Retorno As VentaItem

        ' Matches only the main code; an item known only by its MtoAux or renewable code is not
        ' found here.
        If Me.IdFacturacion = CodigoGestion Then
            Retorno = Me.Clona(AgrupacionPadre)

        Else

            If Me.Agrupacion IsNot Nothing Then

                If Subramas Then
                    Dim Retorno2 = Me.Agrupacion.LocalizaItemVenta(CodigoGestion, Subramas)

                    If Retorno2 IsNot Nothing Then
                        Return Retorno2
                    End If
                End If

            End If

            If Me.AgrupacionMtos IsNot Nothing Then

                If Subramas Then
                    Dim RetornoAux = Me.AgrupacionMtos.LocalizaItemVenta(CodigoGestion, Subramas)

                    If RetornoAux IsNot Nothing Then
                        Return RetornoAux
                    End If
                End If

            End If

            If Me.AgrupacionHardware IsNot Nothing Then

                If Subramas Then
                    Dim RetornoAux = Me.AgrupacionHardware.LocalizaItemVenta(CodigoGestion, Subramas)

                    If RetornoAux IsNot Nothing Then
                        Return RetornoAux
                    End If
                End If

            End If

            If Me.AgrupacionKitManagerONE IsNot Nothing Then

                If Subramas Then
                    Dim RetornoAux = Me.AgrupacionKitManagerONE.LocalizaItemVenta(CodigoGestion, Subramas)

                    If RetornoAux IsNot Nothing Then
                        Return RetornoAux
                    End If
                End If

            End If

            Return Nothing
        End If

        Return Retorno

    End Function

    ''' <summary>
    ''' Nothing for items built with the parameterless constructor; otherwise the grouping given to
    ''' the full constructor or to a clone method.
    ''' </summary>
    Public Function GetAgrupacionPadre() As VentaAgrupacion
        Return Me._AgrupacionPadre
    End Function

End Class

''' <summary>
''' Root of the tree: every call is forwarded to each grouping in list order.
''' </summary>
<Serializable>
Public Class VentaTarifa

    Public Property CodigoTarifa As Long
    ''' <summary>
    ''' The list is created here so AddVentaAgrupacion can append at once.
    ''' </summary>
    Public Sub New()
        Me.Agrupacion = New List(Of VentaAgrupacion)
    End Sub
    Public Property Agrupacion As List(Of VentaAgrupacion)

    ''' <summary>
    ''' Deep copy: each grouping is cloned. If this instance's list is Nothing, the copy still gets
    ''' the empty list from its constructor.
    ''' </summary>
    Public Function Clona() As VentaTarifa
        Dim Nuevo As New VentaTarifa

        Nuevo.CodigoTarifa = Me.CodigoTarifa

        If Me.Agrupacion IsNot Nothing Then
            For Each AgrupacionBase As VentaAgrupacion In Me.Agrupacion
                Nuevo.Agrupacion.Add(AgrupacionBase.Clona())
            Next
        End If

        Return Nuevo

    End Function

    ''' <summary>
    ''' Overwrites this instance in place rather than returning a new one. The list is replaced, not
    ''' cleared, so anyone holding the old list keeps the old groupings. TarifaOrigen.Agrupacion
    ''' must not be Nothing, because this loop, unlike Clona, does not check.
    ''' </summary>
    Public Sub CopiaProfunda(TarifaOrigen As VentaTarifa)

        Me.CodigoTarifa = TarifaOrigen.CodigoTarifa
        Me.Agrupacion = New List(Of VentaAgrupacion)

        For Each AgrupacionBase As VentaAgrupacion In TarifaOrigen.Agrupacion
            Me.Agrupacion.Add(AgrupacionBase.Clona())
        Next

    End Sub

    ''' <summary>
    ''' Every grouping receives the call, so all items with a matching code are priced, not just the
    ''' first found.
    ''' </summary>
    Public Sub AsignaPrecio(ByVal CodigoArticulo As Decimal, ByVal PrecioSinIva As Decimal, ByVal Dto As Decimal, ByVal PrecioSinIvaConDto As Decimal)

        If Me.Agrupacion IsNot Nothing Then
            For Each Agr In Me.Agrupacion
                Agr.AsignaPrecio(CodigoArticulo, PrecioSinIva, Dto, PrecioSinIvaConDto)
            Next
        End If

    End Sub

    Public Sub NormalizarVisualizacionWeb()

        If Me.Agrupacion IsNot Nothing Then
            For Each Agr In Me.Agrupacion
                Agr.NormalizarVisualizacionWeb()
            Next
        End If

    End Sub
    ''' <summary>
    ''' Returns the first match in list order; later groupings with the same code are never reached.
    ''' </summary>
    Public Function LocalizaItemVenta(ByVal CodigoGestion As Decimal, Optional ByVal Subramas As Boolean = True) As VentaItem

        If Me.Agrupacion IsNot Nothing Then
            For Each Agr In Me.Agrupacion
                Dim ItemVenta = Agr.LocalizaItemVenta(CodigoGestion, Subramas)

                If ItemVenta IsNot Nothing Then
                    Return ItemVenta
                End If
            Next
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Appends an empty grouping with the given selection bounds and returns it so the caller can
    ''' fill it. The list must not be Nothing.
    ''' </summary>
    Public Function AddVentaAgrupacion(ByVal Nombre As String, ByVal MinUdsSel As Integer, ByVal MaxUdsSel As Integer) As VentaAgrupacion

        Dim ItemVentaAgrupacion As New VentaAgrupacion(Nombre, MinUdsSel, MaxUdsSel, New VentaItem() {})
        Me.Agrupacion.Add(ItemVentaAgrupacion)
        AddVentaAgrupacion = ItemVentaAgrupacion

    End Function

End Class
