' Keeps this partial form's state: a phone number, a token code, flags for paying with points and
' with money, and selected and unselected colors.
Partial Public Class ManualEntryForm
    Inherits CapaUtil.FormBaseVisualConPie
    Private phoneNumber As String
    Private tokenCode As String
    Private payWithPoints As Boolean
    Private payWithMoney As Boolean
    Private selectedBackColor As Color
    Private selectedForeColor As Color
    Private unselectedBackColor As Color
    Private unselectedForeColor As Color
End Class
