''' <summary>
''' Byte-block holder with a length, two jagged byte arrays and a shared seed.
''' </summary>
Friend Class ClaveCompartida
  Private Shared _semilla As Byte()
  Public Longitud As Integer
  Public Bloques As Byte()()
  Public Value As Byte()()
End Class
