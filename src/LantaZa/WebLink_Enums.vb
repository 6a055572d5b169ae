' Declares the enumerations shared by WebLink messages. At the top level are table size, shape,
' orientation, border style and occupancy states, marked for protobuf serialization. Under
' WebLink_Enums are image quality, document types, table identifiers, delivery states and report
' filters. Many members take implicit values, so inserting one in the middle renumbers those after
' it and changes what stored or transmitted numbers mean.
Imports System.ComponentModel
Imports ProtoBuf

''' <summary>
''' protobuf-net writes the numeric value, so 40, 80 and 120 themselves are what gets serialized;
''' each ProtoEnum gives its member a lowercase protobuf name.
''' </summary>
<Serializable, ProtoContract>
Public Enum enumTamanyoMesa
    <ProtoEnum(Name:="pequenyo")>
    Pequenyo = 40
    <ProtoEnum(Name:="mediano")>
    Mediano = 80
    <ProtoEnum(Name:="grande")>
    Grande = 120
End Enum

<Serializable, ProtoContract>
Public Enum enumFormaMesa
    <ProtoEnum(Name:="rectangular")>
    Rectangular = 0
    <ProtoEnum(Name:="redonda")>
    Redonda = 1
End Enum

''' <summary>
''' Without explicit values, Horizontal is 0 and Vertical is 1; enumBordeEstilo likewise runs from
''' Solid at 0 to Custom at 5.
''' </summary>
<Serializable, ProtoContract>
Public Enum enumOrientacion
    <ProtoEnum(Name:="horizontal")>
    Horizontal
    <ProtoEnum(Name:="vertical")>
    Vertical
End Enum

<Serializable, ProtoContract>
Public Enum enumBordeEstilo
    <ProtoEnum(Name:="solid")>
    Solid
    <ProtoEnum(Name:="dash")>
    Dash
    <ProtoEnum(Name:="dot")>
    Dot
    <ProtoEnum(Name:="dashdot")>
    Dashdot
    <ProtoEnum(Name:="dashdotdot")>
    Dashdotdot
    <ProtoEnum(Name:="custom")>
    Custom
End Enum

