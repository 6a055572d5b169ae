' Maps one product record to and from JSON through Newtonsoft, with each JsonProperty name fixing
' the exact wire key regardless of the Visual Basic property name. Identifier, name and first
' price use non-nullable types, while the optional numbers use nullable Integer or Double so a
' JSON null deserializes without error. Dates, times and many quantities are plain strings, kept
' as received with no parsing or validation. Nothing here computes anything; the class is only a
' shape for serialization.
Imports Newtonsoft.Json

Public Class ProductItem
    ''' <summary>
    ''' Sku is a non-nullable Long: a missing sku key leaves 0, while an explicit JSON null makes
    ''' Newtonsoft throw when converting.
    ''' </summary>
    <JsonProperty("sku")>
    Public Property Sku As Long
    <JsonProperty("name")>
    Public Property Name As String
    <JsonProperty("ean")>
    Public Property Ean As String
    ''' <summary>
    ''' Unlike price2 to price6, Price1 is non-nullable, so a missing price1 reads as 0 and a null
    ''' one fails deserialization.
    ''' </summary>
    <JsonProperty("price1")>
    Public Property Price1 As Double
    <JsonProperty("unit")>
    Public Property Unit As String
    <JsonProperty("description")>
    Public Property Description As String
    <JsonProperty("freshCode")>
    Public Property FreshCode As String
    <JsonProperty("size")>
    Public Property Size As String
    ''' <summary>
    ''' Nullable, so an absent or null packSize stays Nothing rather than becoming 0, letting
    ''' callers tell missing from zero.
    ''' </summary>
    <JsonProperty("packSize")>
    Public Property PackSize As Integer?
    <JsonProperty("grade")>
    Public Property Grade As String
    <JsonProperty("brand")>
    Public Property Brand As String
    <JsonProperty("fac")>
    Public Property Facility As String
    <JsonProperty("supprlierCode")>
    Public Property SupplierCode As String
    <JsonProperty("supplier")>
    Public Property Supplier As String
    <JsonProperty("supplierTel")>
    Public Property SupplierTel As String
    <JsonProperty("stock")>
    Public Property Stock As Double?
    <JsonProperty("qrCode")>
    Public Property QrCode As String
    <JsonProperty("shortName")>
    Public Property ShortName As String
    <JsonProperty("saleMode")>
    Public Property SaleMode As String
    <JsonProperty("status")>
    Public Property Status As Integer?
    ''' <summary>
    ''' Five category levels are flat code/name pairs; each code is nullable and nothing checks that
    ''' a name accompanies its code.
    ''' </summary>
    <JsonProperty("level1CategoryCode")>
    Public Property Level1CategoryCode As Integer?
    <JsonProperty("level1CategoryName")>
    Public Property Level1CategoryName As String
    <JsonProperty("level2CategoryCode")>
    Public Property Level2CategoryCode As Integer?
    <JsonProperty("level2CategoryName")>
    Public Property Level2CategoryName As String
    <JsonProperty("level3CategoryCode")>
    Public Property Level3CategoryCode As Integer?
    <JsonProperty("level3CategoryName")>
    Public Property Level3CategoryName As String
    <JsonProperty("level4CategoryCode")>
    Public Property Level4CategoryCode As Integer?
    <JsonProperty("level4CategoryName")>
    Public Property Level4CategoryName As String
    <JsonProperty("level5CategoryCode")>
    Public Property Level5CategoryCode As Integer?
    <JsonProperty("level5CategoryName")>
    Public Property Level5CategoryName As String
    <JsonProperty("supevisedBy")>
    Public Property SupervisedBy As String
    <JsonProperty("supervisionHotline")>
    Public Property SupervisionHotline As String
    <JsonProperty("pricingStaff")>
    Public Property PricingStaff As String
    ''' <summary>
    ''' Prices 2 to 6 each pair a nullable amount with a free-text description; a null price reads
    ''' as Nothing.
    ''' </summary>
    <JsonProperty("price2")>
    Public Property Price2 As Double?
    <JsonProperty("price2Description")>
    Public Property Price2Description As String
    <JsonProperty("price3")>
    Public Property Price3 As Double?
    <JsonProperty("price3Description")>
    Public Property Price3Description As String
    <JsonProperty("price4")>
    Public Property Price4 As Double?
    <JsonProperty("price4Description")>
    Public Property Price4Description As String
    <JsonProperty("price5")>
    Public Property Price5 As Double?
    <JsonProperty("price5Description")>
    Public Property Price5Description As String
    <JsonProperty("price6")>
    Public Property Price6 As Double?
    <JsonProperty("price6Description")>
    Public Property Price6Description As String
    ''' <summary>
    ''' Promotion window fields are raw strings, so their date and time formats are whatever the
    ''' JSON supplies.
    ''' </summary>
    <JsonProperty("promoDateFrom")>
    Public Property PromoDateFrom As String
    <JsonProperty("promoDateTo")>
    Public Property PromoDateTo As String
    <JsonProperty("promoTimeFrom")>
    Public Property PromoTimeFrom As String
    <JsonProperty("promoTimeTo")>
    Public Property PromoTimeTo As String
    <JsonProperty("promoWeek")>
    Public Property PromoWeek As String
    ''' <summary>
    ''' The VIP window mirrors the promotion window field by field, also as unparsed strings.
    ''' </summary>
    <JsonProperty("vipDateFrom")>
    Public Property VipDateFrom As String
    <JsonProperty("vipDateTo")>
    Public Property VipDateTo As String
    <JsonProperty("vipTimeFrom")>
    Public Property VipTimeFrom As String
    <JsonProperty("vipTimeTo")>
    Public Property VipTimeTo As String
    <JsonProperty("vipWeek")>
    Public Property VipWeek As String
    <JsonProperty("promoReason")>
    Public Property PromoReason As String
    <JsonProperty("promoFlag")>
    Public Property PromoFlag As Integer?
    ''' <summary>
    ''' Stock-keeping quantities below arrive as strings, unlike Stock above, so numeric use needs
    ''' parsing by the caller.
    ''' </summary>
    <JsonProperty("safetyStock")>
    Public Property SafetyStock As String
    <JsonProperty("dms")>
    Public Property Dms As String
    <JsonProperty("todaySalesQty")>
    Public Property TodaySalesQty As String
    <JsonProperty("cumulateSalesQty")>
    Public Property CumulateSalesQty As String
    <JsonProperty("shelfQty")>
    Public Property ShelfQty As String
    ''' <summary>
    ''' Shelf code, tier and column are nullable integers that together locate the item; any of them
    ''' may be Nothing independently.
    ''' </summary>
    <JsonProperty("shelfCode")>
    Public Property ShelfCode As Integer?
    <JsonProperty("shelfTier")>
    Public Property ShelfTier As Integer?
    <JsonProperty("shelfColumn")>
    Public Property ShelfColumn As Integer?
    <JsonProperty("displayLocation")>
    Public Property DisplayLocation As String
    <JsonProperty("onOrderQty")>
    Public Property OnOrderQty As String
    ''' <summary>
    ''' Expiry date and life durations are text with no date parsing.
    ''' </summary>
    <JsonProperty("expiryDate")>
    Public Property ExpiryDate As String
    <JsonProperty("storageLife")>
    Public Property StorageLife As String
    <JsonProperty("shelfLife")>
    Public Property ShelfLife As String
    <JsonProperty("ingredientTable")>
    Public Property IngredientTable As String
    <JsonProperty("manufacturer")>
    Public Property Manufacturer As String
    <JsonProperty("manufactureAddress")>
    Public Property ManufactureAddress As String
    <JsonProperty("memberPoints")>
    Public Property MemberPoints As Integer?
End Class
