' Declares the list kinds, list filter codes, and planning and notification kinds used by the
' encrypted WebLink commands. It also declares the contract for article price data in internal
' export profiles.
Namespace WebLink_ComandosEncriptados_InOut

    Public Enum EnumList
        SpecialLists
        PresenceControl
    End Enum

    Public Enum EnumListFilter
        ''' <summary>
        ''' Numbering starts at 1, so the zero default of an unset field matches no filter member.
        ''' </summary>
        Fecha = 1
        Fechas = 2
        Cliente = 3
        Clientes = 4
        Articulo = 5
        Articulos = 6
        FormaDePago = 7
        Marcas = 8
        Familias = 9
        SubFamilias = 10
        EstadoAlbaran = 11
        Series = 12
        Provincia = 13
        Empleado = 14
        Empleados = 15
        Terminales = 16
        TiposArticulo = 17
        TipoAgrupacionArticulo = 18
        ' The document number range CapaDatosProcesos's export filters offer.
        Numeros = 19
    End Enum

    <Serializable>
    Public Enum EnumTipoElementoPlanning_Weblink
        Cita = 0
        Bloqueo = 1
    End Enum

    <Serializable>
    Public Enum EnumTipoNotificacionCliente_Weblink
        SMS = 0
        Email = 1
    End Enum


    ''' <summary>
    ''' Three sale price levels, each with a discounted counterpart, plus two flags;
    ''' InternalProfileArticlesDataType implements it.
    ''' </summary>
    Public Interface IInternalExportProfileArticlesDataType
        Property SalePrice1 As Decimal
        Property SalePrice2 As Decimal
        Property SalePrice3 As Decimal

        Property DctSalePrice1 As Decimal
        Property DctSalePrice2 As Decimal
        Property DctSalePrice3 As Decimal

        Property Apply_SAC_Prices As Boolean
        Property OnSale As Boolean
    End Interface

End Namespace
