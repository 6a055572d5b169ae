Partial Public Class TradeAccountForm

End Class
