Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion


    ''' <summary>
    ''' Version 27 registers no tables; its transform returns Nothing for all.
    ''' </summary>
    Private Sub zParam27(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform27(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function
End Class
