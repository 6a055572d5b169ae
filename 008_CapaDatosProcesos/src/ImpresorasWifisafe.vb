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
End Class
