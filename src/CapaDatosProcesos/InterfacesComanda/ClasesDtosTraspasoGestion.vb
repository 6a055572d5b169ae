' Defines plain data carriers for an order: a flat customer record, order lines with their child
' items, a payment record and a set of values that identify an order. ComandaLinea is the hub: it
' owns lists of ComandaComentario and ComandaSuplemento rows and can reference one ComandaMenu,
' ComandaFastFood or ComandaPack, each holding its own list of rows. None of the classes has a
' constructor or any logic, so every list starts as Nothing and every total is stored, never
' computed. Keeping amounts consistent is left to whoever fills the objects.
Imports System.Collections.Generic
Imports CapaUtil

Namespace InterfacesComanda
''' <summary>
''' Customer data as flat fields. The address and contact values are free text with no format
''' checks, so they hold exactly what the caller set, including Nothing.
''' </summary>
Public Class ComandaClienteGenerico

    ''' <summary>
    ''' This is an Integer key, while the item classes below use Int64 codes. Converting an Int64
    ''' above 2,147,483,647 into it with CInt throws OverflowException.
    ''' </summary>
    Private _Codigo As Integer
    Property Codigo() As Integer
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Integer)
            _Codigo = Value
        End Set
    End Property

    Private _Nombre As String
    Property Nombre() As String
        Get
            Return _Nombre
        End Get
        Set(ByVal Value As String)
            _Nombre = Value
        End Set
    End Property

    Private _DireccionCalle As String
    Property DireccionCalle() As String
        Get
            Return _DireccionCalle
        End Get
        Set(ByVal Value As String)
            _DireccionCalle = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept as text, so a house number with letters such as 12B fits.
    ''' </summary>
    Private _DireccionNumero As String
    Property DireccionNumero() As String
        Get
            Return _DireccionNumero
        End Get
        Set(ByVal Value As String)
            _DireccionNumero = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept as text, so leading zeros survive: "08001" stays five characters, whereas an Integer
    ''' would hold 8001.
    ''' </summary>
    Private _CodigoPostal As String
    Property CodigoPostal() As String
        Get
            Return _CodigoPostal
        End Get
        Set(ByVal Value As String)
            _CodigoPostal = Value
        End Set
    End Property

    Private _Localidad As String
    Property Localidad() As String
        Get
            Return _Localidad
        End Get
        Set(ByVal Value As String)
            _Localidad = Value
        End Set
    End Property

    Private _Provincia As String
    Property Provincia() As String
        Get
            Return _Provincia
        End Get
        Set(ByVal Value As String)
            _Provincia = Value
        End Set
    End Property

    Private _Pais As String
    Property Pais() As String
        Get
            Return _Pais
        End Get
        Set(ByVal Value As String)
            _Pais = Value
        End Set
    End Property

    Private _TelefonoFijo As String
    Property TelefonoFijo() As String
        Get
            Return _TelefonoFijo
        End Get
        Set(ByVal Value As String)
            _TelefonoFijo = Value
        End Set
    End Property

    Private _TelefonoMovil As String
    Property TelefonoMovil() As String
        Get
            Return _TelefonoMovil
        End Get
        Set(ByVal Value As String)
            _TelefonoMovil = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a public field, not a property like its neighbours, so code that reflects over or
    ''' binds to properties does not see it.
    ''' </summary>
    Public Email As String

    ''' <summary>
    ''' Stored as given. The class checks neither its format nor its agreement with TipoDocumento.
    ''' </summary>
    Private _CIF As String
    Property CIF() As String
        Get
            Return _CIF
        End Get
        Set(ByVal Value As String)
            _CIF = Value
        End Set
    End Property

    ''' <summary>
    ''' Int16 holds -32768 to 32767. Assigning an Integer outside that range through CShort throws
    ''' OverflowException, and a new instance reads 0.
    ''' </summary>
    Private _TipoDocumento As Int16
    Property TipoDocumento() As Int16
        Get
            Return _TipoDocumento
        End Get
        Set(ByVal Value As Int16)
            _TipoDocumento = Value
        End Set
    End Property

    ''' <summary>
    ''' A numeric value kept apart from the text Pais, with the same Int16 range. Nothing here keeps
    ''' the two in agreement.
    ''' </summary>
    Private _PaisResidencia As Int16
    Property PaisResidencia() As Int16
        Get
            Return _PaisResidencia
        End Get
        Set(ByVal Value As Int16)
            _PaisResidencia = Value
        End Set
    End Property

