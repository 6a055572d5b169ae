Partial Class InstantSalesReceptionForm

End Class
