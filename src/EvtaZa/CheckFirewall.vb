' Prerequisite entry for firewall ports: the check always passes, the action is always offered and
' simply returns True, and no port work is done here.
Imports VeldeTia
Public Class CheckFirewall
    Inherits CheckBase

    Public Sub New()
        _Descripcion = "Puertos Firewall"
        _Tipo = TipoCheck.Prerequisito

    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True

    End Sub

    Public Overrides Sub RealizarCheck()
        _PruebaSuperada = True
        'Solo se realizara la accion (puertos firewall)
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        _PruebaSuperada = True

        Return _PruebaSuperada
    End Function
End Class
