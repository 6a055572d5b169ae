Imports CapaUtil

Public Class ProductCatalog

    ''' <summary>
    ''' The default comparer is case-sensitive, and Add throws on a duplicate key.
    ''' </summary>
    Private items As Dictionary(Of String, Credentials)

End Class
