''' <summary>
''' Serializable data containers that group license delivery-note lines by distributor.
''' AlbaranesDeLicencia holds a list of distributor entries, and each entry carries billing, series
''' and email settings plus its own list of lines. None of these types has any behavior, and their
''' lists are not initialized, so they stay Nothing until a caller assigns them.
''' </summary>
<System.Serializable> Public Class AlbaranesDeLicencia

    Public Property Distribuidores As List(Of AlbaranesDeLicenciaDistribuidor)

End Class

<System.Serializable> Public Class AlbaranesDeLicenciaDistribuidor

    Public Property DistribuidorCodigo As Integer
    Public Property DistribuidorNombre As String
    Public Property ClienteFacturacion As Integer

    Public Property FechaAlbaran As Date
    Public Property EsSubscripcion As Boolean

    Public Property Mayorista As Integer
    Public Property EmailEnvio As String
    Public Property SerieAlbaran As String
    Public Property Seriefactura As String
    Public Property TipoDocumento As Integer
    Public Property GenerarPDFEnviarEmail As Boolean

    ''' <summary>
    ''' Holds the lines that belong to this distributor's delivery note; it is Nothing until a list
    ''' is assigned.
    ''' </summary>
    Public Property LineasAlbaran As List(Of AlbaranesDeLicenciaLinea)

End Class

''' <summary>
''' A single line of a delivery note, pairing its quantity and price data with its license
''' registration strings and flags.
''' </summary>
<System.Serializable> Public Class AlbaranesDeLicenciaLinea

    Public Property CodigoArticulo As Long
    Public Property Descripcion As String
    Public Property Unidades As Decimal
    Public Property Precio As Decimal
    Public Property Dto As Decimal

    Public Property RegistroCompleto As String
    Public Property CadenaAplicacion As String
    Public Property CadenaModulos As String
    Public Property Representante As Integer
    Public Property ControlUltReg As Boolean
    Public Property EsMto As Boolean
    Public Property EsModuloRenovable As Boolean
End Class
