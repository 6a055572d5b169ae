' Defines serializable request and response classes for an article list query, plus an extended
' article row. The request carries department and article codes, a description filter with its
' search type, paging values, and a sort field and order. The response returns an item count, an
' error text and a list of export article rows. InternalArticleListDataType extends that export
' row with flags, a season value and three sale and discount prices, and exposes most of them
' through an interface.
Imports BrabeRo

Namespace WebLink_ComandosEncriptados_InOut
    ''' <summary>
    ''' Command: GetArticleList. Returns a list of articles by a selected criteria
    ''' </summary>
    <Serializable>
    Public Class wsInputGetArticleList
        Public Dept1 As Integer
        Public Dept2 As Integer
        Public Art1 As Long
        Public Art2 As Long
        Public Description As String
        Public DescriptionQueryType As BrabeRo.WebLink_Enums.StringSearchType
        Public ItemsPerPage As Integer
        Public ActualPage As Integer
        Public nField As BrabeRo.WebLink_Enums.ArticleField
        Public nOrder As BrabeRo.WebLink_Enums.OrderType
    End Class

    ''' <summary>
    ''' Command: GetArticleList. Returns a list of articles by a selected criteria
    ''' </summary>
    <Serializable>
    Public Class wsOutputGetArticleList
        Public NumberItems As Integer
        Public ErrorMessage As String
        ''' <summary>
        ''' Starts as an empty list rather than Nothing, so rows can be added to a new response
        ''' straight away.
        ''' </summary>
        Public ArticleListData As List(Of BrabeRo.WebLink_Comandos_InOut.ExportArticleListDataType) = New List(Of BrabeRo.WebLink_Comandos_InOut.ExportArticleListDataType)
    End Class

    <Serializable>
    Public Class InternalArticleListDataType
        Inherits BrabeRo.WebLink_Comandos_InOut.ExportArticleListDataType
        Implements IInternalExportProfileArticlesDataType

        ''' <summary>
        ''' Because these properties are declared Overloads, they hide any base members with the
        ''' same name and signature. Code holding the object as the base type reaches the base
        ''' versions instead.
        ''' </summary>
        Public Overloads Property Is_SAC_Article As Boolean = False
        Public Overloads Property Apply_Dct_Of_Article_In_SAC_Article As Boolean = False
        Public Overloads Property SeasonID As String
        ''' <summary>
        ''' This line and the seven after it implement IInternalExportProfileArticlesDataType, so
        ''' code that works through that interface reads and writes these same values.
        ''' </summary>
        Public Overloads Property SalePrice1 As Decimal Implements IInternalExportProfileArticlesDataType.SalePrice1
        Public Overloads Property SalePrice2 As Decimal Implements IInternalExportProfileArticlesDataType.SalePrice2
        Public Overloads Property SalePrice3 As Decimal Implements IInternalExportProfileArticlesDataType.SalePrice3
        Public Overloads Property DctSalePrice1 As Decimal Implements IInternalExportProfileArticlesDataType.DctSalePrice1
        Public Overloads Property DctSalePrice2 As Decimal Implements IInternalExportProfileArticlesDataType.DctSalePrice2
        Public Overloads Property DctSalePrice3 As Decimal Implements IInternalExportProfileArticlesDataType.DctSalePrice3
        Public Overloads Property Apply_SAC_Prices As Boolean = False Implements IInternalExportProfileArticlesDataType.Apply_SAC_Prices
        Public Overloads Property OnSale As Boolean = False Implements IInternalExportProfileArticlesDataType.OnSale
    End Class
End Namespace
