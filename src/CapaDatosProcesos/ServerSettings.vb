''' <summary>
''' The listening settings of a REST host, from its Config_WebService_Servidores row (ServiceStarter).
''' </summary>
Public Class ServerSettings
    Implements CapaUtil.IConfiguracionServidorSeguro

    ''' <summary>
    ''' Defaults to IPAddress.Any, which covers every local interface, when no address is set.
    ''' </summary>
    Public Property IpAddress As Net.IPAddress = Net.IPAddress.Any Implements CapaUtil.IConfiguracionServidorSeguro.IpAddress
    ''' <summary>
    ''' Puerto and NumeroMaximaDeConexiones stay 0, the flags False and ClavePrivadaJWT Nothing
    ''' until set; no value is checked here.
    ''' </summary>
    Public Property Puerto As Integer Implements CapaUtil.IConfiguracionServidorSeguro.Puerto
    Public Property NumeroMaximaDeConexiones As Integer Implements CapaUtil.IConfiguracionServidorSeguro.NumeroMaximaDeConexiones
    Public Property ForzarLogin As Boolean Implements CapaUtil.IConfiguracionServidorSeguro.ForzarLogin
    Public Property ClavePrivadaJWT As String Implements CapaUtil.IConfiguracionServidorSeguro.ClavePrivadaJWT
    Public Property EsConexionSSL As Boolean Implements CapaUtil.IConfiguracionServidorSeguro.EsConexionSSL
End Class
