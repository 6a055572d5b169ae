' Contract for a data provider that names and versions itself and says whether it is available. It
' answers lookups by Decimal code: texts by language, description, code, title, summary and label,
' plus an identifier and an amount for a quantity.
Imports CapaUtil

Public Interface IProveedorDatos
  Function ObtenerNombre() As String
  Function ObtenerVersion() As String
  Function EstaDisponible() As Boolean
  ''' <summary>
  ''' encontrado is ByRef: the provider sets it so the caller learns whether the text was found.
  ''' </summary>
  Function ObtenerTexto(ByVal codigo As Decimal, ByVal idioma As String, ByRef encontrado As Boolean) As String
  Function ObtenerDescripcion(ByVal codigo As Decimal) As String
  Function ObtenerCodigo(ByVal codigo As Decimal) As String
  Function CalcularImporte(ByVal codigo As Decimal, ByVal cantidad As Decimal) As Decimal
  Function ObtenerTextoIdioma(ByVal codigo As Decimal, ByVal idioma As String) As String
  Function ObtenerTextoAlternativo(ByVal codigo As Decimal, ByVal idioma As String, ByRef encontrado As Boolean) As String
  Function ObtenerTitulo(ByVal codigo As Decimal) As String
  Function ObtenerResumen(ByVal codigo As Decimal) As String
  Function ObtenerIdentificador() As Decimal
  Function ObtenerEtiqueta(ByVal codigo As Decimal, ByVal idioma As String) As String

End Interface
