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

        ''' <summary>
        ''' The price worked out for the line (rounded, as computed, and the theoretical sale
        ''' price), its discount percentage and whether an offer gave them.
        ''' </summary>
        Public Precio As Decimal
        Public PrecioSinRedondear As Decimal
        Public Precio2 As Decimal
        Public Dto As Decimal
        Public ConOferta2 As Boolean

    End Structure

    ''' <summary>
    ''' Works out _discountDetails from the rows set: the customer's agreed price first, then the
    ''' tariff, then the temporary price, then the profile's first price; prices with VAT included
    ''' and the first discount of the agreement or tariff.
    ''' </summary>
    Public Sub CalcularPrecio()
        Dim Precio As Decimal = 0
        Dim Dto As Decimal = 0
        If _agreedPrice IsNot Nothing Then
            Precio = If(_agreedPrice.IsNull("Precio_Con_Iva"), 0D, _agreedPrice.Precio_Con_Iva)
            Dto = If(_agreedPrice.IsNull("Dto1"), 0D, _agreedPrice.Dto1)
        ElseIf _tariff IsNot Nothing Then
            Precio = If(_tariff.IsNull("Precio_Con_IVA"), 0D, _tariff.Precio_Con_IVA)
            Dto = If(_tariff.IsNull("Dto1"), 0D, _tariff.Dto1)
        ElseIf _temporaryPrice IsNot Nothing AndAlso Not _temporaryPrice.IsNull("Precio") Then
            Precio = _temporaryPrice.Precio
        ElseIf _profileArticle IsNot Nothing AndAlso Not _profileArticle.IsNull("PVP1") Then
            Precio = _profileArticle.PVP1
        End If
        _discountDetails.PrecioSinRedondear = Precio
        _discountDetails.Precio = CapaUtil.zDecimales.FPrecio(Precio)
        _discountDetails.Precio2 = _discountDetails.Precio
        _discountDetails.Dto = Dto
        _discountDetails.ConOferta2 = False
    End Sub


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
