Partial Public Class CashShiftCloseForm

End Class
