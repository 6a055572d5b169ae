Imports System.ServiceProcess

Public Module InfoFirewall
    ''' <summary>
    ''' Si el servicio del Firewall de Windows está arrancado: MpsSvc y, si no está instalado,
    ''' SharedAccess (sistemas anteriores). Existe dice si alguno de los dos está instalado.
    ''' </summary>
    Public Function ServicioFirewallWindowsActivo(ByRef Existe As Boolean) As Boolean
        Dim Estado = InfoWindowsServices.EstadoDelServicio("MpsSvc", Existe)
        If Not Existe Then Estado = InfoWindowsServices.EstadoDelServicio("SharedAccess", Existe)
        Return Existe AndAlso Estado = ServiceControllerStatus.Running
    End Function
End Module
