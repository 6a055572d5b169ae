Imports Traducs.Traducs

Public Class HAL_Huella_Nitgen
    Inherits HAL_Huella

    Private mDispositivoActivo As Boolean
    ''' <summary>
    ''' Handle to the Nitgen SDK, used for opening and closing the device, polling, capture and
    ''' matching.
    ''' </summary>
    Private m_NBioAPI As NITGEN.SDK.NBioBSP.NBioAPI
    ''' <summary>
    ''' Capture window settings passed to every Capture call; ControlVisualizacionAsignado sets
    ''' their colours and target window.
    ''' </summary>
    Private m_WinOption As NITGEN.SDK.NBioBSP.NBioAPI.Type.WINDOW_OPTION
    ''' <summary>
    ''' Shared polling timer that fires every 500 ms; all instances use the same timer.
    ''' </summary>
    Private Shared Cronometro As Timers.Timer
    ''' <summary>
    ''' Reusable FIR that each stored fingerprint is deserialized into before it is compared.
    ''' </summary>
    Private mFIRver As New NITGEN.SDK.NBioBSP.NBioAPI.Type.FIR


#Region "Creación/Destrucción del objeto"

    Public Sub New()
        Try
            m_NBioAPI = New NITGEN.SDK.NBioBSP.NBioAPI
            m_WinOption = New NITGEN.SDK.NBioBSP.NBioAPI.Type.WINDOW_OPTION
            m_WinOption.Option2 = New NITGEN.SDK.NBioBSP.NBioAPI.Type.WINDOW_OPTION_2
            m_WinOption.WindowStyle = 1 ' Con texto, 0 = Viene y va.

            ' Fixed size of the serialized pattern buffer that zSerializaFIR writes into.
            BytesDelPatron = 1000
            If Cronometro Is Nothing Then
                Cronometro = New Timers.Timer(500)
            End If
        Catch ex As Exception
            mErrorActivacion = ex.Message
        End Try
    End Sub

#End Region

#Region "Funciones públicas que hay que implementar"

    Public Overrides Function Activar() As Boolean
        If mDispositivoActivo = True Then
            Me.Desactivar()
        End If
        mErrorActivacion = ""
        If mDispositivoActivo = False Then
            Try
                ' 255 opens all devices; if it throws, the device stays inactive and the message
                ' is kept in mErrorActivacion.
                m_NBioAPI.OpenDevice(255) ' 255: Todos los dispositivos
                mDispositivoActivo = True
                ' The handler is removed before it is added, so repeated activations never attach
                ' it twice to the shared timer.
                RemoveHandler Cronometro.Elapsed, AddressOf zCronometro_Elapsed
                AddHandler Cronometro.Elapsed, AddressOf zCronometro_Elapsed
                Cronometro.Start()
                Activar = True
                Exit Function
            Catch ex As Exception
                mErrorActivacion = ex.Message
                Exit Function
            End Try
        End If
        Activar = False
    End Function

    Public Overrides Sub Desactivar()
        If mDispositivoActivo = True Then
            Try
                ' The timer stops before the device closes, so no poll runs against a closed
                ' device; any failure only sounds a beep.
                Cronometro.Stop()
                RemoveHandler Cronometro.Elapsed, AddressOf zCronometro_Elapsed
                mDispositivoActivo = False
                m_NBioAPI.CloseDevice(255) ' 255: Todos los dispositivos
            Catch ex As Exception
                Beep()
            End Try
        End If
    End Sub

    Protected Overrides Sub ControlVisualizacionAsignado()
        If ControlVisualizacion IsNot Nothing Then
            ' RGB foreground is black (0,0,0) and background is white (255,255,255).
            m_WinOption.Option2.FPForeColor(0) = 0
            m_WinOption.Option2.FPForeColor(1) = 0
            m_WinOption.Option2.FPForeColor(2) = 0

            m_WinOption.Option2.FPBackColor(0) = 255
            m_WinOption.Option2.FPBackColor(1) = 255
            m_WinOption.Option2.FPBackColor(2) = 255

            ' The SDK draws the fingerprint in the control's window; 0 means there is no target
            ' window.
            m_WinOption.FingerWnd = ControlVisualizacion.Handle.ToInt32
        Else
            m_WinOption.FingerWnd = 0
        End If
    End Sub

#End Region

