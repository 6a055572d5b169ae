' Passes only when BelsaNor.InfoOS reports an administrator user; it offers no corrective action,
' and RealizarAccionAsociada always returns False.
Imports BelsaNor
Public Class CheckUsuarioAdmin
    Inherits CheckBase
    Public Sub New()
        _Descripcion = "Usuario Administrador"
        _Tipo = TipoCheck.Administrador
    End Sub
    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = False
    End Sub
    Public Overrides Sub RealizarCheck()
        _PruebaSuperada = BelsaNor.InfoOS.SoyUsuarioAdministrador

    End Sub
    Public Overrides Function RealizarAccionAsociada() As Boolean
        Return False
    End Function
End Class
