Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class MultichannelOrderQuery
    Implements IResultSet(Of MultichannelOrderQuery.MultichannelOrderKind, TenderTranslationCatalog), IRequestHandler(Of xwsOutputGetMultichannelOrder)

    ''' <summary>
    ''' Until assigned, _kind holds 0, which is MultichannelOrderKindZero.
    ''' </summary>
    Private _kind As MultichannelOrderKind
    Protected _currentOrder As TenderTranslationCatalog

    ''' <summary>
    ''' Members run from -2 to 12 with explicit values. Reordering the lines keeps each number, but
    ''' editing a value changes what an existing integer converts back to.
    ''' </summary>
    Public Enum MultichannelOrderKind As Integer
        MultichannelOrderKindNegativeTwo = -2
        MultichannelOrderKindNegativeOne = -1
        MultichannelOrderKindZero = 0
        MultichannelOrderKindOne = 1
        MultichannelOrderKindTwo = 2
        MultichannelOrderKindThree = 3
        MultichannelOrderKindFour = 4
        MultichannelOrderKindFive = 5
        MultichannelOrderKindSix = 6
        MultichannelOrderKindSeven = 7
        MultichannelOrderKindEight = 8
        MultichannelOrderKindNine = 9
        MultichannelOrderKindTen = 10
        MultichannelOrderKindEleven = 11
        MultichannelOrderKindTwelve = 12
    End Enum
End Class
