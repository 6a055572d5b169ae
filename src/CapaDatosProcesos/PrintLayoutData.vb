''' <summary>
''' Print layout texts (header, footer, title, subtitle), lookup names by family, article, category
''' and department id, barcodes by long id, and prices.
''' </summary>
Public Class PrintLayoutData

    Private _header As String
    Private _footer As String
    Private _title As String
    Private _subtitle As String
    Private _familyNames As Dictionary(Of Integer, String)
    Private _articleNames As Dictionary(Of Integer, String)
    Private _categoryNames As Dictionary(Of Integer, String)
    Private _departmentNames As Dictionary(Of Integer, String)
    Private _barcodes As Dictionary(Of Long, String)
    Private _prices As List(Of Decimal)

End Class
