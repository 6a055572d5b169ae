' Defines the serializable request and response objects exchanged by a set of web-link commands.
' Most commands pair a wsInput or xwsInput class, which holds the call's parameters, with a
' wsOutput or xwsOutput class, which holds its result. The classes hold no logic: every property
' is a plain get and set over a private backing field. Data therefore moves only when a caller
' fills an input object and a handler fills the matching output. Collection fields start as empty
' lists, so reading one after construction gives an empty list, not Nothing, unless a caller
' assigns Nothing. ImportExportAlternativeCode is the one shared record type, used by both the
' alternative-code export and import objects.
Imports BrabeRo.WebLink_Enums

Namespace WebLink_Comandos_InOut

    ''' <summary>
    ''' Request for a bulk price change: a list of per-article price records plus the profiles the
    ''' change targets. AllProfiles and ProfilesList sit side by side, and nothing in this class
    ''' checks that they agree, so the code reading this object decides how the two combine.
    ''' </summary>
    <Serializable()> _
    Public Class wsInputModifyPricesList
        ''' <summary>
        ''' Starts as an empty list, so a caller can Add records right after construction without
        ''' creating the list first.
        ''' </summary>
        Private _ArticlesDataList As List(Of ArticlePricesType) = New List(Of ArticlePricesType)
        Public Property ArticlesDataList As List(Of ArticlePricesType)
            Get
                ' Returns the stored list itself, not a copy, so Add or Remove calls on the
                ' returned list change this object's state.
                Return _ArticlesDataList
            End Get
            Set(ByVal value As List(Of ArticlePricesType))
                ' Stores the reference passed in, so later changes the caller makes to that list
                ' are seen here; assigning Nothing makes the getter return Nothing. The other
                ' setters in this file behave the same way.
                _ArticlesDataList = value
            End Set
        End Property
        Private _ProfilesList As List(Of ProfilesListInfo) = New List(Of ProfilesListInfo)
        Public Property ProfilesList As List(Of ProfilesListInfo)
            Get
                Return _ProfilesList
            End Get
            Set(ByVal value As List(Of ProfilesListInfo))
                _ProfilesList = value
            End Set
        End Property
        ''' <summary>
        ''' No initializer, so this starts as False, the Boolean default.
        ''' </summary>
        Private _AllProfiles As Boolean
        Public Property AllProfiles As Boolean
            Get
                Return _AllProfiles
            End Get
            Set(ByVal value As Boolean)
                _AllProfiles = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response to the bulk price change: one ErrorMessage for the whole call plus a ResultList of
    ''' wsOutputModifyPrices entries.
    ''' </summary>
    <Serializable()> _
    Public Class wsOutputModifyPricesList
        ''' <summary>
        ''' No initializer, so this is Nothing until a handler sets it. Some other outputs in this
        ''' file start at String.Empty, so code testing for an error should treat Nothing and an
        ''' empty string alike.
        ''' </summary>
        Private _ErrorMessage As String
        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
        ''' <summary>
        ''' Starts empty. Its entry count is set only by whoever fills it and is not checked against
        ''' the number of input articles.
        ''' </summary>
        Private _ResultList As List(Of wsOutputModifyPrices) = New List(Of wsOutputModifyPrices)
        Public Property ResultList As List(Of wsOutputModifyPrices)
            Get
                Return _ResultList
            End Get
            Set(ByVal value As List(Of wsOutputModifyPrices))
                _ResultList = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for the prices of a single article, identified by its code.
    ''' </summary>
    <Serializable()> _
    Public Class wsInputGetItemPrices
        ''' <summary>
        ''' Int64 allows codes wider than Int32; the same width is used for every article code, PLU
        ''' and supplier code field in this file.
        ''' </summary>
        Private _Article As Int64
        Public Property Article As Int64
            Get
                Return _Article
            End Get
            Set(ByVal value As Int64)
                _Article = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Price result for one article. Prices and Discounts are two separate Decimal lists.
    ''' </summary>
    <Serializable()> _
    Public Class wsOutputGetItemPrices
        ''' <summary>
        ''' Nothing in this class ties the lengths or positions of Prices and Discounts together, so
        ''' any pairing by index depends on the code that fills them.
        ''' </summary>
        Private _Prices As List(Of Decimal) = New List(Of Decimal)
        Public Property Prices As List(Of Decimal)
            Get
                Return _Prices
            End Get
            Set(ByVal value As List(Of Decimal))
                _Prices = value
            End Set
        End Property
        Private _Discounts As List(Of Decimal) = New List(Of Decimal)
        Public Property Discounts As List(Of Decimal)
            Get
                Return _Discounts
            End Get
            Set(ByVal value As List(Of Decimal))
                _Discounts = value
            End Set
        End Property
        ''' <summary>
        ''' Nothing until set, as in the other ws-prefixed outputs.
        ''' </summary>
        Private _ErrorMessage As String
        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Profile-list request used when creating an article; it is keyed by an Int32 department code,
    ''' while the modify variant below is keyed by an Int64 article code.
    ''' </summary>
    <Serializable()> _
    Public Class wsInputGetProfilesListCreateArticle
        Private _DeptoCode As Int32
        Public Property DeptoCode As Int32
            Get
                Return _DeptoCode
            End Get
            Set(ByVal value As Int32)
                _DeptoCode = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Profile-list request used when modifying an article, keyed by the existing article's Int64
    ''' code.
    ''' </summary>
    <Serializable()> _
    Public Class wsInputGetProfilesListModifyArticle
        Private _ArtCode As Int64
        Public Property ArtCode As Int64
            Get
                Return _ArtCode
            End Get
            Set(ByVal value As Int64)
                _ArtCode = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request that creates an article and updates profiles in one call. It repeats the
    ''' ProfilesList and AllProfiles pair from wsInputModifyPricesList, and adds the article record
    ''' and the AutomaticCode flag.
    ''' </summary>
    <Serializable()> _
    Public Class wsInputCreateArticleAndUpdateProfiles
        ''' <summary>
        ''' Defaults to False when not set.
        ''' </summary>
        Private _AutomaticCode As Boolean
        Public Property AutomaticCode As Boolean
            Get
                Return _AutomaticCode
            End Get
            Set(ByVal value As Boolean)
                _AutomaticCode = value
            End Set
        End Property
        ''' <summary>
        ''' Field initializers run on each construction, so every instance gets its own
        ''' ExportArticleListDataType and callers can set fields on ArticleData directly without
        ''' first creating one.
        ''' </summary>
        Private _ArticleData As ExportArticleListDataType = New ExportArticleListDataType
        Public Property ArticleData As ExportArticleListDataType
            Get
                Return _ArticleData
            End Get
            Set(ByVal value As ExportArticleListDataType)
                _ArticleData = value
            End Set
        End Property
        ''' <summary>
        ''' Starts as an empty list, like the other profile lists in this file.
        ''' </summary>
        Private _ProfilesList As List(Of ProfilesListInfo) = New List(Of ProfilesListInfo)
        Public Property ProfilesList As List(Of ProfilesListInfo)
            Get
                Return _ProfilesList
            End Get
            Set(ByVal value As List(Of ProfilesListInfo))
                _ProfilesList = value
            End Set
        End Property
        Private _AllProfiles As Boolean
        Public Property AllProfiles As Boolean
            Get
                Return _AllProfiles
            End Get
            Set(ByVal value As Boolean)
                _AllProfiles = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of the create call: ErrorMessage covers the call as a whole, and ListaErroresArticulo
    ''' is a separate list of strings that starts empty.
    ''' </summary>
    <Serializable()> _
    Public Class wsOutputCreateArticleAndUpdateProfiles
        Private _ErrorMessage As String
        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
        ''' <summary>
        ''' A list of strings, so several messages can come back alongside the single ErrorMessage.
        ''' The two are set independently.
        ''' </summary>
        Private _ListaErroresArticulo As List(Of String) = New List(Of String)
        Public Property ListaErroresArticulo As List(Of String)
            Get
                Return _ListaErroresArticulo
            End Get
            Set(ByVal value As List(Of String))
                _ListaErroresArticulo = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape as wsInputCreateArticleAndUpdateProfiles minus AutomaticCode, and it carries the
    ''' record for an existing article.
    ''' </summary>
    <Serializable()> _
    Public Class wsInputModifyArticleAndUpdateProfiles
        ''' <summary>
        ''' A fresh ExportArticleListDataType per instance, as in the create request.
        ''' </summary>
        Private _ArticleData As ExportArticleListDataType = New ExportArticleListDataType
        Public Property ArticleData As ExportArticleListDataType
            Get
                Return _ArticleData
            End Get
            Set(ByVal value As ExportArticleListDataType)
                _ArticleData = value
            End Set
        End Property
        Private _ProfilesList As List(Of ProfilesListInfo) = New List(Of ProfilesListInfo)
        Public Property ProfilesList As List(Of ProfilesListInfo)
            Get
                Return _ProfilesList
            End Get
            Set(ByVal value As List(Of ProfilesListInfo))
                _ProfilesList = value
            End Set
        End Property
        Private _AllProfiles As Boolean
        Public Property AllProfiles As Boolean
            Get
                Return _AllProfiles
            End Get
            Set(ByVal value As Boolean)
                _AllProfiles = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Mirrors wsOutputCreateArticleAndUpdateProfiles field for field, so code handling one result
    ''' can be written the same way for the other.
    ''' </summary>
    <Serializable()> _
    Public Class wsOutputModifyArticleAndUpdateProfiles
        Private _ErrorMessage As String
        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
        Private _ListaErroresArticulo As List(Of String) = New List(Of String)
        Public Property ListaErroresArticulo As List(Of String)
            Get
                Return _ListaErroresArticulo
            End Get
            Set(ByVal value As List(Of String))
                _ListaErroresArticulo = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Article list query holding two article codes, two department codes, a description with its
    ''' match type, paging values, a sort field and direction, and a profile code. No field has an
    ''' initializer, so a new instance has 0 for every number, Nothing for Description and the zero
    ''' value of each enum. xwsInputGetFullArticlesList, by contrast, sets explicit starting values.
    ''' </summary>
    <Serializable()> _
    Public Class wsInputGetPOSArticlesList
        ''' <summary>
        ''' Art1 and Art2 are both Int64 and start at 0 here, so a caller must set both; an unset
        ''' pair is 0 and 0.
        ''' </summary>
        Private _Art1 As Int64
        Public Property Art1 As Int64
            Get
                Return _Art1
            End Get
            Set(ByVal value As Int64)
                _Art1 = value
            End Set
        End Property
        Private _Art2 As Int64
        Public Property Art2 As Int64
            Get
                Return _Art2
            End Get
            Set(ByVal value As Int64)
                _Art2 = value
            End Set
        End Property
        Private _Dept1 As Int32
        Public Property Dept1 As Int32
            Get
                Return _Dept1
            End Get
            Set(ByVal value As Int32)
                _Dept1 = value
            End Set
        End Property
        Private _Dept2 As Int32
        Public Property Dept2 As Int32
            Get
                Return _Dept2
            End Get
            Set(ByVal value As Int32)
                _Dept2 = value
            End Set
        End Property
        Private _Description As String
        Public Property Description As String
            Get
                Return _Description
            End Get
            Set(ByVal value As String)
                _Description = value
            End Set
        End Property
        ''' <summary>
        ''' How Description is matched is given by StringSearchType; it starts at that enum's zero
        ''' value.
        ''' </summary>
        Private _DescriptionQueryType As StringSearchType
        Public Property DescriptionQueryType As StringSearchType
            Get
                Return _DescriptionQueryType
            End Get
            Set(ByVal value As StringSearchType)
                _DescriptionQueryType = value
            End Set
        End Property
        ''' <summary>
        ''' ItemsPerPage and ActualPage both start at 0 here, unlike the -1 starting values in
        ''' xwsInputGetFullArticlesList.
        ''' </summary>
        Private _ItemsPerPage As Int32
        Public Property ItemsPerPage As Int32
            Get
                Return _ItemsPerPage
            End Get
            Set(ByVal value As Int32)
                _ItemsPerPage = value
            End Set
        End Property
        Private _ActualPage As Int32
        Public Property ActualPage As Int32
            Get
                Return _ActualPage
            End Get
            Set(ByVal value As Int32)
                _ActualPage = value
            End Set
        End Property
        ''' <summary>
        ''' Sort field and, below, sort direction; both start at their enum's zero value.
        ''' </summary>
        Private _nField As ArticleField
        Public Property nField As ArticleField
            Get
                Return _nField
            End Get
            Set(ByVal value As ArticleField)
                _nField = value
            End Set
        End Property
        Private _nOrder As OrderType
        Public Property nOrder As OrderType
            Get
                Return _nOrder
            End Get
            Set(ByVal value As OrderType)
                _nOrder = value
            End Set
        End Property
        ''' <summary>
        ''' Starts at 0 when not set.
        ''' </summary>
        Private _ProfileCode As Int32
        Public Property ProfileCode As Int32
            Get
                Return _ProfileCode
            End Get
            Set(ByVal value As Int32)
                _ProfileCode = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One page of query results. NumberItems is an Int32 set separately from ArticlesListData, so
    ''' it need not equal ArticlesListData.Count.
    ''' </summary>
    <Serializable()> _
    Public Class wsOutputGetPOSArticlesList
        Private _NumberItems As Int32
        Public Property NumberItems As Int32
            Get
                Return _NumberItems
            End Get
            Set(ByVal value As Int32)
                _NumberItems = value
            End Set
        End Property
        Private _ErrorMessage As String
        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
        ''' <summary>
        ''' Starts empty; holds the same ExportArticleListDataType records that the create and
        ''' modify requests carry.
        ''' </summary>
        Private _ArticlesListData As List(Of ExportArticleListDataType) = New List(Of ExportArticleListDataType)
        Public Property ArticlesListData As List(Of ExportArticleListDataType)
            Get
                Return _ArticlesListData
            End Get
            Set(ByVal value As List(Of ExportArticleListDataType))
                _ArticlesListData = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Extended article query. It repeats every field of wsInputGetPOSArticlesList and adds
    ''' web-article, price-type, store, stock and zero-price options. Unlike that class, it gives
    ''' every field an explicit starting value, so a caller need only set what differs.
    ''' </summary>
    <Serializable()> _
    Public Class xwsInputGetFullArticlesList
        Private _Art1 As Int64 = 0
        Public Property Art1 As Int64
            Get
                Return _Art1
            End Get
            Set(ByVal value As Int64)
                _Art1 = value
            End Set
        End Property
        ''' <summary>
        ''' 9999999999999 has thirteen digits, beyond Int32's 2147483647, so the literal is typed
        ''' Long and fits in Int64 with room to spare.
        ''' </summary>
        Private _Art2 As Int64 = 9999999999999
        Public Property Art2 As Int64
            Get
                Return _Art2
            End Get
            Set(ByVal value As Int64)
                _Art2 = value
            End Set
        End Property
        Private _Dept1 As Int32 = 0
        Public Property Dept1 As Int32
            Get
                Return _Dept1
            End Get
            Set(ByVal value As Int32)
                _Dept1 = value
            End Set
        End Property
        ''' <summary>
        ''' Starts at 999, so an unchanged instance carries the department pair 0 and 999.
        ''' </summary>
        Private _Dept2 As Int32 = 999
        Public Property Dept2 As Int32
            Get
                Return _Dept2
            End Get
            Set(ByVal value As Int32)
                _Dept2 = value
            End Set
        End Property
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, so code reading it can call string
        ''' members without a null check unless a caller assigns Nothing.
        ''' </summary>
        Private _Description As String = ""
        Public Property Description As String
            Get
                Return _Description
            End Get
            Set(ByVal value As String)
                _Description = value
            End Set
        End Property
        ''' <summary>
        ''' Starts at StringSearchType.None.
        ''' </summary>
        Private _DescriptionQueryType As StringSearchType = StringSearchType.None
        Public Property DescriptionQueryType As StringSearchType
            Get
                Return _DescriptionQueryType
            End Get
            Set(ByVal value As StringSearchType)
                _DescriptionQueryType = value
            End Set
        End Property
        ''' <summary>
        ''' ItemsPerPage and ActualPage both start at -1 rather than 0, so code that compares them
        ''' with zero sees a different starting value here than in wsInputGetPOSArticlesList.
        ''' </summary>
        Private _ItemsPerPage As Int32 = -1
        Public Property ItemsPerPage As Int32
            Get
                Return _ItemsPerPage
            End Get
            Set(ByVal value As Int32)
                _ItemsPerPage = value
            End Set
        End Property
        Private _ActualPage As Int32 = -1
        Public Property ActualPage As Int32
            Get
                Return _ActualPage
            End Get
            Set(ByVal value As Int32)
                _ActualPage = value
            End Set
        End Property
        ''' <summary>
        ''' With the sort direction below, an unchanged instance sorts on ArticleField.ArtCode in
        ''' OrderType.ASC order.
        ''' </summary>
        Private _nField As ArticleField = ArticleField.ArtCode
        Public Property nField As ArticleField
            Get
                Return _nField
            End Get
            Set(ByVal value As ArticleField)
                _nField = value
            End Set
        End Property
        Private _nOrder As OrderType = OrderType.ASC
        Public Property nOrder As OrderType
            Get
                Return _nOrder
            End Get
            Set(ByVal value As OrderType)
                _nOrder = value
            End Set
        End Property
        Private _ProfileCode As Int32 = 0
        Public Property ProfileCode As Int32
            Get
                Return _ProfileCode
            End Get
            Set(ByVal value As Int32)
                _ProfileCode = value
            End Set
        End Property
        ''' <summary>
        ''' Starts at WebArticleFilter.AllArticles.
        ''' </summary>
        Private _IsArticleWeb As WebArticleFilter = WebArticleFilter.AllArticles
        Public Property IsArticleWeb As WebArticleFilter
            Get
                Return _IsArticleWeb
            End Get
            Set(ByVal value As WebArticleFilter)
                _IsArticleWeb = value
            End Set
        End Property
        ''' <summary>
        ''' Starts at ArticlePriceType.Price1.
        ''' </summary>
        Private _PriceType As ArticlePriceType = ArticlePriceType.Price1
        Public Property PriceType As ArticlePriceType
            Get
                Return _PriceType
            End Get
            Set(ByVal value As ArticlePriceType)
                _PriceType = value
            End Set
        End Property
        ''' <summary>
        ''' Starts at 1, not 0, unlike the other Int32 fields in this class.
        ''' </summary>
        Private _Store As Int32 = 1
        Public Property Store As Int32
            Get
                Return _Store
            End Get
            Set(ByVal value As Int32)
                _Store = value
            End Set
        End Property
        ''' <summary>
        ''' Both this flag and AllowArticlesWithPriceZero start False, so a caller who wants either
        ''' kind of article included must set them to True.
        ''' </summary>
        Private _AllowArticlesWithoutStock As Boolean = False
        Public Property AllowArticlesWithoutStock As Boolean
            Get
                Return _AllowArticlesWithoutStock
            End Get
            Set(ByVal value As Boolean)
                _AllowArticlesWithoutStock = value
            End Set
        End Property
        Private _AllowArticlesWithPriceZero As Boolean = False
        Public Property AllowArticlesWithPriceZero As Boolean
            Get
                Return _AllowArticlesWithPriceZero
            End Get
            Set(ByVal value As Boolean)
                _AllowArticlesWithPriceZero = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of the extended query. It has the same shape as wsOutputGetPOSArticlesList, but its
    ''' list holds EccommerceArticleListDataType records, and NumberItems is again set separately
    ''' from the list.
    ''' </summary>
    <Serializable()> _
    Public Class xwsOutputGetFullArticlesList
        Private _NumberItems As Int32
        Public Property NumberItems As Int32
            Get
                Return _NumberItems
            End Get
            Set(ByVal value As Int32)
                _NumberItems = value
            End Set
        End Property
        Private _ErrorMessage As String
        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
        ''' <summary>
        ''' Starts empty; its element type differs from the one in wsOutputGetPOSArticlesList, so
        ''' the two result lists cannot be assigned to each other.
        ''' </summary>
        Private _ArticlesListData As List(Of EccommerceArticleListDataType) = New List(Of EccommerceArticleListDataType)
        Public Property ArticlesListData As List(Of EccommerceArticleListDataType)
            Get
                Return _ArticlesListData
            End Get
            Set(ByVal value As List(Of EccommerceArticleListDataType))
                _ArticlesListData = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for exporting alternative codes. Its backing fields are declared together at the
    ''' top, and each code pair starts at 0 and a value made of nines. Serializable written without
    ''' parentheses is the same attribute as above.
    ''' </summary>
    <Serializable>
    Public Class xwsInputExportAlternativeCodes
        ''' <summary>
        ''' 999999999 has nine digits, below Int32's maximum of 2147483647, so the family, subfamily
        ''' and department upper values fit in Int32.
        ''' </summary>
        Private _Family1 As Int32 = 0
        Private _Family2 As Int32 = 999999999
        Private _Subfamily1 As Int32 = 0
        Private _Subfamily2 As Int32 = 999999999
        Private _Dept1 As Int32 = 0
        Private _Dept2 As Int32 = 999999999
        Private _Art1 As Int64 = 0
        ''' <summary>
        ''' 999999999999999999 has eighteen digits, below Int64's maximum of about 9.22 × 10^18, so
        ''' the literal is a valid Long.
        ''' </summary>
        Private _Art2 As Int64 = 999999999999999999

        Public Property Family1 As Int32
            Get
                Return Me._Family1
            End Get
            Set(ByVal value As Int32)
                Me._Family1 = value
            End Set
        End Property
        Public Property Family2 As Int32
            Get
                Return Me._Family2
            End Get
            Set(ByVal value As Int32)
                Me._Family2 = value
            End Set
        End Property
        Public Property Subfamily1 As Int32
            Get
                Return Me._Subfamily1
            End Get
            Set(ByVal value As Int32)
                Me._Subfamily1 = value
            End Set
        End Property
        Public Property Subfamily2 As Int32
            Get
                Return Me._Subfamily2
            End Get
            Set(ByVal value As Int32)
                Me._Subfamily2 = value
            End Set
        End Property
        Public Property Dept1 As Int32
            Get
                Return Me._Dept1
            End Get
            Set(ByVal value As Int32)
                Me._Dept1 = value
            End Set
        End Property
        Public Property Dept2 As Int32
            Get
                Return Me._Dept2
            End Get
            Set(ByVal value As Int32)
                Me._Dept2 = value
            End Set
        End Property
        Public Property Art1 As Int64
            Get
                Return Me._Art1
            End Get
            Set(ByVal value As Int64)
                Me._Art1 = value
            End Set
        End Property
        Public Property Art2 As Int64
            Get
                Return Me._Art2
            End Get
            Set(ByVal value As Int64)
                Me._Art2 = value
            End Set
        End Property

        ''' <summary>
        ''' Declared after the properties, unlike the other fields in this class; it starts False.
        ''' </summary>
        Private _OnlyInventariable As Boolean = False
        Public Property OnlyInventariable As Boolean
            Get
                Return Me._OnlyInventariable
            End Get
            Set(ByVal value As Boolean)
                Me._OnlyInventariable = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Export result. ErrorMessage starts as String.Empty here, not Nothing as in the ws-prefixed
    ''' outputs, so an unset message reads as an empty string.
    ''' </summary>
    <Serializable>
    Public Class xwsOutputExportAlternativeCodes

        Private _ErrorMessage As String = String.Empty
        Public Property ErrorMessage As String
            Get
                Return Me._ErrorMessage
            End Get
            Set(ByVal value As String)
                Me._ErrorMessage = value
            End Set
        End Property

        ''' <summary>
        ''' Starts empty, and holds the same record type that xwsInputImportAlternativeCodes
        ''' accepts.
        ''' </summary>
        Private _AlternativeCodes As List(Of ImportExportAlternativeCode) = New List(Of ImportExportAlternativeCode)
        Public Property AlternativeCodes As List(Of ImportExportAlternativeCode)
            Get
                Return Me._AlternativeCodes
            End Get
            Set(ByVal value As List(Of ImportExportAlternativeCode))
                Me._AlternativeCodes = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One alternative code record, used as the element type of both the export response list and
    ''' the import request list. The two directions therefore share one shape, and changing a field
    ''' here changes both.
    ''' </summary>
    <Serializable>
    Public Class ImportExportAlternativeCode
        ''' <summary>
        ''' PLU is a numeric Long, while AlternativePLUCode is a String, so the alternative code can
        ''' hold characters or leading zeros that a number would lose.
        ''' </summary>
        Private _PLU As Long = 0
        Public Property PLU As Long
            Get
                Return Me._PLU
            End Get
            Set(ByVal value As Long)
                Me._PLU = value
            End Set
        End Property

        ''' <summary>
        ''' Starts as String.Empty rather than Nothing.
        ''' </summary>
        Private _AlternativePLUCode As String = String.Empty
        Public Property AlternativePLUCode As String
            Get
                Return Me._AlternativePLUCode
            End Get
            Set(ByVal value As String)
                Me._AlternativePLUCode = value
            End Set
        End Property

        ''' <summary>
        ''' Starts at 0.
        ''' </summary>
        Private _SupplierCode As Long = 0
        Public Property SupplierCode As Long
            Get
                Return Me._SupplierCode
            End Get
            Set(ByVal value As Long)
                Me._SupplierCode = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps fractional quantities as exact base-10 values; starts at 0.
        ''' </summary>
        Private _Units As Decimal = 0
        Public Property Units As Decimal
            Get
                Return Me._Units
            End Get
            Set(ByVal value As Decimal)
                Me._Units = value
            End Set
        End Property

        ''' <summary>
        ''' Starts at EnumImportExportAlternativeCode.BuyAndSellCode when the type is not given.
        ''' </summary>
        Private _AlternativePLUCodeType As EnumImportExportAlternativeCode = EnumImportExportAlternativeCode.BuyAndSellCode
        Public Property AlternativePLUCodeType As EnumImportExportAlternativeCode
            Get
                Return Me._AlternativePLUCodeType
            End Get
            Set(ByVal value As EnumImportExportAlternativeCode)
                Me._AlternativePLUCodeType = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Import request holding only a list of ImportExportAlternativeCode records.
    ''' </summary>
    <Serializable>
    Public Class xwsInputImportAlternativeCodes

        ''' <summary>
        ''' This is the same list type that xwsOutputExportAlternativeCodes.AlternativeCodes
        ''' returns, so an exported list can be assigned here as is, and both objects then share
        ''' that one list.
        ''' </summary>
        Private _AlternativeCodes As List(Of ImportExportAlternativeCode) = New List(Of ImportExportAlternativeCode)
        Public Property AlternativeCodes As List(Of ImportExportAlternativeCode)
            Get
                Return Me._AlternativeCodes
            End Get
            Set(ByVal value As List(Of ImportExportAlternativeCode))
                Me._AlternativeCodes = value
            End Set
        End Property
    End Class
End Namespace