End Class

''' <summary>
''' One order line with its amounts and child items. The amounts are independent fields, so at
''' Precio 3.50, raising Unidades from 1 to 2 leaves TotalLinea at whatever was last set.
''' </summary>
Public Class ComandaLinea

    ''' <summary>
    ''' This is a public field, not a property, and it starts at 0. Nothing here numbers the lines
    ''' or keeps this value unique, so the code building the order must assign it.
    ''' </summary>
    Public LineNumber As Integer

    Private _Codigo As Int64
    Property Codigo() As Int64
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Int64)
            _Codigo = Value
        End Set
    End Property

    Private _Descripcion As String
    Property Descripcion() As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal Value As String)
            _Descripcion = Value
        End Set
    End Property

    Private _Unidades As Decimal
    Property Unidades() As Decimal
        Get
            Return _Unidades
        End Get
        Set(ByVal Value As Decimal)
            _Unidades = Value
        End Set
    End Property

    Private _Precio As Decimal
    Property Precio() As Decimal
        Get
            Return _Precio
        End Get
        Set(ByVal Value As Decimal)
            _Precio = Value
        End Set
    End Property

    ''' <summary>
    ''' A single amount stored apart from the Suplementos list. The class never sums the rows'
    ''' TotalLinea into it, so the two can disagree.
    ''' </summary>
    Private _Suplemento As Decimal
    Property Suplemento() As Decimal
        Get
            Return _Suplemento
        End Get
        Set(ByVal Value As Decimal)
            _Suplemento = Value
        End Set
    End Property

    ''' <summary>
    ''' Dto, DtoPct, DtoImporte and DtoPorcentaje are four independent values. Setting DtoPct
    ''' neither converts Dto nor fills the other two, so readers depend on how the filler set them.
    ''' </summary>
    Private _Dto As Decimal
    Property Dto() As Decimal
        Get
            Return _Dto
        End Get
        Set(ByVal Value As Decimal)
            _Dto = Value
        End Set
    End Property

    Private _DtoPct As Boolean
    Property DtoPct() As Boolean
        Get
            Return _DtoPct
        End Get
        Set(ByVal Value As Boolean)
            _DtoPct = Value
        End Set
    End Property

    Private _DtoImporte As Decimal
    Property DtoImporte() As Decimal
        Get
            Return _DtoImporte
        End Get
        Set(ByVal Value As Decimal)
            _DtoImporte = Value
        End Set
    End Property

    Private _DtoPorcentaje As Decimal
    Property DtoPorcentaje() As Decimal
        Get
            Return _DtoPorcentaje
        End Get
        Set(ByVal Value As Decimal)
            _DtoPorcentaje = Value
        End Set
    End Property

    Private _TotalLinea As Decimal
    Property TotalLinea() As Decimal
        Get
            Return _TotalLinea
        End Get
        Set(ByVal Value As Decimal)
            _TotalLinea = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored with no rounding or range check, so both 21 and 0.21 are accepted.
    ''' </summary>
    Private _IVA As Decimal
    Property IVA() As Decimal
        Get
            Return _IVA
        End Get
        Set(ByVal Value As Decimal)
            _IVA = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts as Nothing, not an empty list. Calling Add before assigning a List throws
    ''' NullReferenceException, and readers must test for Nothing before iterating.
    ''' </summary>
    Private _Comentarios As List(Of ComandaComentario)
    Property Comentarios() As List(Of ComandaComentario)
        Get
            Return _Comentarios
        End Get
        Set(ByVal Value As List(Of ComandaComentario))
            _Comentarios = Value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as Comentarios. Each ComandaSuplemento can carry its own comment list, which gives
    ''' two levels of nesting under the line.
    ''' </summary>
    Private _Suplementos As List(Of ComandaSuplemento)
    Property Suplementos() As List(Of ComandaSuplemento)
        Get
            Return _Suplementos
        End Get
        Set(ByVal Value As List(Of ComandaSuplemento))
            _Suplementos = Value
        End Set
    End Property

    ''' <summary>
    ''' Menu, Fastfood and Pack are separate references that default to Nothing. The class does not
    ''' stop more than one of them being set on the same line.
    ''' </summary>
    Private _Menu As ComandaMenu
    Property Menu() As ComandaMenu
        Get
            Return _Menu
        End Get
        Set(ByVal Value As ComandaMenu)
            _Menu = Value
        End Set
    End Property

    Private _Fastfood As ComandaFastFood
    Property Fastfood() As ComandaFastFood
        Get
            Return _Fastfood
        End Get
        Set(ByVal Value As ComandaFastFood)
            _Fastfood = Value
        End Set
    End Property

    Private _Pack As ComandaPack
    Property Pack() As ComandaPack
        Get
            Return _Pack
        End Get
        Set(ByVal Value As ComandaPack)
            _Pack = Value
        End Set
    End Property

    ''' <summary>
    ''' The backing field is _TyC_D1 while the property is TariffCode1, so searching for one name
    ''' misses uses of the other. Codes 2 and 3 follow the same pairing.
    ''' </summary>
    Private _TyC_D1 As Integer
    Property TariffCode1() As Integer
        Get
            Return _TyC_D1
        End Get
        Set(ByVal Value As Integer)
            _TyC_D1 = Value
        End Set
    End Property

    Private _TyC_D2 As Integer
    Property TariffCode2() As Integer
        Get
            Return _TyC_D2
        End Get
        Set(ByVal Value As Integer)
            _TyC_D2 = Value
        End Set
    End Property

    Private _TyC_D3 As Integer
    Property TariffCode3() As Integer
        Get
            Return _TyC_D3
        End Get
        Set(ByVal Value As Integer)
            _TyC_D3 = Value
        End Set
    End Property

    Private _OnSale As Boolean
    Property OnSale() As Boolean
        Get
            Return _OnSale
        End Get
        Set(ByVal Value As Boolean)
            _OnSale = Value
        End Set
    End Property

    ''' <summary>
    ''' Like OnSale, this is only a flag. Precio and TotalLinea keep whatever values were set.
    ''' </summary>
    Private _Invitation As Boolean
    Property Invitation() As Boolean
        Get
            Return _Invitation
        End Get
        Set(ByVal Value As Boolean)
            _Invitation = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to 0. Nothing here checks its range or relates it to Unidades.
    ''' </summary>
    Private _NumeroProporcion As Integer
    Property NumeroProporcion() As Integer
        Get
            Return _NumeroProporcion
        End Get
        Set(ByVal Value As Integer)
            _NumeroProporcion = Value
        End Set
    End Property

End Class

''' <summary>
''' The row type for the comment lists of ComandaLinea, ComandaSuplemento and ComandaMenu_Plato. It
''' has a quantity but no price field.
''' </summary>
Public Class ComandaComentario

    Private _Codigo As Int64
    Property Codigo() As Int64
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Int64)
            _Codigo = Value
        End Set
    End Property

    Private _Descripcion As String
    Property Descripcion() As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal Value As String)
            _Descripcion = Value
        End Set
    End Property

    Private _Unidades As Decimal
    Property Unidades() As Decimal
        Get
            Return _Unidades
        End Get
        Set(ByVal Value As Decimal)
            _Unidades = Value
        End Set
    End Property

End Class

''' <summary>
''' Stores Precio and TotalLinea independently, so 2 units at 1.50 can still read TotalLinea 0 until
''' the filler sets it.
''' </summary>
Public Class ComandaSuplemento

    Private _Codigo As Int64
    Property Codigo() As Int64
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Int64)
            _Codigo = Value
        End Set
    End Property

    Private _Descripcion As String
    Property Descripcion() As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal Value As String)
            _Descripcion = Value
        End Set
    End Property

    Private _Unidades As Decimal
    Property Unidades() As Decimal
        Get
            Return _Unidades
        End Get
        Set(ByVal Value As Decimal)
            _Unidades = Value
        End Set
    End Property

    Private _Precio As Decimal
    Property Precio() As Decimal
        Get
            Return _Precio
        End Get
        Set(ByVal Value As Decimal)
            _Precio = Value
        End Set
    End Property

    Private _TotalLinea As Decimal
    Property TotalLinea() As Decimal
        Get
            Return _TotalLinea
        End Get
        Set(ByVal Value As Decimal)
            _TotalLinea = Value
        End Set
    End Property

    Private _Comentarios As List(Of ComandaComentario)
    Property Comentarios() As List(Of ComandaComentario)
        Get
            Return _Comentarios
        End Get
        Set(ByVal Value As List(Of ComandaComentario))
            _Comentarios = Value
        End Set
    End Property

End Class

''' <summary>
''' No other class in this file references this payment record. Its numeric Codigo and text IdPago
''' are stored independently.
''' </summary>
Public Class ComandaPago

    Private _Codigo As Int64
    Property Codigo() As Int64
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Int64)
            _Codigo = Value
        End Set
    End Property

    Private _Descripcion As String
    Property Descripcion() As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal Value As String)
            _Descripcion = Value
        End Set
    End Property

    Private _Importe As Decimal
    Property Importe() As Decimal
        Get
            Return _Importe
        End Get
        Set(ByVal Value As Decimal)
            _Importe = Value
        End Set
    End Property

    Private _IdPago As String
    Property IdPago() As String
        Get
            Return _IdPago
        End Get
        Set(ByVal Value As String)
            _IdPago = Value
        End Set
    End Property

    ''' <summary>
    ''' Typed by its full namespace path rather than through an Imports. A new instance holds the
    ''' enumeration's zero value until Estado is set.
    ''' </summary>
    Private _Estado As CapaDatosProcesos.Tpv.Cobros.EstadosCobros
    Property Estado() As CapaDatosProcesos.Tpv.Cobros.EstadosCobros
        Get
            Return _Estado
        End Get
        Set(ByVal Value As CapaDatosProcesos.Tpv.Cobros.EstadosCobros)
            _Estado = Value
        End Set
    End Property

End Class

''' <summary>
''' Its only content is the Platos list, which starts as Nothing.
''' </summary>
Public Class ComandaMenu

    Private _Platos As List(Of ComandaMenu_Plato)
    Property Platos() As List(Of ComandaMenu_Plato)
        Get
            Return _Platos
        End Get
        Set(ByVal Value As List(Of ComandaMenu_Plato))
            _Platos = Value
        End Set
    End Property

