''' <summary>
''' What a terminal's sale carries besides the order: the customer an automatic invoice is made
''' out to, the number range of automatic invoices and whether sold serial numbers are recorded.
''' </summary>
Public Class DatosVenta
    Public ClienteDefecto As New PassThroughClientDocument.DatosClienteDePaso(False)
    Public CodigoInicio As Decimal
    Public CodigoFin As Decimal
    Public RegistrarNumerosSerie As Boolean
End Class
