Partial Public Class ExternalServiceSettings
    Implements CapaUtil.IConfiguracionServicioExterno
    Private _serviceId As Integer
    Private _servicePort As Integer
    Private _address As Net.IPAddress
End Class

''' <summary>
''' MustInherit: only derived drivers such as WifiSafePrinterDriver can be created.
''' </summary>
Public MustInherit Class PrinterDriverBase
    Protected _session As PosTerminalConfig
    Protected _printerRow As CapaDatos.DsImpresoras.ImpresorasRow
    Protected _statusCode As Integer
    Protected _hasPaper As Boolean
    Protected _isReady As Boolean
    Protected _driverName As String

    ''' <summary>
    ''' The internet access a sale earns, printed on its ticket (Inet_Ticket, Inet_Usuario,
    ''' Inet_Clave, Inet_Minutos of the document).
    ''' </summary>
    Public Property Ticket As Decimal
    Public Property Usuario As String = ""
    Public Property Clave As String = ""
    Public Property Minutos As Decimal
    Public Property Mensaje As String = ""

    Public ReadOnly Property HayMensaje As Boolean
        Get
            Return Mensaje <> ""
        End Get
    End Property

    ''' <summary>
    ''' Works out the internet access a sale of that amount earns and gets its access code. True
    ''' when a code was made; without a hotspot driver no access is given.
    ''' </summary>
    Public Overridable Function GenerarCodigo(ByVal Importe As Decimal) As Boolean
        Ticket = 0
        Usuario = ""
        Clave = ""
        Minutos = 0
        Mensaje = ""
        Return False
    End Function

    ''' <summary>
    ''' The terminal's internet access driver: the hotspot of Config_Wifisafe when it is active,
    ''' else the one that gives no access.
    ''' </summary>
    Public Shared Function Crear(ByVal Configuracion As PosTerminalConfig, ByVal Fecha As Date) As PrinterDriverBase
        Dim Tabla As New CapaDatos.DsConfig4ipnet.Config_WifisafeDataTable
        Using Ta As New CapaUtil.zTableAdapter
            Ta.FillConParametros(Tabla, "*", "Config_Wifisafe", "ActivarWifisafe = @Activa", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Activa", True)}, "Codigo", True)
        End Using
        If Tabla.Rows.Count > 0 Then Return New WifiSafePrinterDriver(Configuracion, Tabla(0))
        Return New PromotionEngine()
    End Function

End Class

''' <summary>
''' The internet access driver of a terminal with no hotspot: no sale earns access.
''' </summary>
Public Class PromotionEngine
    Inherits PrinterDriverBase
End Class

Public Class WifiSafePrinterDriver
    Inherits PrinterDriverBase

    ''' <summary>
    ''' Timeout in milliseconds, so 5000 is five seconds.
    ''' </summary>
    Private Const DefaultTimeoutMs As Integer = 5000
    Private _config As CapaDatos.DsConfig4ipnet.Config_WifisafeRow
    Private _host As String
    Private _deviceId As String
    Private _lastResponse As String
    Private _port As Integer
    Private _timeout As Integer

    ''' <summary>
    ''' The hotspot gateway of the configuration. Its account service (the user and key it hands
    ''' out for the units a sale earns) is in no file, so the driver makes no access code: it
    ''' answers as the base.
    ''' </summary>
    Public Sub New(ByVal Configuracion As PosTerminalConfig, ByVal Config As CapaDatos.DsConfig4ipnet.Config_WifisafeRow)
        _session = Configuracion
        _config = Config
        _host = If(Config.IsNull("Gateway"), "", Config.Gateway.Trim())
        _timeout = DefaultTimeoutMs
        _driverName = "4ipnet"
    End Sub
End Class
