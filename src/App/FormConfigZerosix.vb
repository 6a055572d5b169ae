Partial Public Class FormConfigZerosix

End Class
