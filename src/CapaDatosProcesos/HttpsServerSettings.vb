''' <summary>
''' Plain public fields with no checks. Puerto is an Integer, but a TCP port only spans 0 to 65535.
''' </summary>
Public Class HttpsServerSettings
  Public IpEscucha As String 'IP a la que se asigna la escucha
  Public Puerto As Integer 'puerto en el que se ejecuta el servidor https
  Public Certificado As System.Security.Cryptography.X509Certificates.X509Certificate2
  Public UsaIPv6 As Boolean 'valida si se trabaja con IPv6
  Public DispositivoLocal As String 'dirección o nombre del dispositivo local
  Public CarpetaEspecial As Environment.SpecialFolder
  Public RutaConfig As String 'ruta relativa dentro de CrossAplicationAssociatedData con el listado de variables .config
  Private _rutaAuxiliar As String
  Private _nombreAuxiliar As String
  Public Activo As Boolean
End Class

''' <summary>
''' Correcto and Procesado are independent flags, and both start as False.
''' </summary>
Public Class ServerStatus
  Public Correcto As Boolean
  Public Procesado As Boolean
  Public Mensaje As String
End Class
