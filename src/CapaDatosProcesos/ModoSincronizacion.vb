''' <summary>
''' Sync direction: Ninguna 0 by default, then Subida 1, Bajada 2, Completa 3.
''' </summary>
Public Enum ModoSincronizacion
  Ninguna = 0
  Subida
  Bajada
  Completa
End Enum
