''' <summary>
''' Starts at Baja = 1, so a zero Prioridad has no name.
''' </summary>
Public Enum Prioridad
  Baja = 1
  Normal
  Alta
  Urgente
End Enum
