''' <summary>
''' A path tagged with one of five kinds, 0 to 4; left unset, the kind is zero.
''' </summary>
Public Class PackageItem
    Private _kind As PackageItemKind
    Private _path As String

    Public Enum PackageItemKind As Integer
        PackageItemKindZero = 0
        PackageItemKindOne = 1
        PackageItemKindTwo = 2
        PackageItemKindThree = 3
        PackageItemKindFour = 4
    End Enum
End Class