#Region "Mecanismo de vigilancia activa"
    ''' <summary>
    ''' Result of the previous poll, used to detect the moment a finger is placed.
    ''' </summary>
    Private bTimerOld As Boolean

    Private Sub zCronometro_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs)
        If mDispositivoActivo = True Then
            ' The timer stops while polling and capturing, so Elapsed cannot run again during a
            ' slow capture; it is restarted afterwards, even after an exception.
            Cronometro.Stop()

            Try
                Dim pressc As Boolean
                m_NBioAPI.CheckFinger(pressc)
                ' Capture starts only on a change from no finger to finger. For polls false, true,
                ' true, false, true, captures happen on the second and fifth polls, and a finger
                ' held down is captured once.
                If pressc = True And bTimerOld = False Then
                    bTimerOld = True
                    ' Acabamos de pulsar ahora
                    zRealizaCaptura()
                End If
                If pressc = False Then
                    bTimerOld = False
                End If

            Catch ex As Exception
                LanzarMensaje(ex.Message)
            End Try
            If Cronometro IsNot Nothing Then
                Cronometro.Start()
            End If
        Else
            ' When the device is inactive the edge state is reset, so the first press after
            ' reactivation is captured.
            bTimerOld = False
        End If
    End Sub

    Private Sub zRealizaCaptura()
        Dim hfir As NITGEN.SDK.NBioBSP.NBioAPI.Type.HFIR = New NITGEN.SDK.NBioBSP.NBioAPI.Type.HFIR()
        Dim fir As NITGEN.SDK.NBioBSP.NBioAPI.Type.FIR = New NITGEN.SDK.NBioBSP.NBioAPI.Type.FIR()
        Try
            ' Any SDK error code, or an exception, turns into message 4990 and no further
            ' processing.
            If m_NBioAPI.Capture(hfir, -1, m_WinOption) <> NITGEN.SDK.NBioBSP.NBioAPI.Error.NONE Then
                hfir = Nothing
            End If
        Catch ex As Exception
            hfir = Nothing
        End Try
        If hfir Is Nothing Then
            LanzarMensaje(Traduc(4990))
            Exit Sub
        End If
        ' The captured handle is converted to a FIR; a failure produces message 4991.
        If m_NBioAPI.GetFIRFromHandle(hfir, fir) <> NITGEN.SDK.NBioBSP.NBioAPI.Error.NONE Then
            fir = Nothing
        End If
        If fir Is Nothing Then
            LanzarMensaje(Traduc(4991))
            Exit Sub
        End If
        If AlmacenarHuellaEnCodigo > 0 Then
            ' Estamos en el proceso de almacenar el patrón
            Dim b() As Byte = zSerializaFIR(fir)
            AlmacenarPatron(b)
        Else
            ' Estamos en el proceso de comprobar si podemos completar
            If ReconocerHuella = True Then
                Dim r As Boolean
                Dim FPPayload As New NITGEN.SDK.NBioBSP.NBioAPI.Type.FIR_PAYLOAD
                If IdHuella IsNot Nothing Then
                    ' Each stored pattern is deserialized into mFIRver and matched against the
                    ' capture. The first match raises the identified event; otherwise the
                    ' not-identified event is raised once after the loop.
                    For I = 0 To IdHuella.GetUpperBound(0)
                        If IdHuella(I).Codigo > 0 Then
                            zDeserializaFIR(mFIRver, IdHuella(I).Secuencia)
                            m_NBioAPI.VerifyMatch(fir, mFIRver, r, FPPayload)
                            If r Then
                                LanzarHuellaIdentificada(IdHuella(I).Codigo)
                                Exit Sub
                            End If
                        End If
                    Next
                    LanzarHuellaNoIdentificada()
                End If
            End If
        End If
    End Sub

    Private Function zSerializaFIR(ByVal FIR As NITGEN.SDK.NBioBSP.NBioAPI.Type.FIR) As Byte()
        ' The stream wraps a fixed array of BytesDelPatron bytes and cannot grow, so a FIR that
        ' serializes larger throws NotSupportedException; unused trailing bytes stay zero.
        Dim result() As Byte = New Byte(BytesDelPatron - 1) {}
        Dim ms As New System.IO.MemoryStream(result)
        Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' Field order here must match zDeserializaFIR exactly; changing it makes stored patterns
        ' unreadable.
        bf.Serialize(ms, FIR.Format)
        bf.Serialize(ms, FIR.Header.Length)
        bf.Serialize(ms, FIR.Header.DataLength)
        bf.Serialize(ms, FIR.Header.Version)
        bf.Serialize(ms, FIR.Header.DataType)
        bf.Serialize(ms, FIR.Header.Purpose)
        bf.Serialize(ms, FIR.Header.Quality)
        bf.Serialize(ms, FIR.Header.Reserved)
        bf.Serialize(ms, FIR.Data)
        Return result
    End Function
    Private Sub zDeserializaFIR(ByVal FIR As NITGEN.SDK.NBioBSP.NBioAPI.Type.FIR, ByVal blob() As Byte)
        Dim ms As New System.IO.MemoryStream(blob)
        Dim bf As System.Runtime.Serialization.IFormatter = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' Fields are read back in the order zSerializaFIR wrote them; trailing zero padding is
        ' never reached.
        FIR.Format = bf.Deserialize(ms)
        FIR.Header.Length = bf.Deserialize(ms)
        FIR.Header.DataLength = bf.Deserialize(ms)
        FIR.Header.Version = bf.Deserialize(ms)
        FIR.Header.DataType = bf.Deserialize(ms)
        FIR.Header.Purpose = bf.Deserialize(ms)
        FIR.Header.Quality = bf.Deserialize(ms)
        FIR.Header.Reserved = bf.Deserialize(ms)
        FIR.Data = bf.Deserialize(ms)
    End Sub

#End Region


End Class
