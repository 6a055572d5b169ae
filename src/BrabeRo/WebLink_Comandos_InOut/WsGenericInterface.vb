' Defines the request and response shapes exchanged by the web-service commands: profile prices,
' export profiles and their articles, comment and supplement profiles, sale document creation,
' login and version queries. Each command pairs a wsInput class, filled by the client, with a
' wsOutput class that the handler fills and returns. Every output class carries an ErrorMessage
' string beside its data. The classes only hold state: they validate nothing and call no other
' code, so ranges, paging and consistency between members are all left to whoever reads them. All
' are marked Serializable, and most list-valued members are created empty with the instance so
' callers can Add without a null check.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports BrabeRo.WebLink_Structures
Imports BrabeRo.WebLink_Ciphering
Imports BrabeRo.WebLink_Enums


Namespace WebLink_Comandos_InOut

    <Serializable()> Public Class xwsOutputImportAlternativeCodes
        Private _ErrorMessage As String
        Private _Rapport As String

        ''' <summary>
        ''' Unlike the other output classes here, this constructor sets both strings to
        ''' String.Empty, so a freshly built result serializes empty strings instead of Nothing, and
        ''' an emptiness check on ErrorMessage passes until one is assigned.
        ''' </summary>
        Public Sub New()
            ErrorMessage = String.Empty
            Rapport = String.Empty
        End Sub

        Public Property ErrorMessage() As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property

        Public Property Rapport As String
            Get
                Return _Rapport
            End Get
            Set(value As String)
                _Rapport = value
            End Set
        End Property

    End Class

#Region "Comandos PRECIOS"

    ''' <summary>
    ''' Obtener los precio de todos los artículos según perfil.
    ''' </summary>
    <Serializable()> Public Class wsInputGetPricesFromArticlesOrFromProfiles

        ''' <summary>
        ''' Art1/Art2 and Dept1/Dept2 are paired bounds of article and department codes, as in
        ''' wsInputGetArticlesOfProfile; they are stored as given, with no check that the first is
        ''' not above the second.
        ''' </summary>
        Public Property Art1 As Long
        Public Property Art2 As Long
        Public Property Dept1 As Integer
        Public Property Dept2 As Integer
        Public Property Description As String
        ''' <summary>
        ''' When a client omits it, DescriptionQueryType keeps the enum value 0, whichever
        ''' StringSearchType member that is.
        ''' </summary>
        Public Property DescriptionQueryType As StringSearchType
        Public Property ProfileCode As Integer
        ''' <summary>
        ''' ItemsPerPage and ActualPage are plain Integers that default to 0 when not sent; this
        ''' class imposes no minimum or maximum on either.
        ''' </summary>
        Public Property ItemsPerPage As Integer
        Public Property ActualPage As Integer
    End Class

    ''' <summary>
    ''' Obtener los precio de todos los artículos según perfil.
    ''' </summary>
    <Serializable()> Public Class wsOutputGetPricesFromArticlesOrFromProfiles

        ''' <summary>
        ''' _NumberItems is set on its own and is not derived from _PricesArticleListData, so
        ''' nothing here keeps it equal to the list's Count.
        ''' </summary>
        Private _NumberItems As Integer
        Private _ErrorMessage As String
        ''' <summary>
        ''' Created empty with the instance so a handler can Add rows directly; the setter can still
        ''' replace it with another list or with Nothing.
        ''' </summary>
        Private _PricesArticleListData As New List(Of ArticlePricesType)

        Public Property NumberItems As Integer
            Get
                Return _NumberItems
            End Get
            Set(ByVal value As Integer)
                _NumberItems = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
        ''' <summary>
        ''' The setter replaces the list wholesale; a caller holding the old reference keeps seeing
        ''' the old rows.
        ''' </summary>
        Public Property PricesArticleListData As List(Of ArticlePricesType)
            Get
                Return _PricesArticleListData
            End Get
            Set(value As List(Of ArticlePricesType))
                _PricesArticleListData = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Modificar Perfiles de artículos según tabla
    ''' </summary>
    <Serializable()> Public Class wsInputModifyPricesListOfProfile

        ''' <summary>
        ''' Uses ArticlePricesType, the same row type the price query returns in
        ''' PricesArticleListData, so rows read there can be edited and sent back here.
        ''' </summary>
        Private _ArticlesDataList As New List(Of ArticlePricesType)
        ''' <summary>
        ''' ProfileCode defaults to 0 if the client omits it; it is one value for the whole request,
        ''' not per row.
        ''' </summary>
        Private _ProfileCode As Integer


        Public Property ArticlesDataList As List(Of ArticlePricesType)
            Get
                Return _ArticlesDataList
            End Get
            Set(value As List(Of ArticlePricesType))
                _ArticlesDataList = value
            End Set
        End Property

        Public Property ProfileCode As Integer
            Get
                Return _ProfileCode
            End Get
            Set(value As Integer)
                _ProfileCode = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Modificar Perfiles de artículos según tabla
    ''' </summary>
    <Serializable()> Public Class wsOutputModifyPricesListOfProfile

        Private _ErrorMessage As String
        ''' <summary>
        ''' Holds one wsOutputModifyPrices entry per reported result, so outcomes can be given item
        ''' by item as well as through the single ErrorMessage; starts empty.
        ''' </summary>
        Private _ResultList As New List(Of wsOutputModifyPrices)

        Public Property ErrorMessage() As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property

        Public Property ResultList As List(Of wsOutputModifyPrices)
            Get
                Return _ResultList
            End Get
            Set(value As List(Of wsOutputModifyPrices))
                _ResultList = value
            End Set
        End Property

    End Class

