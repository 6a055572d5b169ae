' Holds the version 3 conversion hooks; neither registers tables nor edits rows during conversion.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion
    Private Sub zParam03(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform03(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

End Class
