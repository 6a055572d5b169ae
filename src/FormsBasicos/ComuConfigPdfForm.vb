Partial Public Class ComuConfigPdfForm

End Class
