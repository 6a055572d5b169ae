''' <summary>
''' Log levels rising from Ninguno 0 through Error and Aviso to Informacion 3.
''' </summary>
Public Enum NivelLog
  Ninguno = 0
  [Error]
  Aviso
  Informacion
End Enum
