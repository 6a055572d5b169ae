''' <summary>
''' Order document for a group: a short description, its own amount list and total.
''' </summary>
Public Class OrderGroup
  Inherits OrderDocument

#Region "MIEMBROS"

  Private DescChico As String
  Private ListaImportes As List(Of OrderLineEntry)
  Private ImporteTotal As Decimal
#End Region


End Class
