Partial Public Class CurrencyForm

End Class
