''' <summary>
''' Process-wide holder: one instance, a ClaveCompartida and two byte-block arrays.
''' </summary>
Public Class GestorClaves
  Private Shared _instancia As GestorClaves
  Private Shared _clave As ClaveCompartida
  Private Shared _bloquesA As Byte()()
  Private Shared _bloquesB As Byte()()

End Class
