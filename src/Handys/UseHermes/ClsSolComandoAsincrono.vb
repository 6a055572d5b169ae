' Holds one command for a Hermes device: its command text, device, message text, message-box
' buttons and transmitting flag, plus a reception callback, an async result and two lock objects.
' Dispose does its cleanup only once, guarded by disposedValue.
Imports GALVONIA.WelraNor.Hermes

Namespace UseHermes
Partial Public Class ClsSolComandoAsincrono
    Implements IDisposable

    Public Comando As String
    Public Dispositivo As IHermesDevice
    Public Texto As String
    Public BotonesMsgBox As GALVONIA.WelraNor.Hermes.Forms.MessageBoxButtons
    Public Transmitiendo As Boolean

    Public Event ComandoActivado(ByVal CA As ClsSolComandoAsincrono)

    Public Delegate Sub RecepcionCallback(ByVal CA As ClsSolComandoAsincrono)
    Protected mRecepcion As RecepcionCallback

    Private Acabado As Boolean
    Private Progreso As IAsyncResult
    Private disposedValue As Boolean

    Private BloqueoA, BloqueoB As Object

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not disposedValue Then
            ' Closes the wait handle of the stored async result before the device is dropped. When
            ' no async result was ever stored, Progreso is Nothing and this step is skipped.
            If Progreso IsNot Nothing Then Progreso.AsyncWaitHandle.Close()
            Dispositivo = Nothing
            disposedValue = True
        End If
    End Sub

End Class
End Namespace
