''' <summary>
''' CSV layout settings: file, encoding, field, text and decimal separators, and a header flag.
''' </summary>
Public Class FormatoCsv

#Region " Miembros "
  Public Fichero As String
  Public Codificacion As String

  Public SeparadorCampos, SeparadorTexto, SeparadorDecimal As Char
  Public IncluirCabecera As Boolean
#End Region
End Class
