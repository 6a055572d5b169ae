Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class ArticleListResult
    Private _articles As IEnumerable(Of InternalArticleListDataType)
    ''' <summary>
    ''' _count is a separate field. It matches _articles only when both are set together.
    ''' </summary>
    Private _count As Integer
End Class
