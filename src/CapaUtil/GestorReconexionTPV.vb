' Answers each IGestorReconexion prompt with a modal form and returns the form's result, read
' before the form is disposed.
Imports Traducs.Traducs

Public Class GestorReconexionTPV
    Implements IGestorReconexion

    Function Mostrar_OnlineObligatorio(caderror As String, desc_conexion As String) As IGestorReconexion.resultado Implements IGestorReconexion.Mostrar_OnlineObligatorio
        Dim ret As IGestorReconexion.resultado = IGestorReconexion.resultado.Cancelar
        Using frm As New FormConectarEsclavoOnlineTPV
            frm.SetCadenasAviso(caderror)
            frm.TopMost = True
            frm.ShowDialog()
            ' Read inside the Using block, before the form is disposed.
            ret = frm.Resultado
        End Using
        Return ret
    End Function
    Function MostrarDesconexion(caderror As String, desc_conexion As String, licecomu As Boolean) As IGestorReconexion.ResultadoDesconexionMaster Implements IGestorReconexion.MostrarDesconexion

        ' When the reconnection witness exists, no dialog is shown and the caller continues on a
        ' temporary local connection.
        If zClsAplicacion.ControlReconexionesExisteTestigo() Then
            Return IGestorReconexion.ResultadoDesconexionMaster.ConectadoLocalTemporal
        End If

        ' For example, desc_conexion "Central" gives "Conexión 'Central' no disponible." with
        ' caderror on the next line.
        Dim avi = String.Format("Conexión '{0}' no disponible.", desc_conexion) + vbNewLine + caderror
        Using frm As New FormDesconexionAviso(avi)
            frm.ShowDialog()
            ' Returning from inside Using still disposes the form after ResultadoDesconexion is
            ' read.
            Return frm.ResultadoDesconexion
        End Using

    End Function
    Function Mostrar_reconectado(desc_conex As String) As IGestorReconexion.resultado Implements IGestorReconexion.Mostrar_reconectado
        Using frm As New FormReconectadoFusion
            Return frm.Seleccionar(desc_conex)
        End Using
    End Function

End Class
