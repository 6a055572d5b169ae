''' <summary>
''' Result of the connector listing: an error message plus a list of items giving connector number,
''' program, program description and client name.
''' </summary>
Public Class ListaConnectorsDistribuidor_ParamOut

    Public Property MensajeError As String
    Public Property ListaConnectors As New List(Of ListaConnectorsItem)

End Class

Public Class ListaConnectorsItem

    Public Property NumeroConnector As String
    Public Property Programa As String
    Public Property DescripcionPrograma As String
    Public Property NombreCliente As String

End Class
