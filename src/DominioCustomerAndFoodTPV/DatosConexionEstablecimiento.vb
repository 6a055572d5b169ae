''' <summary>
''' Datos de conexion con el establecimiento
''' </summary>
Public Class DatosConexionEstablecimiento
    ''' <summary>
    ''' Either an IP address or a DNS name, used together with Puerto.
    ''' </summary>
    Public Property IpDns As String
    Public Property Puerto As Int32
    Public Property Usuario As String
    Public Property Password As String
    Public Property EmpleadoID As Int32
    Public Property CodigoTerminal As Int32
End Class