#End Region

#Region "Comandos PERFILES DE EXPORTACIÓN"

    <Serializable()> Public Class wsInputGetArticleProfiles

        ''' <summary>
        ''' ArtCode is a Long, the same width as the article bounds Art1 and Art2 used by the other
        ''' requests.
        ''' </summary>
        Public Property ArtCode As Long

    End Class
    <Serializable()> Public Class wsOutputGetArticleProfiles

        'Variables de salida

        'Objetos
        Private _ProfilesListData As New List(Of ArticleProfilesListDataType)
        'Strings
        Private _ErrorMessage As String

        ''' <summary>
        ''' ProfilesListData starts as an empty list, so a response with no profiles serializes an
        ''' empty collection unless a handler sets it to Nothing.
        ''' </summary>
        Public Property ProfilesListData As List(Of ArticleProfilesListDataType)
            Get
                Return _ProfilesListData
            End Get
            Set(ByVal value As List(Of ArticleProfilesListDataType))
                _ProfilesListData = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Obtenemos los artículos de un determinado Perfil
    ''' según una serie de parámetros para la busqueda.
    ''' </summary>
    <Serializable()> Public Class wsInputGetArticlesOfProfile


        ''' <summary>
        ''' Property de Art1 de tipo Long. Indica desde qué artículo debe obtener los artículos del perfil. 
        ''' </summary>
        Public Property Art1 As Long

        ''' <summary>
        ''' Property de Art2 de tipo Long. Indica hasta qué artículo debe obtener los artículos del perfil. 
        ''' </summary>
        Public Property Art2 As Long

        ''' <summary>
        ''' Property de Dept1 de tipo Integer. Indica desde qué código de departamento debe obtener los artículos del perfil. 
        ''' </summary>
        Public Property Dept1 As Integer

        ''' <summary>
        ''' Property de Dept2 de tipo Integer. Indica hasta qué código de departamento debe obtener los artículos del perfil. 
        ''' </summary>
        Public Property Dept2 As Integer

        ''' <summary>
        ''' Property de Description de tipo String. Indica si se quieren filtrar los artículos que existen en el perfil
        ''' por su nombre o parte del tal. 
        ''' </summary>
        Public Property Description As String

        ''' <summary>
        ''' StringSearchType Enum, indica el tipo de búsqueda para realizar sobre el campo Description.
        ''' </summary>
        Public Property DescriptionQueryType As StringSearchType

        ''' <summary>
        ''' Property de ItemsPerPage de tipo Integer. Indica el número de artículos que 
        ''' hay que obtener. 
        ''' </summary>
        Public Property ItemsPerPage As Integer

        ''' <summary>
        ''' Property de ActualPage de tipo Integer. Indica el número de página (documento/group) 
        ''' que quieres. 0 para todos los Artículos del perfil. 
        ''' </summary>
        Public Property ActualPage As Integer

        ''' <summary>
        ''' ArticleField Enumeration, Indica por que campo se debe ordenar la salida de 
        ''' los datos. 
        ''' </summary>
        Public Property nField As ArticleField

        ''' <summary>
        ''' OrderType Enumeration, Indica el sentido de la ordenación de la salida de 
        ''' los datos. 
        ''' </summary>
        Public Property nOrder As OrderType

        ''' <summary>
        ''' Property de ProfileCode de tipo Integer. Indica el perfil del cual se quieren obtener
        ''' los artículos.
        ''' </summary>
        Public Property ProfileCode As Integer
    End Class


    <Serializable()> Public Class wsOutputGetArticlesOfProfile
        ''' <summary>
        ''' Starts empty; _NumberItems beside it is a separate count and is not computed from this
        ''' list.
        ''' </summary>
        Private _ArticlesListData As New List(Of ExportProfileArticlesDataType)
        Private _NumberItems As Integer
        Private _ErrorMessage As String

        ''' <summary>
        ''' Element type ExportProfileArticlesDataType is also the Article type of
        ''' wsInputModifyArticleOfProfile, so a listed row can be sent back for modification.
        ''' </summary>
        Public Property ArticlesListData As List(Of ExportProfileArticlesDataType)
            Get
                Return _ArticlesListData
            End Get
            Set(value As List(Of ExportProfileArticlesDataType))
                _ArticlesListData = value
            End Set
        End Property

        Public Property NumberItems As Integer
            Get
                Return _NumberItems
            End Get
            Set(ByVal value As Integer)
                _NumberItems = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
    End Class

    <Serializable()> Public Class wsInputModifyArticleOfProfile
        Private _Profile As Integer
        ''' <summary>
        ''' _Article is created with New ExportProfileArticlesDataType, so Article already holds a
        ''' default instance on a fresh request and clients can fill its members without creating
        ''' one.
        ''' </summary>
        Private _Article As New ExportProfileArticlesDataType

        Public Property Profile As Integer
            Get
                Return _Profile
            End Get
            Set(value As Integer)
                _Profile = value
            End Set
        End Property

        Public Property Article As ExportProfileArticlesDataType
            Get
                Return _Article
            End Get
            Set(value As ExportProfileArticlesDataType)
                _Article = value
            End Set
        End Property
    End Class

    <Serializable()> Public Class wsOutputModifyArticleOfProfile

        Private _ErrorMessage As String
        ''' <summary>
        ''' ListaErroresArticulo collects error strings for the one article being modified,
        ''' separately from the overall ErrorMessage; it starts empty.
        ''' </summary>
        Private _ListaErroresArticulo As New List(Of String)

        Public Property ErrorMessage() As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property

        Public Property ListaErroresArticulo As List(Of String)
            Get
                Return _ListaErroresArticulo
            End Get
            Set(value As List(Of String))
                _ListaErroresArticulo = value
            End Set
        End Property
    End Class


    <Serializable()> Public Class wsInputCreateDepartmentInProfileList

        Public Property Dept As Integer
        ''' <summary>
        ''' ProfileList is an auto-property with an initializer, so it starts empty; AllProfiles is
        ''' an independent flag, and nothing here clears or checks the list when it is True.
        ''' </summary>
        Public Property ProfileList As New List(Of ProfilesListInfo)
        Public Property AllProfiles As Boolean


    End Class

    <Serializable()> Public Class wsOutputCreateDepartmentInProfileList
        Public Property ErrorMessage As String

    End Class
