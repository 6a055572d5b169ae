''' <summary>
''' Connection mode: Local is 0 and the default; Remoto is 1.
''' </summary>
Public Enum ModoConexion
  Local = 0
  Remoto
End Enum
