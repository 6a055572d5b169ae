' The result of an article list request. It holds a read-only status from -1 to 15, an
' ArticleListResult with articles and count, and a Decimal-keyed String dictionary. It answers
' both wsOutputGetPOSArticlesList and wsOutputGetArticlesPlanningPeluquerias requests.
Imports BrabeRo.WebLink_Comandos_InOut
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Partial Public Class PosArticleList
    Implements IResultSet(Of PosArticleList.PosArticleListKind, ArticleListResult), IRequestHandler(Of wsOutputGetPOSArticlesList), IRequestHandler(Of wsOutputGetArticlesPlanningPeluquerias)

    ''' <summary>
    ''' Protected ReadOnly: subclasses may read these three fields, but only constructors can set
    ''' them.
    ''' </summary>
    Protected ReadOnly _readonlyKind As PosArticleListKind
    Protected ReadOnly _articleList As ArticleListResult
    Protected ReadOnly _priceByArticle As Dictionary(Of Decimal, String)

    Public Enum PosArticleListKind As Integer
        PosArticleListKindNegativeOne = -1
        PosArticleListKindZero = 0
        PosArticleListKindOne = 1
        PosArticleListKindTwo = 2
        PosArticleListKindThree = 3
        PosArticleListKindFour = 4
        PosArticleListKindFive = 5
        PosArticleListKindSix = 6
        PosArticleListKindSeven = 7
        PosArticleListKindEight = 8
        PosArticleListKindNine = 9
        PosArticleListKindTen = 10
        PosArticleListKindEleven = 11
        PosArticleListKindTwelve = 12
        PosArticleListKindThirteen = 13
        PosArticleListKindFourteen = 14
        PosArticleListKindFifteen = 15
    End Enum
End Class
