' Options and amounts for printing one document: header and footer switches, title, subtotal, tax,
' discount, total, copies, document kind, cash and change, and the customer's details, name and
' tax id. It also holds a duplicate mark, footer text, and lists of line texts and amounts.
Imports CapaUtil.ModTiposTpv

Public Structure PrintOptions

    Public _printHeader As Boolean
    Public _printFooter As Boolean
    Public _title As String
    Public _subtotal As Decimal
    Public _taxTotal As Decimal
    Public _discount As Decimal
    Public _total As Decimal
    Public _copies As Integer
    Public _documentKind As TiposImpresionDocumentos
    Public _cash As Decimal
    Public _change As Decimal
    Public _customer As PassThroughClientDocument.DatosClienteDePaso
    Public _customerName As String
    Public _customerTaxId As String
    Public _isDuplicate As Boolean
    Public _footerText As String
    Public _lines As List(Of String)
    Public _amounts As List(Of Decimal)

End Structure
