''' <summary>
''' Result of the license listing: an error message, a total count and the list of license items.
''' Each item gives the license number, type and application, fiscal and commercial client names,
''' activation and due dates, a status and three flags for maintenance and the kit manager.
''' </summary>
Public Class ListaLicenciasDistribuidor_ParamOut

    Public Property MensajeError As String
    Public Property NumeroTotalDocumentos As Long
    Public Property ListaLicencias As New List(Of ListaLicenciasItem)

End Class

Public Class ListaLicenciasItem

    Public Property NumeroLicencia As String
    Public Property TipoLicencia As String
    Public Property Aplicacion As String
    Public Property ClienteFiscal As String
    Public Property ClienteComercial As String
    Public Property FechaActivacion As Date
    Public Property Mantenimiento As Boolean
    Public Property KitManagerAplicado As Boolean
    Public Property FechaVto As Date
    Public Property Estado As String
    Public Property ConKitManager As Boolean

End Class
