Public Class SyncOptionsA
    Inherits IndexedBuffer(Of SyncOptionsA.SyncOptionsAKind)

    Private Const MaxItems As Integer = 100

    ''' <summary>
    ''' Only zero is defined, and zero is also the default of any unassigned value.
    ''' </summary>
    Public Enum SyncOptionsAKind As Integer
        SyncOptionsAKindZero = 0
    End Enum
End Class
