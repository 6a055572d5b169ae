''' <summary>
''' A long operation told to the user through the program's progress message (CapaUtil's splash
''' events): its description when it starts, each step, and its end.
''' </summary>
Public Class zOperacion

    Public Sub New(ByVal Descripcion As String)
        CapaUtil.zClsAplicacion.MensajeEnSplash(Descripcion)
    End Sub

    Public Sub AvanzarTarea()
        CapaUtil.zClsAplicacion.MostrarSplash()
    End Sub

    Public Sub FinTarea()
        CapaUtil.zClsAplicacion.OcultarSplash()
    End Sub

End Class
