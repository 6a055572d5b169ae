Imports CapaDatos.DsArticulos
Imports CapaDatos.DsClientes
Imports CapaDatos.DsParametrosTpv
Imports CapaDatos.DsPerfilesTpv
Imports CapaDatos.DsPreciosTemporales
Imports CapaUtil.ModTiposTpv

Public Class ArticleLineContext

    ''' <summary>
    ''' Public rows and flags. Row fields are Nothing until assigned, so check before reading.
    ''' </summary>
    Public _profileArticle As Tpv_ArticulosPerfilRow
    Public _article As Tpv_ArticulosRow
    Public _tariff As Articulos_TarifasFacturRow
    Public _agreedPrice As Clientes_PreciosPactadosArticulosRow
    Public _temporaryPrice As Precios_TemporalesRow
    Public _isManual As Boolean
    Public _priceDate As Date
    Public _terminalParams As ParametrosDelTerminalRow
    Public _orderType As TiposComanda
    Public _isSplit As Boolean
    Public _quantity As Decimal
    Public _customer As SalesDocumentBase
    Public _isFree As Boolean
    Public _discountDetails As ArticleLineContext.DiscountInfo

    ''' <summary>
    ''' Tax details are Private, unlike the public discount details.
    ''' </summary>
    Private _taxInfo As ArticleLineContext.TaxInfo

    ''' <summary>
    ''' Value type: a copy taken into a local must be assigned back, or changes to it are lost.
    ''' </summary>
    Public Structure DiscountInfo

        Public GrossAmount As Decimal
        Public NetAmount As Decimal
        Public DiscountRate As Decimal
        Public DiscountAmount As Decimal
        Public IsPercent As Boolean
        Public Surcharge As Decimal
        Public HasTax As Boolean
        Public IsTaxFree As Boolean
        Public Commission As Decimal
        Public IsApproved As Boolean

    End Structure


    ''' <summary>
    ''' Value type as well: copies taken into locals carry no changes back.
    ''' </summary>
    Public Structure TaxInfo

        Public TaxCode As Integer
        Public IsIncluded As Boolean
        Public TaxRate As Decimal
        Public IsSurcharge As Boolean
        Public TaxBase As Decimal

        Public TaxAmount As Decimal
        Public IsExempt As Boolean
        Public IsReverse As Boolean
        Public Equivalence As Decimal
        Public IsRounded As Boolean
    End Structure

End Class
