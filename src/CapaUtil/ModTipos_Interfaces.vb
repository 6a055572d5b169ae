' Gathers shared value types: editing modes, languages, field restriction kinds, a bag of public
' fields (SelectorDeDatos), an explosion style, and enums for alignment, image placement, HTTP
' request verbs and API generations. ILog adds a message log contract that can be switched on and
' off and has a MaxMensajes property. None of these types carries behaviour, so the rules live in
' the enum values, and names that share a value in TipoRes cannot be told apart once stored.
Imports System.Xml.Serialization

Public Module zModTipos
    ''' <summary>
    ''' Numbering starts at 1, so an unassigned TipoModoMto variable holds 0, which matches no
    ''' member.
    ''' </summary>
    Public Enum TipoModoMto
        Inicial = 1
        Seleccion
        Edicion
        xLibre
    End Enum

    ''' <summary>
    ''' Also starts at 1: Castellano is 1 and Ingles 7.
    ''' </summary>
    Public Enum TipoIdioma
        Castellano = 1
        Catalan
        Italiano
        Portugues
        Euskera
        Frances
        Ingles
    End Enum

    ''' <summary>
    ''' Distinct kinds run from Ninguna = 0 to Porcentaje100 = 31; every member after that reuses
    ''' one of those values, so Select Case or ToString cannot separate, say, Texto from Ninguna.
    ''' </summary>
    Public Enum TipoRes
        Ninguna
        Porcentaje
        Precio
        Unidades
        SiempreValidar
        GridEditable
        GridNoEditable
        ColumnaOculta
        ColumnaNoEditable
        ColumnaBotonBusqueda
        PrecioAlmacen
        UdsAlmacen
        FechaConHora
        FechaCorta
        HoraMin
        HoraMinSec
        ColumnaBotonAccion
        MinSec
        Numerico3
        Numerico6         'Resolucion de Numerico 6 (nro decimales minimo)
        Numerico13
        Numerico2
        Numerico9
        Numerico5
        Numerico4
        Numerico1
        PrecioParaTotal   'Para totales y tambien para cosas como TiempoNormal....
        PrecioCalculoPreciso
        UdsCalculoPreciso
        PrecioAlmacenExtenso
        UdsAlmacenExtenso
        Porcentaje100
        ' Names the kitchen display (Cocina) uses: a locked column, an editable grid, and plain
        ' entries with no restriction of their own here.
        Bloqueado = ColumnaNoEditable
        Grid = GridEditable
        Text = Ninguna
        CajadeTexto = Ninguna
        CajadeTextoEntero = Ninguna
        Grid_Entero = Ninguna
        txt_numerico = Ninguna
        Sin_restriccion = Ninguna
        TodoSQLSinAcentos = Ninguna
        Disenyo_Impresion_Grid = Ninguna
        auto_contador_IDCentro = Ninguna
        ' Names the callers of ServidorDePrecios use for the kinds above.
        Texto = Ninguna
        Opciones = Ninguna
        ''' <summary>
        ''' Numerico, Entero and NumericoPositivo all equal Unidades (3), so nothing in the value
        ''' distinguishes integer-only or positive-only input.
        ''' </summary>
        Numerico = Unidades
        Entero = Unidades
        NumericoPositivo = Unidades
        GridEditableCompleta = GridEditable
    End Enum

    ''' <summary>
    ''' Only public fields, no logic: Caption runs 1 to 10, Date has 1 and 2, and X, Lon, Pre and
    ''' Value each run 3 to 10.
    ''' </summary>
    Public Class SelectorDeDatos
        Public Prompt As String
        Public Title As String
        Public Caption1 As String
        Public Caption2 As String
        Public Caption3 As String
        Public Caption4 As String
        Public Caption5 As String
        Public Caption6 As String
        Public Caption7 As String
        Public Caption8 As String
        Public Caption9 As String
        Public Caption10 As String
        Public X3 As Integer
        Public X4 As Integer
        Public X5 As Integer
        Public X6 As Integer
        Public X7 As Integer
        Public X8 As Integer
        Public X9 As Integer
        Public X10 As Integer
        Public Lon3 As Integer
        Public Lon4 As Integer
        Public Lon5 As Integer
        Public Lon6 As Integer
        Public Lon7 As Integer
        Public Lon8 As Integer
        Public Lon9 As Integer
        Public Lon10 As Integer
        Public Pre3 As Decimal
        Public Pre4 As Decimal
        Public Pre5 As Decimal
        Public Pre6 As Decimal
        Public Pre7 As Decimal
        Public Pre8 As Decimal
        Public Pre9 As Decimal
        Public Pre10 As Decimal
        Public Aceptar As Boolean
        Public Date1 As Date
        Public Date2 As Date
        Public Value3 As String
        Public Value4 As String
        Public Value5 As String
        Public Value6 As String
        Public Value7 As String
        Public Value8 As String
        Public Value9 As String
        Public Value10 As String
    End Class

    Public Enum enumTipoExplosion
        Circular
        Lineal
    End Enum
End Module

Public Interface ILog

    ''' <summary>
    ''' One overload takes a finished string, the other a composite format string with ParamArray
    ''' arguments.
    ''' </summary>
    Sub AnyadirMensaje(Mensaje As String)
    Sub AnyadirMensaje(format As String, ParamArray args() As Object)

    Sub Borrar()

    Property MaxMensajes As Integer

    Sub Activar()
    Sub Desactivar()

    ReadOnly Property Activo As Boolean

End Interface

Public Enum Align
    Right
    Left
    Center
    Justify
End Enum

Public Enum ImagePosition
    FloatLeft
    FloatRight
    Inline
End Enum

''' <summary>
''' Starts at HEAD = 1, so GET is 2 and DELETE 6; GET is bracketed because it is a Visual Basic
''' keyword.
''' </summary>
Public Enum RequestMethod
    HEAD = 1
    [GET]
    POST
    PUT
    PATCH
    DELETE
End Enum

''' <summary>
''' Unknown = 0 up to Version3 = 4, then WordPressAPI = 90 with WordPressAPIJWT following as 91, and
''' ThirdPartyPlugins = 99; values 5 to 89 are unused.
''' </summary>
Public Enum APIVersion
    [Unknown]
    [Legacy]
    [Version1]
    [Version2]
    [Version3]
    [WordPressAPI] = 90
    [WordPressAPIJWT]
    [ThirdPartyPlugins] = 99
End Enum
