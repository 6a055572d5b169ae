''' <summary>
''' Document storage in the UDoc.bdp file, with a shared lock object.
''' </summary>
Public Class DocumentStorage

    Private Const StorageFileName As String = "UDoc.bdp"
    Private Shared ReadOnly _syncRoot As Object

End Class
