Public Class SyncOptionsD
    Inherits IndexedBuffer(Of SyncOptionsD.SyncOptionsDKind)

    Private Const MaxItems As Integer = 100

    ''' <summary>
    ''' This enum starts at 1. The default 0 is not a member, and Enum.IsDefined returns False for
    ''' it.
    ''' </summary>
    Public Enum SyncOptionsDKind As Integer
        SyncOptionsDKindOne = 1
        SyncOptionsDKindTwo = 2
        SyncOptionsDKindThree = 3
        SyncOptionsDKindFour = 4
        SyncOptionsDKindFive = 5
        SyncOptionsDKindSix = 6
        SyncOptionsDKindSeven = 7
        SyncOptionsDKindEight = 8
        SyncOptionsDKindNine = 9
        SyncOptionsDKindTen = 10
        SyncOptionsDKindEleven = 11
        SyncOptionsDKindTwelve = 12
    End Enum
End Class