#End Region

#Region "Comandos COMENTARIOS"

    <Serializable()> Public Class wsInputGetCommentsProfiles
        ''' <summary>
        ''' Profile1 and Profile2 are a pair of profile codes defaulting to 0; no ordering between
        ''' them is enforced here.
        ''' </summary>
        Public Property Profile1 As Integer
        Public Property Profile2 As Integer
    End Class

    <Serializable()> Public Class wsOutputGetCommentsProfiles

        Private _ErrorMessage As String
        Private _CommentsProfiles As New List(Of CommentsProfile)

        Public Property ErrorMessage() As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property
        Public Property CommentsProfiles As List(Of CommentsProfile)
            Get
                Return _CommentsProfiles
            End Get
            Set(value As List(Of CommentsProfile))
                _CommentsProfiles = value
            End Set
        End Property
    End Class

    <Serializable()> Public Class wsInputGetSupplementsProfiles

        ''' <summary>
        ''' Same pair of profile codes as wsInputGetCommentsProfiles, with the same defaults of 0
        ''' and no ordering check.
        ''' </summary>
        Public Property Profile1 As Integer
        Public Property Profile2 As Integer

    End Class


    <Serializable()> Public Class wsOutputGetSupplementsProfiles
        Public Property ErrorMessage As String
        ''' <summary>
        ''' Unlike most list members in this file, SupplementsProfiles has no initializer, so it is
        ''' Nothing until a handler assigns a list and readers must allow for that.
        ''' </summary>
        Public Property SupplementsProfiles As List(Of SupplementsProfile)
    End Class

    <Serializable()> Public Class wsInputGetPOSSupplementsProfile

        ''' <summary>
        ''' Two separate identifiers, one for the supplements profile and one for the articles
        ''' profile; both default to 0 when omitted.
        ''' </summary>
        Public Property SupplementsProfileID As Integer
        Public Property ArticlesProfileID As Integer

    End Class


    <Serializable()> Public Class wsOutputGetPOSSupplementsProfile
        Public Property ErrorMessage As String
        ''' <summary>
        ''' SupplementsProfile has no initializer and holds its type's default until the handler
        ''' assigns it.
        ''' </summary>
        Public Property SupplementsProfile As POSSupplementsProfile
    End Class

