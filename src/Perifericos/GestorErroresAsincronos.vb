''' <summary>
''' Clase para gestionar los errores producidos por acciones asíncronas asociados a su dispositivo origen. Sirve para que estos errores se puedan notificar de vuelta al SW M Plus
''' </summary>
Public Class GestorErroresAsincronos
    Private Shared mObjetoBloqueo As New Object
    Private Shared mListaErroresPorDispositivo As New Dictionary(Of String, String)

    ''' <summary>
    ''' A Nothing or empty ID is ignored. The newest error goes first, followed by the older ones.
    ''' </summary>
    Public Shared Sub AddError(ByVal CadenaError As String, ByVal DispositivoOrigenID As String)
        If DispositivoOrigenID IsNot Nothing AndAlso DispositivoOrigenID <> "" Then
            SyncLock mListaErroresPorDispositivo
                If Not mListaErroresPorDispositivo.ContainsKey(DispositivoOrigenID) Then
                    mListaErroresPorDispositivo.Add(DispositivoOrigenID, CadenaError)
                Else
                    Dim EntradasActuales As String = mListaErroresPorDispositivo.Item(DispositivoOrigenID)
                    Dim NLineasMaximo As Integer = 5 'siempre se controlará que no se acumulen más de x errores, para que no se pueda disparar sin control el tamaño de los registros

                    ' An entry that DameError has emptied is reused as it is, so the new error
                    ' simply replaces the empty string.
                    If EntradasActuales <> "" Then
                        Dim Lineas As String() = EntradasActuales.Split(New String() {vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
                        ' When 5 or more lines are stored, only the 4 newest are kept, followed by
                        ' "(...)". For example, adding one error to 5 stored lines gives the new
                        ' error, 4 old lines and "(...)". An error that spans several lines counts
                        ' as several lines.
                        If Lineas.GetUpperBound(0) >= NLineasMaximo - 1 Then
                            EntradasActuales = String.Join(vbNewLine, Lineas, 0, NLineasMaximo - 1) & vbNewLine + "(...)"
                        End If

                        CadenaError = CadenaError & vbNewLine & EntradasActuales
                    End If
                    mListaErroresPorDispositivo.Item(DispositivoOrigenID) = CadenaError

                End If
            End SyncLock
        End If
    End Sub

    Public Shared Sub AddError(ByVal CadenaError As String, ByVal DispositivoOrigen As IdenticadorDispositivo)
        If DispositivoOrigen IsNot Nothing Then
            ' An Id that is Nothing or empty is ignored by the overload called below.
            Dim DispositivoOrigenID As String = DispositivoOrigen.Id
            AddError(CadenaError, DispositivoOrigenID)
        End If
    End Sub

    ''' <summary>
    ''' Devuelve los errores acumulados del dispositivo origen y los deja vacíos
    ''' </summary>
    Public Shared Function DameError(ByVal DispositivoOrigen As IdenticadorDispositivo) As String
        ' Returns an empty string when the device is Nothing or has no stored errors. Reading an
        ' entry leaves its key in place with an empty string.
        If DispositivoOrigen Is Nothing Then
            Return ""
        Else
            Dim DispositivoOrigenID As String = DispositivoOrigen.Id

            Dim sError As String = ""
            SyncLock mListaErroresPorDispositivo
                If mListaErroresPorDispositivo.ContainsKey(DispositivoOrigenID) Then
                    sError = mListaErroresPorDispositivo.Item(DispositivoOrigenID)
                    mListaErroresPorDispositivo.Item(DispositivoOrigenID) = ""
                End If
            End SyncLock
            Return sError
        End If
    End Function
End Class
