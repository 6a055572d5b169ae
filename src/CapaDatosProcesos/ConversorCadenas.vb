''' <summary>
''' Two shared strings and a Modo enum: Ninguno 0, Cifrar 1, Descifrar 2.
''' </summary>
Public Class ConversorCadenas
  Private Shared _cadenaOrigen, _cadenaDestino As String
  Public Enum Modo
    Ninguno = 0
    Cifrar = 1
    Descifrar = 2
  End Enum

End Class
