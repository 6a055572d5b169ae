Partial Class TradeAccountForm

End Class
