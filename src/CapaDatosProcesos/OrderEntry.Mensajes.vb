Imports CapaUtil

Partial Public Class OrderEntry

    ''' <summary>
    ''' Shows an error the user acknowledges; BloqueoTeclado keeps the keyboard from closing it. An
    ''' engine working for a handheld (its client listens to TextNotify) gives it to the handheld.
    ''' </summary>
    Public Sub MessageBoxError(text As String, Optional BloqueoTeclado As Boolean = False, Optional BloqueanteEnHandy As Boolean = False) Implements IEmisorMensajes.MessageBoxError
        If TextNotifyEvent IsNot Nothing Then RaiseEvent TextNotify(text) : Return
        zInterCU.MessageBoxOk(text, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, BloqueoTeclado)
    End Sub

    Public Function MessageBoxPregunta(text As String, buttons As MessageBoxButtons, RespuestaPorDefecto As DialogResult) As DialogResult Implements IEmisorMensajes.MessageBoxPregunta
        Return MessageBoxPregunta(text, buttons, MessageBoxIcon.Question, RespuestaPorDefecto)
    End Function

    ''' <summary>
    ''' Asks the user; the button of RespuestaPorDefecto is the one selected when the box opens.
    ''' </summary>
    Public Function MessageBoxPregunta(text As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, RespuestaPorDefecto As DialogResult) As DialogResult Implements IEmisorMensajes.MessageBoxPregunta
        Dim BotonPorDefecto As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1
        Select Case RespuestaPorDefecto
            Case DialogResult.No
                BotonPorDefecto = MessageBoxDefaultButton.Button2
            Case DialogResult.Cancel
                If buttons = MessageBoxButtons.YesNoCancel Then BotonPorDefecto = MessageBoxDefaultButton.Button3 Else BotonPorDefecto = MessageBoxDefaultButton.Button2
            Case DialogResult.Retry, DialogResult.Ignore
                If buttons = MessageBoxButtons.AbortRetryIgnore Then BotonPorDefecto = If(RespuestaPorDefecto = DialogResult.Retry, MessageBoxDefaultButton.Button2, MessageBoxDefaultButton.Button3)
        End Select
        Dim Respuesta As DialogResult = RespuestaPorDefecto
        zInterCU.MessageBoxQuestion(text, buttons, icon, BotonPorDefecto, Respuesta)
        Return Respuesta
    End Function

End Class