<Serializable, ProtoContract>
Public Enum enumEstadoOcupacionMesa
    <ProtoEnum(Name:="libre")>
    Libre = 0
    <ProtoEnum(Name:="ocupada")>
    Ocupada = 1
    <ProtoEnum(Name:="comprobante")>
    Comprobante = 2
    ''' <summary>
    ''' The protobuf name of HayPagos is facturada, not a lowercase form of the member name.
    ''' </summary>
    <ProtoEnum(Name:="facturada")>
    HayPagos = 3
End Enum
Namespace WebLink_Enums
    <Serializable>
    Public Enum EnumImageQuality

        VeryLow = 0
        Low = 1
        Medium = 2
        High = 3
        VeryHigh = 4

    End Enum

    <Serializable>
    Public Enum CharacterCasing
        Normal = 0
        Upper = 1
        Lower = 2
    End Enum

    ''' <summary>
    ''' DefaultValue(-1) names NoSeleccionado for tools that read the attribute. A newly declared
    ''' field still starts at 0, which is Indistinto, since Indistinto follows -1 and so takes 0.
    ''' </summary>
    <Serializable, DefaultValue(-1)>
    Public Enum EnumDocumentType
        NoSeleccionado = -1
        Indistinto
        TicketBarra = 1
        ''' <summary>
        ''' The table tickets and invoices together (Documentos.Tipo 2 and 6).
        ''' </summary>
        FacturaSimplificada = 2
        ''' <summary>
        ''' The next members follow on as 4, 5 and 6.
        ''' </summary>
        Albaran = 3
        FacturaDeAlbaran
        FacturaRectificativa
        TicketMesa
        ''' <summary>
        ''' The remaining members jump to 100, 101 and 102, apart from the 1 to 6 block.
        ''' </summary>
        TicketServicioDomicilio = 100
        Recibo = 101
        Presupuesto = 102
    End Enum

    <Serializable>
    Public Enum EnumTipoEstructuraDatos
        PreciosArticulo
        PreciosArticulos
        ConfiguracionPreciosProgramables_PreciosArticulos
    End Enum

    <Serializable>
    Public Enum EnumTipoFicheroDescarga

        PDF = 0
        Excel = 1
        ExcelSoloDatos = 2
        Word = 3
        [Text] = 4

    End Enum

    <Serializable>
    Public Enum OrigenComanda

        Barra
        Mesa
        Sdo
        Todos = 10000

    End Enum


    <Serializable>
    Public Enum NavigationType
        ''' <summary>
        ''' Counting from 1, Previous, Next and Last are 2, 3 and 4; Next is bracketed because it is
        ''' a Visual Basic keyword.
        ''' </summary>
        First = 1
        Previous
        [Next]
        Last
    End Enum

    <Serializable>
    Public Enum WebLinkTableType
        ''' <summary>
        ''' Members after Empleados continue from 7, so Locales is 9 and TiposAgrupacionArticulos is
        ''' 49; no member has 6.
        ''' </summary>
        Articles = 1
        Departments
        Iva
        Clientes
        Turnos
        Empleados = 7
        Grupos_De_Terminales_Cabecera
        Locales
        Repartidores
        Salones
        Terminales
        TipoDocumentos
        TipoLineaTraspasoAnulaciones
        Zonas
        Articulos_Perfil
        Perfiles_Terminal
        PerfilSuplementos_Cabecera
        PerfilSuplementos_Lineas
        DefinicionMenus
        DefinicionMenusPlatos
        VistaAlergenosPorArticuloIdioma
        DefinicionFastfoods
        DefinicionFastfoodsIngredientes
        DefinicionFastfoodsPerfilesIngredientes
        DefinicionPacks
        DefinicionPacksElementos
        Articulos_Stock
        Articulos_TyC
        Articulos_TyC_Stock
        Activacion_RebajasTyC
        Activacion_RebajasLineasTyC
        PerfilComentarios
        PerfilGrupoComentarios
        PerfilesDesgloseComentarios
        SeriesTpv
        Idiomas
        ArticulosIdiomasLineas
        Maxipantallas
        PerfilesInformes
        Familias
        Subfamilias
        Series
        FormasDePago
        Marcas
        ArticulosCodigosAlternativos
        TipoFechaEnDocumentos
        TiposArticulo
        TiposAgrupacionArticulos
    End Enum

    <Serializable>
    Public Enum EnumEstadoEntrega
        ''' <summary>
        ''' Values rise in stage order, with gaps between them.
        ''' </summary>
        NoDefinido = 0
        PreparacionIniciada = 100
        PreparacionFinalizada = 500
        Finalizada = 10000
    End Enum

    <Serializable>
    Public Enum PresentacionValor
        CadenaSimple
        Color
        Gauge
    End Enum

    <Serializable>
    Public Enum EnumListaListados
        InformesCaja
    End Enum

    <Serializable>
    Public Enum EnumAgrupacionInforme
        Terminal
        Local
        GrupoTerminales
    End Enum

    <Serializable>
    Public Enum EnumFiltrosListados

        ''' <summary>
        ''' Numbering here starts at 0, unlike EnumListFilter, so Turno is the zero default;
        ''' SerieTpv is 29 and TipoFechaEnDocumentos is 30.
        ''' </summary>
        Turno
        Terminal
        Terminales
        Fecha
        Fechas
        Local
        Locales
        GrupoTerm
        GrupoTerms
        Empleado
        Empleados
        Zona
        Zonas
        Cliente
        Clientes
        Salon
        Salones
        Repartidor
        Repartidores
        Articulo
        Articulos
        Hora
        Horas
        Departamento
        Departamentos
        TipoDocumento
        TipoLineaTraspasoAnulacion
        RupturaPorAbono
        ImporteRuptura
        SerieTpv

        TipoFechaEnDocumentos

    End Enum

End Namespace
