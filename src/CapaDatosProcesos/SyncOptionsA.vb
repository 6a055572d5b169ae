''' <summary>
''' An IndexedBuffer over 100 characters, all '0' at the start, where each enumeration value is its
''' own index; only Config, index 0, is named.
''' </summary>
Public Class SyncOptionsA
    Inherits IndexedBuffer(Of SyncOptionsA.SyncOptionsAKind)

    Private Const MaxItems As Integer = 100

    Public Enum SyncOptionsAKind As Integer
        Config = 0
    End Enum

    Public Sub New()
        Buffer = New String("0"c, MaxItems).ToCharArray
    End Sub

    Protected Overrides Function IndexOf(ByVal bit As SyncOptionsAKind) As Integer
        Return CInt(bit)
    End Function

    Protected Overrides Function ItemAt(ByVal bit As Integer) As SyncOptionsAKind
        Return CType(bit, SyncOptionsAKind)
    End Function
End Class
