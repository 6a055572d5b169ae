Imports System
Imports CapaUtil
Imports Traducs.Traducs

Public Class ClsGestorMensajeria
    Private Shared info As ClsMensajesEnCliente
    Public Shared Sub IniciarCliente()
        Dim ConfigCliente = ClsConfiguracionSM.ObtenerConfiguracionExistente(ClsConfiguracionSM.enumTipoMensajeria.Cliente)
        If ConfigCliente IsNot Nothing Then
            If info Is Nothing Then info = New ClsMensajesEnCliente(ConfigCliente)
            info.Iniciar()
        End If
    End Sub

    Public Shared Function Mostrar() As String
        Dim ConfigCliente = ClsConfiguracionSM.ObtenerConfiguracionExistente(ClsConfiguracionSM.enumTipoMensajeria.Cliente)
        If ConfigCliente Is Nothing Then ConfigCliente = ClsConfiguracionSM.ObtenerConfiguracionExistente(ClsConfiguracionSM.enumTipoMensajeria.Servidor)

        If ConfigCliente Is Nothing Then 'No hay configuraciones de mensajería
            Return Traduc(14462) 'No hay configurado ningún IP para el servidor de mensajería. No se puede intentar conectar con el servidor.
        Else
            If ConfigCliente.Tipo = ClsConfiguracionSM.enumTipoMensajeria.Cliente Then  ' Si hay configuración de cliente, se prioriza, sobre el servidor.
                If info Is Nothing Then
                    info = New ClsMensajesEnCliente(ConfigCliente)
                    info.Iniciar()
                End If
                info.Mostrar()
            ElseIf ConfigCliente.Tipo = ClsConfiguracionSM.enumTipoMensajeria.Servidor Then
                Dim rutaServidor As String = zClsAplicacion.Rutas.Prog & "\ServidorMensajes.exe"
                If Not My.Computer.FileSystem.FileExists(rutaServidor) Then Return Traduc(13243) 'No hay ejecutable de servidor en la ruta indicada
                Try
                    Shell(rutaServidor, AppWinStyle.NormalFocus)
                Catch ex As Exception
                    Return Traduc(13244) & vbCrLf & vbCrLf & ex.Message 'No se ha podido ejecutar el ejecutable de servidor
                End Try
            End If
            Return ""
        End If
    End Function

    Public Shared Sub Cerrar()
        If info IsNot Nothing Then
            info.apagarMensajeria()
            info = Nothing
        End If
    End Sub

End Class
