Imports CapaDatos

Partial Public Class LanguageList
    Implements IResultSet(Of LanguageList.LanguageListKind, List(Of DsIdiomas.IdiomasRow))

    Private _kind As LanguageListKind
    ''' <summary>
    ''' This starts as Nothing, not as an empty list, until it is assigned.
    ''' </summary>
    Protected _languages As List(Of DsIdiomas.IdiomasRow)

    Public Enum LanguageListKind As Integer
        LanguageListKindNegativeTwo = -2
        LanguageListKindNegativeOne = -1
        LanguageListKindZero = 0
        LanguageListKindOne = 1
    End Enum
End Class
