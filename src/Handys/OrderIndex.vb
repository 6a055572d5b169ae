''' <summary>
''' Maps decimal keys to order documents and keeps a receipt-printing flag.
''' </summary>
Public Class OrderIndex
#Region "MIEMBROS"

  Private Documentos As Dictionary(Of Decimal, OrderDocument)
  Private m_DebeImprimirseRecibo As Boolean
#End Region


End Class
