Partial Public Class MedioDeCobrosForm
End Class