End Class

''' <summary>
''' Grupo and NombreGrupo are set separately, and nothing checks that the number and the text match.
''' </summary>
Public Class ComandaMenu_Plato

    Private _Grupo As Integer
    Property Grupo() As Integer
        Get
            Return _Grupo
        End Get
        Set(ByVal Value As Integer)
            _Grupo = Value
        End Set
    End Property

    Private _NombreGrupo As String
    Property NombreGrupo() As String
        Get
            Return _NombreGrupo
        End Get
        Set(ByVal Value As String)
            _NombreGrupo = Value
        End Set
    End Property

    Private _Codigo As Int64
    Property Codigo() As Int64
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Int64)
            _Codigo = Value
        End Set
    End Property

    Private _Descripcion As String
    Property Descripcion() As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal Value As String)
            _Descripcion = Value
        End Set
    End Property

    Private _Unidades As Decimal
    Property Unidades() As Decimal
        Get
            Return _Unidades
        End Get
        Set(ByVal Value As Decimal)
            _Unidades = Value
        End Set
    End Property

    ''' <summary>
    ''' A single amount on the dish. It has no list of supplement rows as ComandaLinea does.
    ''' </summary>
    Private _Suplemento As Decimal
    Property Suplemento() As Decimal
        Get
            Return _Suplemento
        End Get
        Set(ByVal Value As Decimal)
            _Suplemento = Value
        End Set
    End Property

    Private _Comentarios As List(Of ComandaComentario)
    Property Comentarios() As List(Of ComandaComentario)
        Get
            Return _Comentarios
        End Get
        Set(ByVal Value As List(Of ComandaComentario))
            _Comentarios = Value
        End Set
    End Property

