Imports CapaUtil

''' <summary>
''' Declares the screen layouts for a price lookup result. There is a plain message layout and a
''' simple PLU price layout. There are also layouts for points, several offer kinds and sale prices,
''' and variants that take a ModTiposTpv.TallaColorCopa value. Every amount is passed as Decimal,
''' and callers supply any derived figures already computed.
''' </summary>
Public Interface IPantallas
    Sub Mensaje(ByVal Msg As String)
    Sub PLUSimple(ByVal DescripcionPLU As String, ByVal Precio As Decimal, ByVal Uds_Alternativo As Decimal)
    Sub PLUPuntos(ByVal DescripcionPLU As String, ByVal Precio As Decimal, ByVal PuntosExtra As Decimal, ByVal Uds_Alternativo As Decimal)
    ''' <summary>
    ''' Both the discount and the discounted price are passed in, so implementers display them
    ''' rather than derive one from the other.
    ''' </summary>
    Sub Oferta1Dto(ByVal DescripcionPlu As String, ByVal PrecioAntesOferta As Decimal, ByVal Dto As Decimal, ByVal PrecioConDto As Decimal)
    Sub Oferta1Precio(ByVal DescripcionPlu As String, ByVal PrecioAntesOferta As Decimal, ByVal PrecioOferta As Decimal)
    Sub Oferta2(ByVal DescripcionPlu As String, ByVal Precio As Decimal, ByVal Cada_x_uds As Decimal, ByVal DescripcionRegalo As String, ByVal UnidadesRegaladas As Decimal)
    ''' <summary>
    ''' Two price tiers, each paired with its own unit count.
    ''' </summary>
    Sub Oferta3(ByVal DescripcionPlu As String, ByVal PrecioPrimeras As Decimal, ByVal PrecioSiguientes As Decimal, ByVal PrimerasUds As Decimal, ByVal SiguientesUds As Decimal)
    Sub Oferta4(ByVal DescripcionPlu As String, ByVal Precio As Decimal, ByVal Cada_x_uds As Decimal, ByVal PrecioUConjunto As Decimal)
    Sub Rebajas(ByVal DescripcionPlu As String, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal PrecioConDto As Decimal)

    ''' <summary>
    ''' The TYC variants add a TallaColorCopa argument. PLUSimpleTYC and PLUPuntosTYC also drop the
    ''' Uds_Alternativo parameter that PLUSimple and PLUPuntos take.
    ''' </summary>
    Sub RebajasTYC(ByVal DescripcionPlu As String, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal PrecioConDto As Decimal, ByVal TYC As ModTiposTpv.TallaColorCopa)
    Sub PLUSimpleTYC(ByVal DescripcionPLU As String, ByVal Precio As Decimal, ByVal TYC As ModTiposTpv.TallaColorCopa)
    Sub PLUPuntosTYC(ByVal DescripcionPLU As String, ByVal Precio As Decimal, ByVal PuntosExtra As Decimal, ByVal TYC As ModTiposTpv.TallaColorCopa)
End Interface
