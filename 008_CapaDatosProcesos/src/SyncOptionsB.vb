Public Class SyncOptionsB
    Inherits IndexedBuffer(Of SyncOptionsB.SyncOptionsBKind)

    ''' <summary>
    ''' This constant is private, so each SyncOptions class keeps its own limit of 100.
    ''' </summary>
    Private Const MaxItems As Integer = 100

    ''' <summary>
    ''' Members run contiguously from zero to eleven. An unassigned value is SyncOptionsBKindZero.
    ''' </summary>
    Public Enum SyncOptionsBKind As Integer
        SyncOptionsBKindZero = 0
        SyncOptionsBKindOne = 1
        SyncOptionsBKindTwo = 2
        SyncOptionsBKindThree = 3
        SyncOptionsBKindFour = 4
        SyncOptionsBKindFive = 5
        SyncOptionsBKindSix = 6
        SyncOptionsBKindSeven = 7
        SyncOptionsBKindEight = 8
        SyncOptionsBKindNine = 9
        SyncOptionsBKindTen = 10
        SyncOptionsBKindEleven = 11
    End Enum
End Class
