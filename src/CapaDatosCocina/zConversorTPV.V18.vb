' Holds the version 18 conversion hooks; both are empty and the transform returns Nothing.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam18(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform18(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function


End Class
