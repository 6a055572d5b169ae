''' <summary>
''' Process-wide shared fields: a set flag, two character arrays, a prefix, a suffix and separator
''' characters.
''' </summary>
Public Class CadenasCompartidas
  ' OFUSCACION CADENAS COMPARTIDAS VISTA-MODELO

  Public Shared Inicializado As Boolean
  Public Shared Origen As Char()
  Public Shared Destino As Char()
  Public Shared Prefijo As String
  Public Shared Sufijo As String
  Public Shared Separadores As Char()
End Class
