''' <summary>
''' A plain bag of public sales totals: gross, net, tax, discount, cash, card, voucher, tip, change,
''' refund, rounding, balance and extra amounts. It also keeps closed, exported and printed flags
''' with their notes and user. Nothing here computes or checks any of them.
''' </summary>
Public Class SalesTotals3
    Public _grossSales As Decimal
    Public _netSales As Decimal
    Public _taxAmount As Decimal
    Public _discountAmount As Decimal
    Public _isClosed As Boolean
    Public _closeNote As String
    Public _closeUser As String
    Public _cashAmount As Decimal
    Public _cardAmount As Decimal
    Public _voucherAmount As Decimal
    Public _tipAmount As Decimal
    Public _changeAmount As Decimal
    Public _refundAmount As Decimal
    Public _roundingAmount As Decimal
    Public _isExported As Boolean
    Public _isPrinted As Boolean
    Public _exportNote As String
    Public _balanceAmount As Decimal
    Public _balanceNote As String
    Public _extraAmount As Decimal
End Class
