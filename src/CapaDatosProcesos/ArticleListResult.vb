' An immutable holder that pairs a sequence of articles with a count; the constructor sets both
' and the two properties only read them back.
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class ArticleListResult
    Private _articles As IEnumerable(Of InternalArticleListDataType)
    Private _count As Integer

    Public Sub New(ByVal articles As IEnumerable(Of InternalArticleListDataType), ByVal count As Integer)
        _articles = articles
        _count = count
    End Sub

    Public ReadOnly Property Articles As IEnumerable(Of InternalArticleListDataType)
        Get
            Return _articles
        End Get
    End Property

    ''' <summary>
    ''' Count is stored as given and not computed from Articles, so the two can disagree.
    ''' </summary>
    Public ReadOnly Property Count As Integer
        Get
            Return _count
        End Get
    End Property
End Class
