''' <summary>
''' Printer-driver subclass configured from a Wi-Fi security row, keeping its own host, port and
''' timeout, with defaults of localhost, port 7777 and 5000 milliseconds.
''' </summary>
Public Class WifiSecurityConfig
    Inherits PrinterDriverBase

    Private Const HostPorDefecto As String = "localhost"
    Public Const DefaultPort As Integer = 7777
    Private Const TimeoutPorDefecto As Integer = 5000

    Private configWifi As CapaDatos.DsConfigSegurWifi.Config_SegurWifiRow
    Private puertoWifi As Integer
    Private ipWifi As String
    Private timeoutWifi As Integer

    Public Overrides ReadOnly Property IsReady As Boolean
    Public Overrides ReadOnly Property RetryCount As Integer
    Public Overrides ReadOnly Property DriverName As String
    Public Overrides ReadOnly Property TimeoutMs As Integer
End Class
