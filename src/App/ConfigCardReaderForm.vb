Partial Public Class ConfigCardReaderForm

End Class
