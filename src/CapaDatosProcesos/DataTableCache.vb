''' <summary>
''' Nests an entry type that keeps DataTables keyed by Decimal, with a name and a kind running
''' contiguously from -1 to 4.
''' </summary>
Public Class DataTableCache

    Public Class DataTableCacheEntry
        Private _tables As Dictionary(Of Decimal, DataTable)
        Private _name As String
        Private _kind As CacheKind

        Public Enum CacheKind As Integer
            CacheKindNegativeOne = -1
            CacheKindZero = 0
            CacheKindOne = 1
            CacheKindTwo = 2
            CacheKindThree = 3
            CacheKindFour = 4
        End Enum
    End Class

End Class
