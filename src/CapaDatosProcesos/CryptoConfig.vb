''' <summary>
''' Holds one CryptoSettings value shared by the whole process.
''' </summary>
Public Class CryptoConfig
  Public Shared Configuracion As CryptoSettings

End Class