#End Region


#Region "Crear documento de venta"

    ''' <summary>
    ''' DocumentItem uses public fields rather than properties; both Json.NET and Serializable-based
    ''' serialization include public fields, so renaming one changes the wire format.
    ''' </summary>
    <Serializable()> Public Class DocumentItem

        Public Id As Long
        Public Name As String
        Public Units As Decimal
        Public Price As Decimal
        Public Discount As Decimal
        ''' <summary>
        ''' DiscountPct is a flag stored beside Discount; the class does not combine them, so any
        ''' price arithmetic belongs to the code that consumes the item.
        ''' </summary>
        Public DiscountPct As Boolean
        Public VatPct As Decimal
        Public TyC As Boolean
        Public AlternTyC As Long

    End Class

    <Serializable()> Public Class DocumentCustomer

        Public Id As Long
        Public Name As String
        Public Address As String
        Public ZipCode As String
        Public City As String
        Public TaxId As String
        ''' <summary>
        ''' TaxType is a Decimal, not an enum or code string, so any numeric value is accepted.
        ''' </summary>
        Public TaxType As Decimal

    End Class

    <Serializable()> Public Class wsInputCreateDocument

        Public PosId As Integer
        ''' <summary>
        ''' DocDate defaults to DateTime.MinValue when the client does not send it.
        ''' </summary>
        Public DocDate As DateTime
        Public EmployeeId As Integer
        ''' <summary>
        ''' Customer has no initializer and stays Nothing unless supplied, while Items below starts
        ''' as an empty list.
        ''' </summary>
        Public Customer As DocumentCustomer
        Public PaymentId As Integer
        Public PaymentAmount As Decimal
        Public Discount As Decimal
        Public DiscountPct As Boolean
        Public Items As New List(Of DocumentItem)
        ''' <summary>
        ''' UpdateStock defaults to False, so a request that omits it leaves that flag off.
        ''' </summary>
        Public UpdateStock As Boolean

    End Class

    <Serializable()> Public Class wsOutputCreateDocument

        ''' <summary>
        ''' DocumentId stays 0 unless the handler assigns one.
        ''' </summary>
        Public DocumentId As Integer
        Public ErrorMessage As String

    End Class

