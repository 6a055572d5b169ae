Partial Public Class ConfigPossControlForm

End Class
