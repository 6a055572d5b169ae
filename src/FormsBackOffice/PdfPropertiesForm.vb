Partial Public Class PdfPropertiesForm

End Class