#End Region

#Region "Comandos GENERALES"

    <Serializable()> Public Class wsInputLogin

        Private _Login As String
        Private _Password As String
        ''' <summary>
        ''' _TiempoSession starts at 1, so a login request that never sets TiempoSession carries 1
        ''' rather than 0; a deserializer that finds no value leaves this initializer in place.
        ''' </summary>
        Private _TiempoSession As Integer = 1
        Private _Client_IP_DNS As String
        Private _CodigoIxverendor As String

        Public Property Login() As String
            Get
                Return _Login
            End Get
            Set(ByVal value As String)
                _Login = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return _Password
            End Get
            Set(ByVal value As String)
                _Password = value
            End Set
        End Property

        Public Property TiempoSession() As Integer
            Get
                Return _TiempoSession
            End Get
            Set(ByVal value As Integer)
                _TiempoSession = value
            End Set
        End Property

        Public Property Client_IP_DNS As String
            Get
                Return _Client_IP_DNS
            End Get
            Set(value As String)
                _Client_IP_DNS = value
            End Set
        End Property

        Public Property CodigoIxverendor As String
            Get
                Return _CodigoIxverendor
            End Get
            Set(value As String)
                _CodigoIxverendor = value
            End Set
        End Property
    End Class


    <Serializable()> Public Class wsOutputLogin

        Private _ErrorMessage As String
        ''' <summary>
        ''' _AuthSession is explicitly Nothing, so a response can carry only ErrorMessage; callers
        ''' must test AuthSession for Nothing before reading Token.
        ''' </summary>
        Private _AuthSession As AuthSessionInfo = Nothing

        Public Property ErrorMessage() As String
            Get
                Return _ErrorMessage
            End Get
            Set(ByVal value As String)
                _ErrorMessage = value
            End Set
        End Property

        Public Property AuthSession As AuthSessionInfo
            Get
                Return _AuthSession
            End Get
            Set(value As AuthSessionInfo)
                _AuthSession = value
            End Set
        End Property


    End Class
    ''' <summary>
    ''' Pairs the token string with an integer lifetime; the class neither issues nor checks either
    ''' value.
    ''' </summary>
    <Serializable()> Public Class AuthSessionInfo
        Private _Token As String
        Private _ExpiresIn_InSecconds As Integer

        Public Property Token As String
            Get
                Return _Token
            End Get
            Set(value As String)
                _Token = value
            End Set
        End Property

        Public Property ExpiresIn_InSecconds As Integer
            Get
                Return _ExpiresIn_InSecconds
            End Get
            Set(value As Integer)
                _ExpiresIn_InSecconds = value
            End Set
        End Property
    End Class

    <Serializable()> Public Class wsInputGetApplicationVersion

        ''' <summary>
        ''' Application is an Integer selector; which values are meaningful is not defined in this
        ''' class.
        ''' </summary>
        Public Property Application As Integer

    End Class

    ''' <summary>
    ''' wsInputGetVersion has no members, so it is a request that carries no parameters and
    ''' serializes to an empty object.
    ''' </summary>
    <Serializable()> Public Class wsInputGetVersion


    End Class
#End Region


End Namespace
