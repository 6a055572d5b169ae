' Totals of one sales document: its type, series, number, net amount, VAT, surcharge, gross amount
' and withholding.
Imports CapaUtil

Friend Structure DocumentTotals

    Public _documentType As ModTiposTpv.TiposDocumento
    Public _series As String
    Public _number As Integer
    Public _net As Decimal
    Public _vat As Decimal
    Public _surcharge As Decimal
    Public _gross As Decimal
    Public _withholding As Decimal

End Structure
