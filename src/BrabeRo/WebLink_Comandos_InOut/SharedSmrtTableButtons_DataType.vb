' Serializable data holders for list entries (tax rates, points of sale, profiles, departments)
' and for article button contents, where article buttons get their article code from Supplement
' through IArticleCodeBase.
Imports BrabeRo.WebLink_Comandos_InOut

Namespace WebLink_Comandos_InOut

    ''' <summary>
    ''' The Serializable attribute lets instances go through .NET serialization, and every class
    ''' below carries it too.
    ''' </summary>
    <Serializable>
    Public Class TAVListDataType
        ''' <summary>
        '''   0..4 TAV
        '''   Others leave for supplements
        ''' </summary>
        Public Property Code As Integer
        Public Property TAV As Decimal
        Public Property Surcharge As Decimal

    End Class


    <Serializable>
    Public Class POSListInfo
        ''' <summary>
        ''' These members are public fields, while the other list types use auto-properties.
        ''' </summary>
        Public POS As Integer
        Public POSName As String

    End Class


    <Serializable>
    Public Class ProfilesListInfo
        Public Property Profile As Integer
        Public Property ProfileName As String

    End Class

    <Serializable>
    Public Class ArticleProfilesListDataType
        Public Property ProfileCode As Integer
        Public Property ProfileDescription As String
    End Class


    <Serializable>
    Public Class DepartmentListDataType
        Public Property DeptCode As Long
        Public Property DeptDescription As String
    End Class


    <Serializable>
    Public Class Supplement
        Implements IArticleCodeBase
        ''' <summary>
        ''' Declared Long to match the interface member; ArticleButtonData inherits it, so any
        ''' button also counts as an IArticleCodeBase.
        ''' </summary>
        Public Property ArtCode As Long Implements IArticleCodeBase.ArtCode

    End Class


    <Serializable>
    Public Class ArticleButtonData
        Inherits Supplement

        Public Property ArtDescription As String

        Public Property GraphDescrip1 As String
        Public Property GraphDescrip2 As String
        Public Property GraphDescrip3 As String

        Public Property IconAsBase64 As String

    End Class


End Namespace