End Class

''' <summary>
''' Two lists of the same row type. Both start as Nothing, so a reader must test each one before
''' iterating even when only the other is filled.
''' </summary>
Public Class ComandaFastFood

    Private _IngredientesFijos As List(Of ComandaFastfood_Ingrediente)
    Property IngredientesFijos() As List(Of ComandaFastfood_Ingrediente)
        Get
            Return _IngredientesFijos
        End Get
        Set(ByVal Value As List(Of ComandaFastfood_Ingrediente))
            _IngredientesFijos = Value
        End Set
    End Property

    Private _IngredientesVariables As List(Of ComandaFastfood_Ingrediente)
    Property IngredientesVariables() As List(Of ComandaFastfood_Ingrediente)
        Get
            Return _IngredientesVariables
        End Get
        Set(ByVal Value As List(Of ComandaFastfood_Ingrediente))
            _IngredientesVariables = Value
        End Set
    End Property
End Class

''' <summary>
''' Carries a code, a text and a quantity, but no price field.
''' </summary>
Public Class ComandaFastfood_Ingrediente

    Private _Codigo As Int64
    Property Codigo() As Int64
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Int64)
            _Codigo = Value
        End Set
    End Property

    Private _Descripcion As String
    Property Descripcion() As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal Value As String)
            _Descripcion = Value
        End Set
    End Property

    Private _Unidades As Decimal
    Property Unidades() As Decimal
        Get
            Return _Unidades
        End Get
        Set(ByVal Value As Decimal)
            _Unidades = Value
        End Set
    End Property

End Class

''' <summary>
''' Its only content is the Lineas list, which starts as Nothing.
''' </summary>
Public Class ComandaPack

    Private _Lineas As List(Of ComandaPack_Linea)
    Property Lineas() As List(Of ComandaPack_Linea)
        Get
            Return _Lineas
        End Get
        Set(ByVal Value As List(Of ComandaPack_Linea))
            _Lineas = Value
        End Set
    End Property

