''' <summary>
''' Connection state: Desconectado 0 (the default), Conectando 1, Conectado 2.
''' </summary>
Public Enum EstadoConexion
  Desconectado = 0
  Conectando
  Conectado
End Enum
