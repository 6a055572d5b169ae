Public Class SyncOptionsC
    Inherits IndexedBuffer(Of SyncOptionsC.SyncOptionsCKind)

    Private Const MaxItems As Integer = 100

    ''' <summary>
    ''' This enum starts at 1, so an unassigned value of 0 matches no member.
    ''' </summary>
    Public Enum SyncOptionsCKind As Integer
        SyncOptionsCKindOne = 1
        SyncOptionsCKindTwo = 2
        SyncOptionsCKindThree = 3
        SyncOptionsCKindFour = 4
        SyncOptionsCKindFive = 5
        SyncOptionsCKindSix = 6
        SyncOptionsCKindSeven = 7
        SyncOptionsCKindEight = 8
        SyncOptionsCKindNine = 9
    End Enum
End Class
