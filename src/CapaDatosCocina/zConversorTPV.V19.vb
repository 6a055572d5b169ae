' Version 19 hooks take no arguments, are called bare, and change nothing.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub ZParam19()

    End Sub
    Private Function ZTransform19() As String
    End Function

End Class
