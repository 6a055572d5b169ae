' Holds the version 13 hooks; neither registers tables nor edits rows when the dispatcher calls
' them.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam13(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform13(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

End Class
