' Critical check that passes only when the WMI service is reported active and the WMI test also
' succeeds. Both are queried on every run, and no corrective action is offered.
Imports BelsaNor
Public Class CheckWMI
    Inherits CheckBase
    Public Sub New()
        _Descripcion = "Servicio WMI"
        _Tipo = TipoCheck.Critico
    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = False
    End Sub

    Public Overrides Sub RealizarCheck()
        Dim ResultadoServicio, ResultadoCheck As Boolean

        ResultadoServicio = BelsaNor.InfoWMI.ServicioWmiActivo()

        ResultadoCheck = InfoOS.TestWMI()

        If ResultadoServicio AndAlso ResultadoCheck Then
            _PruebaSuperada = True
        Else

            _PruebaSuperada = False
        End If

    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        Return False
    End Function
End Class
