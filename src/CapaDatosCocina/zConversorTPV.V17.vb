' Holds the version 17 hooks; both are empty, so the dispatcher's calls change nothing here.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam17(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform17(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

End Class
