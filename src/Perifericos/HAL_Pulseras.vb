''' <summary>
''' Base class for wristband readers: Activar and Desactivar hand off to the overridable
''' ActivarInterno and DesactivarInterno, which derived readers replace, and the base ActivarInterno
''' just returns False. Events are raised through LanzarMensaje and LanzarPulseraLeida, which set
''' mEstoyEnEvento while handlers run and swallow any handler exception. A Desactivar call made from
''' inside a handler only sets mCierreIndirecto, and ComprobarCierreIndirecto runs the real shutdown
''' after the handler returns.
''' </summary>
Public Class HAL_Pulseras
    Public Event PulseraLeida(ByVal Valor As String)
    Public Event Mensaje(ByVal s As String)

    Protected mCierreIndirecto As Boolean
    Protected mEstoyEnEvento As Boolean
    Protected mErrorActivacion As String = ""

    Public Function Activar() As Boolean
        Return ActivarInterno()
    End Function
    Public Sub Desactivar()

        If Not mEstoyEnEvento Then
            DesactivarInterno()
        Else
            mCierreIndirecto = True
        End If

    End Sub
    Protected Overridable Function ActivarInterno() As Boolean
        Return False
    End Function
    Protected Overridable Sub DesactivarInterno()

    End Sub
    Protected Sub LanzarMensaje(ByVal s As String, Optional ByVal HazLog As Boolean = False)
        ' Para evitar el conflicto de hilos compartidos...
        mEstoyEnEvento = True
        Try
            RaiseEvent Mensaje(s)
        Catch ex As Exception
        End Try
        Try
            ComprobarCierreIndirecto()
        Catch ex As Exception
        End Try
        mEstoyEnEvento = False
        If HazLog Then zLogPerifericos.Add(s)
    End Sub
    Protected Sub LanzarPulseraLeida(ByVal Valor As String)
        ' Para evitar el conflicto de hilos compartidos...
        mEstoyEnEvento = True
        Try
            RaiseEvent PulseraLeida(Valor)
        Catch ex As Exception
        End Try
        Try
            ComprobarCierreIndirecto()
        Catch ex As Exception
        End Try
        mEstoyEnEvento = False
    End Sub
    Protected Sub ComprobarCierreIndirecto()
        If mCierreIndirecto Then DesactivarInterno()
        ' The flag is reset after the check, so one deferred request leads to at most one
        ' DesactivarInterno call.
        mCierreIndirecto = False
    End Sub
    Public Function ErrorActivacion() As String
        Return mErrorActivacion
    End Function
End Class
