' Nests an entry type that keeps DataSets keyed by TipoDocumentoWebLink, with a name and a kind
' from -1 to 5; an unset kind reads as DataSetCacheKindZero, not -1.
Imports BrabeRo.WebLink_Enums

Public Class DataSetCache

    Public Class DataSetCacheEntry
        Private _dataSets As Dictionary(Of TipoDocumentoWebLink, DataSet)
        Private _name As String
        Private _kind As DataSetCacheKind

        Public Enum DataSetCacheKind As Integer
            DataSetCacheKindNegativeOne = -1
            DataSetCacheKindZero = 0
            DataSetCacheKindOne = 1
            DataSetCacheKindTwo = 2
            DataSetCacheKindThree = 3
            DataSetCacheKindFour = 4
            DataSetCacheKindFive = 5
        End Enum
    End Class

End Class