End Class

''' <summary>
''' Unlike ComandaMenu_Plato, it carries Precio and has neither a group name nor a comment list.
''' </summary>
Public Class ComandaPack_Linea

    Private _Grupo As Integer
    Property Grupo() As Integer
        Get
            Return _Grupo
        End Get
        Set(ByVal Value As Integer)
            _Grupo = Value
        End Set
    End Property

    Private _Codigo As Int64
    Property Codigo() As Int64
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Int64)
            _Codigo = Value
        End Set
    End Property

    Private _Descripcion As String
    Property Descripcion() As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal Value As String)
            _Descripcion = Value
        End Set
    End Property

    Private _Unidades As Decimal
    Property Unidades() As Decimal
        Get
            Return _Unidades
        End Get
        Set(ByVal Value As Decimal)
            _Unidades = Value
        End Set
    End Property

    Private _Precio As Decimal
    Property Precio() As Decimal
        Get
            Return _Precio
        End Get
        Set(ByVal Value As Decimal)
            _Precio = Value
        End Set
    End Property

End Class

''' <summary>
''' Values that identify an order. Every numeric member starts at 0 and every string at Nothing, so
''' an unset field cannot be told from a real zero.
''' </summary>
Public Class IdentificadorComanda

    Private _Codigo As Integer
    Property Codigo() As Integer
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Integer)
            _Codigo = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept as text, so codes with letters or leading zeros survive unchanged. The Integer
    ''' CodigoMarket beside it is stored independently.
    ''' </summary>
    Private _CodigoEnMarketplace As String
    Property CodigoEnMarketplace() As String
        Get
            Return _CodigoEnMarketplace
        End Get
        Set(ByVal Value As String)
            _CodigoEnMarketplace = Value
        End Set
    End Property

    Private _CodigoMarket As Integer
    Property CodigoMarket() As Integer
        Get
            Return _CodigoMarket
        End Get
        Set(ByVal Value As Integer)
            _CodigoMarket = Value
        End Set
    End Property

    Private _Salon As Integer
    Property Salon() As Integer
        Get
            Return _Salon
        End Get
        Set(ByVal Value As Integer)
            _Salon = Value
        End Set
    End Property

    Private _Mesa As Integer
    Property Mesa() As Integer
        Get
            Return _Mesa
        End Get
        Set(ByVal Value As Integer)
            _Mesa = Value
        End Set
    End Property

    ''' <summary>
    ''' This uses a different enumeration from the EstadosCobros on ComandaPago.Estado. A new
    ''' instance reads its zero value.
    ''' </summary>
    Private _Estado As EnumFiltroEstadoComanda
    Property Estado() As EnumFiltroEstadoComanda
        Get
            Return _Estado
        End Get
        Set(ByVal Value As EnumFiltroEstadoComanda)
            _Estado = Value
        End Set
    End Property

    Private _CodigoIdioma As Integer
    Property CodigoIdioma() As Integer
        Get
            Return _CodigoIdioma
        End Get
        Set(ByVal Value As Integer)
            _CodigoIdioma = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String, so "0012" stays four characters instead of becoming 12.
    ''' </summary>
    Private _BarCode As String
    Property BarCode() As String
        Get
            Return _BarCode
        End Get
        Set(ByVal Value As String)
            _BarCode = Value
        End Set
    End Property

End Class
End Namespace
