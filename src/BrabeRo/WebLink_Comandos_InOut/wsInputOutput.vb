' Defines serializable request and response shapes for creating articles in bulk and for changing
' one article's prices, each paired with a profile list and an AllProfiles flag. The input classes
' carry the article data, and the output classes carry an overall ErrorMessage plus either
' per-article error strings or a list of per-article results. Every list property is created with
' New, so a newly constructed instance starts with empty lists rather than Nothing, while String
' and object properties start as Nothing unless given a default.
Namespace WebLink_Comandos_InOut
    <Serializable()>
    Public Class wsOutputCreateDepartmentAndUpdateProfiles
        Public Property ListaErroresArticulo As New List(Of String)
        ''' <summary>
        ''' Defaults to Nothing rather than an empty string, so a check for "no error" must treat
        ''' Nothing as empty.
        ''' </summary>
        Public Property ErrorMessage As String
    End Class

    <Serializable()>
    Public Class wsInputCreateArticlesList
        ''' <summary>
        ''' A Boolean that defaults to False when the caller does not set it.
        ''' </summary>
        Public Property AutomaticCode As Boolean
        Public Property ArticlesDataList As New List(Of ExportArticleListDataType)
        Public Property ProfilesList As New List(Of ProfilesListInfo)
        Public Property AllProfiles As Boolean
    End Class

    <Serializable()>
    Public Class wsOutputCreateArticlesList
        Public Property ErrorMessage As String
        ''' <summary>
        ''' Starts empty, and items are of type wsOutputCreateArticleAndUpdateProfiles.
        ''' </summary>
        Public Property ResultList As New List(Of wsOutputCreateArticleAndUpdateProfiles)
    End Class

    <Serializable()>
    Public Class ArticlePricesType
        Public Property ArtCode As Long
        ''' <summary>
        ''' Initialised to an empty string, unlike the ErrorMessage strings in this namespace.
        ''' </summary>
        Public Property ArtDescription As String = ""
        Public Property Price1 As Decimal
        Public Property Price2 As Decimal
        Public Property Price3 As Decimal
        Public Property Price4 As Decimal
        Public Property Price5 As Decimal
        Public Property Dct1 As Decimal
        Public Property Dct2 As Decimal
        Public Property Dct3 As Decimal
        Public Property Dct4 As Decimal
        Public Property Dct5 As Decimal
        Public Property CombBasePrice1 As Decimal
        Public Property CombBasePrice2 As Decimal
        Public Property CombBasePrice3 As Decimal
        Public Property CombBasePrice4 As Decimal
        Public Property CombBasePrice5 As Decimal
        Public Property CombAuxPrice1 As Decimal
        Public Property CombAuxPrice2 As Decimal
        Public Property CombAuxPrice3 As Decimal
        Public Property CombAuxPrice4 As Decimal
        Public Property CombAuxPrice5 As Decimal
        ''' <summary>
        ''' The proportion groups are numbered from 2 to 9, and there is no Proportion1 group.
        ''' </summary>
        Public Property Proportion2Price1 As Decimal
        Public Property Proportion2Price2 As Decimal
        Public Property Proportion2Price3 As Decimal
        Public Property Proportion2Price4 As Decimal
        Public Property Proportion2Price5 As Decimal
        Public Property Proportion3Price1 As Decimal
        Public Property Proportion3Price2 As Decimal
        Public Property Proportion3Price3 As Decimal
        Public Property Proportion3Price4 As Decimal
        Public Property Proportion3Price5 As Decimal
        Public Property Proportion4Price1 As Decimal
        Public Property Proportion4Price2 As Decimal
        Public Property Proportion4Price3 As Decimal
        Public Property Proportion4Price4 As Decimal
        Public Property Proportion4Price5 As Decimal
        Public Property Proportion5Price1 As Decimal
        Public Property Proportion5Price2 As Decimal
        Public Property Proportion5Price3 As Decimal
        Public Property Proportion5Price4 As Decimal
        Public Property Proportion5Price5 As Decimal
        Public Property Proportion6Price1 As Decimal
        Public Property Proportion6Price2 As Decimal
        Public Property Proportion6Price3 As Decimal
        Public Property Proportion6Price4 As Decimal
        Public Property Proportion6Price5 As Decimal
        Public Property Proportion7Price1 As Decimal
        Public Property Proportion7Price2 As Decimal
        Public Property Proportion7Price3 As Decimal
        Public Property Proportion7Price4 As Decimal
        Public Property Proportion7Price5 As Decimal
        Public Property Proportion8Price1 As Decimal
        Public Property Proportion8Price2 As Decimal
        Public Property Proportion8Price3 As Decimal
        Public Property Proportion8Price4 As Decimal
        Public Property Proportion8Price5 As Decimal
        Public Property Proportion9Price1 As Decimal
        Public Property Proportion9Price2 As Decimal
        Public Property Proportion9Price3 As Decimal
        Public Property Proportion9Price4 As Decimal
        Public Property Proportion9Price5 As Decimal
        ''' <summary>
        ''' The TyC groups have three slots, not the five used by the other groups.
        ''' </summary>
        Public Property TyC_SalesPrice1 As Decimal
        Public Property TyC_SalesPrice2 As Decimal
        Public Property TyC_SalesPrice3 As Decimal
        Public Property TyC_DtoSalesPrice1 As Decimal
        Public Property TyC_DtoSalesPrice2 As Decimal
        Public Property TyC_DtoSalesPrice3 As Decimal
    End Class

    <Serializable()>
    Public Class wsInputModifyPrices
        ''' <summary>
        ''' Not initialised, so it is Nothing until assigned, unlike the list properties beside it.
        ''' </summary>
        Public Property ArticlesData As ArticlePricesType
        Public Property ProfilesList As New List(Of ProfilesListInfo)
        Public Property AllProfiles As Boolean
    End Class

    <Serializable()>
    Public Class wsOutputModifyPrices
        Public Property ErrorMessage As String
        Public Property ListaErroresArticulo As New List(Of String)
    End Class
End Namespace
