' Declares only the state of this partial form: nine decimal amounts, eight instance flags, three
' strings, a WithEvents timer whose events can be handled by Handles clauses, one flag shared by
' every instance, and a parameterless callback.
Partial Public Class CashDrawerPaymentForm : Inherits CapaUtil.FormBaseVisualConPie

    Private _amount1, _amount2, _amount3, _amount4, _amount5, _amount6 As Decimal
    Private _flag1, _flag2, _flag3 As Boolean
    Private _amount7, _amount8 As Decimal
    Private _flag4, _flag5 As Boolean

    Private _text1 As String
    Private _text2 As String

    Private _flag6 As Boolean

    Private _text3 As String

    Private _amount9 As Decimal

    Private WithEvents RefreshTimer As System.Windows.Forms.Timer

    Private _flag7 As Boolean
    Private _flag8 As Boolean

    Private Shared _sharedFlag As Boolean

    Private _refreshCallback As RefreshHandler

    Private Delegate Sub RefreshHandler()
End Class
