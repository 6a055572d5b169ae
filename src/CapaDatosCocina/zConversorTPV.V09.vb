' Holds the version 9 hooks; the parameter hook registers nothing, and the transform returns
' Nothing unchanged.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion


    Private Sub zParam09(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform09(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function


End Class
