''' <summary>
''' A catalog group tied to a single session context.
''' </summary>
Public Class CatalogGroup

    Private _session As SessionContext
End Class
