''' <summary>
''' Printable order document built on the ticket and printer context: header and footer text, total,
''' print settings, and OrderLineEntry lists for payment amounts and for lines.
''' </summary>
Public Class OrderDocument
  Inherits OrderContext


#Region "MIEMBROS"
  Private TipoImpresion As OrderEnums.ViewMode
  Private TextoCabecera As String
  Private TextoPie As String
  Private MiEncodingWin As Boolean
  Private NumeroLimiteDivision As Integer
  Private ImporteTotal As Decimal
  Private NumerosAImprimir As Integer
  Private ListaImportesPago As List(Of OrderLineEntry)
  Private ListaLineas As List(Of OrderLineEntry)

#End Region

  ''' <summary>
  ''' One printed line: amount, description, text, row and column, bold flag and sort order.
  ''' </summary>
  Public Class OrderLineEntry
#Region "MIEMBROS DE LA CLASE"
    Private _importe As Decimal
    Private _descripcion As String
    Private _orden As OrderEnums.SortOrder
    Private _fila As Integer
    Private _columna As Integer
    Private _negrita As Boolean
    Private _texto As String
#End Region
  End Class

End Class
