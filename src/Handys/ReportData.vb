''' <summary>
''' Record input control that also keeps header items, a ticket number string, and payment-amount
''' and edited-price rows.
''' </summary>
Public Class ReportData
  Inherits RecordInputControl
#Region "MIEMBROS"
  Private ListaCabeceras As List(Of LineItem)
  Private NumTicketAVerFirmar As String
  Private m_ImportesPago As List(Of RowEntry)
  Private m_PrecioEditado As List(Of RowEntry)
#End Region


#Region "Clases Internas"
  Private Class LineItem
    Private _index As Integer
    Private _text As String
  End Class

  ''' <summary>
  ''' Row entry: a string key, a DataRow and a public label.
  ''' </summary>
  Private Class RowEntry
    Private _key As String
    Private _row As DataRow
    Public Label As String
  End Class
#End Region


End Class
