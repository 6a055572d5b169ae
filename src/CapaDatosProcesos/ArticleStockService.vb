''' <summary>
''' Groups serializable request and response shapes. wsGetListStock carries a store number and a
''' list of ArticleListaItem keys. wsSalidaGetListStock carries a list of ListaStock, each with
''' units and its own error text, plus an overall error text. It also keeps a shared StockStoreEntry
''' dictionary keyed by Decimal and a shared address string, both Nothing until assigned.
''' </summary>
Public Class ArticleStockService

    Public Shared _stockByStore As Dictionary(Of Decimal, StockStoreEntry)
    Private Shared _serviceAddress As String

    <Serializable>
    Public Class ArticleListaItem
        ''' <summary>
        ''' Article plus three dimensions form the key that ArticleListaItem, ErrorStock and
        ''' ListaStock all repeat.
        ''' </summary>
        Public Article As Long
        Public Dimension1 As Integer
        Public Dimension2 As Integer
        Public Dimension3 As Integer
    End Class

    <Serializable>
    Public Class ErrorStock
        Public Article As Long
        Public Dimension1 As Integer
        Public Dimension2 As Integer
        Public Dimension3 As Integer
        Public ErrorMessage As String
    End Class

    <Serializable>
    Public Class ListaStock
        Public Article As Long
        Public Dimension1 As Integer
        Public Dimension2 As Integer
        Public Dimension3 As Integer
        Public Units As Decimal
        Public ErrorMessage As String
    End Class

    Public Class StockStoreEntry
        Public _storeId As Long
        Public _articleCode As String
        Public _articleName As String
        Public _articleDescription As String
    End Class

    <Serializable>
    Public Class wsGetListStock
        Public Store As Integer
        Public Articles As List(Of ArticleListaItem)
    End Class

    <Serializable>
    Public Class wsSalidaGetListStock
        Public Stock As List(Of ListaStock)
        Public ErrorMessage As String
    End Class

End Class
