''' <summary>
''' An IMessageHandler carrying query fields (article, questionnaire name and id, language) and a
''' list of ChargeDetails charges.
''' </summary>
Public Class ConsultaCarta
  Implements IMessageHandler
#Region " Consulta Articulos Relacion Cuestionarios "
  Public Articulo As String
  Public Cuestionario As String
  Public IdCuestionario As Integer
  Public Idioma As String

#End Region

#Region " consulta Cabecera Carta "
  Public Cargos As Collections.Generic.List(Of ChargeDetails)

#End Region
End Class
