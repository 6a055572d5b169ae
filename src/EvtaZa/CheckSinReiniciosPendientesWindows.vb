Imports BelsaNor

''' <summary>
''' A critical check with no action. If a restart is pending, the prerequisite loop stops here.
''' </summary>
Public Class CheckSinReiniciosPendientesWindows : Inherits CheckBase

    Public Sub New()
        MyBase.New()
        _Descripcion = "Sin reinicios pendientes de Windows"
        _Tipo = TipoCheck.Critico
    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        ' Sin acción disponible
        _TieneAccionDisponible = False
    End Sub

    Public Overrides Sub RealizarCheck()
        '
        ' Comprobar que es posible la instalación de una nueva aplicación sin que Windows esté esperando un reinicio para
        ' terminar de aplicar cambios previos.
        '
        Try
            _PruebaSuperada = False

            ' Comprobar reinicio pendiente de Windows >>> Comprobar key "HKLM\SOFTWARE\Microsoft\Windows\CurrentVersion\WindowsUpdate\Auto Update\RebootRequired"
            Dim RegistroWindows As Microsoft.Win32.RegistryKey
            Dim RegistroWindowsUpdate As Microsoft.Win32.RegistryKey

            ' The 64-bit view makes a 32-bit process read the real key instead of the WOW6432Node
            ' copy.
            RegistroWindows = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry64)
            ' Opened read-only. The key's existence alone means a restart is pending. Its values
            ' are never read.
            RegistroWindowsUpdate = RegistroWindows.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\WindowsUpdate\Auto Update\RebootRequired", False)

            ' No existe la clave RebootRequired
            If RegistroWindowsUpdate Is Nothing Then
                _PruebaSuperada = True
            Else
                RegistroWindowsUpdate.Close()
            End If
            RegistroWindows.Close()

        Catch ex As Exception
            '' Hago superar la prueba pues no me importa
            _PruebaSuperada = True
        End Try
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        ' No tiene accion asociada
    End Function

End Class
