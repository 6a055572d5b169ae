''' <summary>
''' Abstract contract for external services: start, stop, apply configuration, and hand out the
''' service.
''' </summary>
Public MustInherit Class FactoryServiciosExternos
    Public MustOverride Function Iniciar() As String
    Public MustOverride Function Parar() As String
    Public MustOverride Function Configuracion(ByVal config As IConfiguracionServicioExterno) As String
    Public MustOverride Function GetServicio() As IBdpServicioExterno
End Class
