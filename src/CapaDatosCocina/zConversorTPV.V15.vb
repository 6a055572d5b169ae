' Holds the version 15 hooks; the parameter hook registers nothing, and the transform returns
' Nothing.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam15(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform15(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

End Class
