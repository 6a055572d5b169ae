' Critical prerequisite that passes when the normalized OS version begins at or above "06.01" and
' offers no corrective action.
Imports BelsaNor

Public Class CheckSO_MinimoWin7 : Inherits CheckBase

    Public Sub New()
        MyBase.New()
        _Descripcion = "Versión mínima de S.O.: Windows 7"
        _Tipo = TipoCheck.Critico
    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        ' Sin acción disponible
        _TieneAccionDisponible = False
    End Sub

    Public Overrides Sub RealizarCheck()
        ' Comprobación de version mínima
        Try
            Dim SoVersionStr As String = InfoVersion.NormalizaCadenaVersion(InfoOS.Version())
            ' The first five characters are compared as text, so order is lexical: "10.00" passes,
            ' "06.00" does not; an exception leaves _PruebaSuperada unchanged.
            Dim SoVersion = SoVersionStr.Substring(0, 5)
            If SoVersion < "06.01" Then
            Else
                _PruebaSuperada = True
            End If

        Catch ex As Exception
        End Try
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        '' No tiene accion asociada
    End Function

End Class
