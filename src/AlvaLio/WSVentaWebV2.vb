''' <summary>
''' Data carriers for an RMA request on combined products and for the RMA record returned. The
''' request item holds contract, distributor and shipping contact details, lists of hardware changes
''' and RMA articles, an RMA number and a handling mode. The output adds dates, product data,
''' completion flags and an error message.
''' </summary>
<Serializable()> Public Class ProductosCombinadosRMAsItem

    Public Property NumContrato As Long

    Public Property CodDistribuidor As Long

    Public Property PersonaContacto As String

    Public Property DireccionEnvio As String

    Public Property CodigoPostalEnvio As String

    Public Property PoblacionEnvio As String

    Public Property Provincia As String

    Public Property TelefonoEnvio As String

    Public Property ReferenciaMayorista As String

    Public Property MailEnvio As String

    Public Property ListaCambiosHardware As List(Of ProductosCombinadosItemCambiosHardware)

    Public Property ListaArticulosRMAs As List(Of ProductosCombinadosItemArticulosRMAs)

    Public Property NumRMA As Long

    Public Property GestionRMA As EnumeracionesVentaWeb.GestionRMA

    Public Sub New()

        ' Both lists start empty here, so callers can add to them right after construction.
        Me.ListaCambiosHardware = New List(Of ProductosCombinadosItemCambiosHardware)
        Me.ListaArticulosRMAs = New List(Of ProductosCombinadosItemArticulosRMAs)

    End Sub

End Class

''' <summary>
''' Unlike the request item, this type is not marked Serializable.
''' </summary>
Public Class ProductosCombinadosObtenerRMA_ParamOut

    Public Property MensajeError As String

    Public Property NumRMA As Long

    Public Property NumContrato As Long

    Public Property NumRMAMayorista As String

    Public Property Fecha As Date

    Public Property CodDistribuidor As Long

    Public Property NombreDistribuidor As String

    Public Property IdFacturacionProducto As Long

    Public Property DescripcionProducto As String

    Public Property NumeroSerieProducto As String

    Public Property PersonaContacto As String

    Public Property DireccionEnvio As String

    Public Property CodigoPostalEnvio As String

    Public Property PoblacionEnvio As String

    Public Property Provincia As String

    Public Property TelefonoEnvio As String

    ''' <summary>
    ''' This flag and RMA_Completado are separate properties, and nothing here keeps them equal.
    ''' </summary>
    Public Property RMACompletado As Boolean

    Public Property Observaciones As String

    Public Property IdentificadorProducto As Long

    Public Property RMA_Completado As Boolean

    Public Property FechaSolicitud As Date

    ''' <summary>
    ''' Date fields left unset hold the type's default minimum date, not Nothing.
    ''' </summary>
    Public Property FechaCompletado As Date

    Public Property MailEnvio As String

    Public Property ReferenciaMayorista As String

    Public Property ListaArticulosRMAs As List(Of ProductosCombinadosItemArticulosRMAs)

    Public Sub New()
        ' Only the article list is created, because this output type has no hardware change list.
        Me.ListaArticulosRMAs = New List(Of ProductosCombinadosItemArticulosRMAs)
    End Sub

End Class
