Partial Public Class ConfigForm

End Class
