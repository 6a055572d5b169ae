Imports System.IO.Ports 'SerialPort
Imports System.Management
Imports Traducs.Traducs

''' <summary>
''' Maps a numeric model index to a concrete recorder. The nested classes are Protected, so code
''' outside this class gets them only through DameGrabadora, typed as HAL_Grabadoras.
''' </summary>
Public Class HAL_SelectorGrabadora

    ''' <summary>
    ''' 1 gives MSE612, 2 gives 630, 3 gives 630T and 4 gives MSE730. Any other value (0, negative,
    ''' 5 and up) returns a plain HAL_Grabadoras, so the caller never receives Nothing.
    ''' </summary>
    Public Shared Function DameGrabadora(ByVal indice As Integer) As HAL_Grabadoras
        Select Case indice
            Case 1 'msE redirige
                Return New GrabadoraMSE612
            Case 2
                Return New Grabadora630
            Case 3
                Return New Grabadora630T
            Case 4
                Return New GrabadoraMSE730
            Case Else
                Return New HAL_Grabadoras
        End Select
    End Function

#Region "Grabadoras"

    ''' <summary>
    ''' Serial line at 9600 baud, 8 data bits, no parity, one stop bit, no handshake. Its commands
    ''' begin with ESC (Chr 27).
    ''' </summary>
    Protected Class GrabadoraMSE612
        Inherits HAL_Grabadoras
        Public Sub New()
            MyBase.New()
        End Sub
        ''' <summary>
        ''' Only sets port properties and does not open the port. Because one Try wraps them all,
        ''' the settings after a failing one keep their previous values.
        ''' </summary>
        Public Overrides Sub Configurar(ByVal sCom As String)
            Try
                Puerto.PortName = sCom 'e.g. "Com1"
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = Parity.None
                Puerto.StopBits = StopBits.One
                Puerto.Handshake = Handshake.None

            Catch ex As Exception
                LanzarMensaje(Traduc(4962) + " " + vbCrLf + ex.Message, True)
            End Try
        End Sub
        ''' <summary>
        ''' Writes both sequences back to back without reading any reply, so True reports that the
        ''' writes were issued, not the device's state.
        ''' </summary>
        Public Overrides Function ResetGrabadoraProceso() As Boolean
            'Reset de la Impresora (Power Save) 
            Puerto.Write(Chr(27) & "a")
            'Reset del SmartCardHandler 
            Puerto.Write(ChrW(0) & Chr(4))
            Return True
        End Function
        Public Overrides Function InicializarTarjetaProceso() As Boolean
            'Reset del SmartCardHandler para dar tiempo a retirar físicamente la tarjeta 
            Puerto.Write(Chr(27) & "c" & Chr(7))
            ' A good reply ends in ESC followed by a status character. For example, ESC & "0"
            ' passes all three checks, while ESC & "1" fails only the last one and raises message
            ' 4964.
            Dim ss As String = MensajeGrabadora()
            ' Ending in ESC means the status character after it is missing.
            If ss.EndsWith(Chr(27)) Then
                LanzarMensaje(Traduc(4963), False)
                Return False
            End If
            ' Apart from empty or "ERROR", this rejects a reply whose second-to-last character is
            ' not ESC.
            If (ss = "") Or (ss = "ERROR") _
            Or (Mid(ss, Len(ss) - 1, 1) <> Chr(27)) Then
                LanzarMensaje(Traduc(4963), False)
                Return False
            End If
            If Not ss.EndsWith("0") Then
                LanzarMensaje(Traduc(4964), False)
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Clearing the input first keeps stale bytes out of the reply that MensajeGrabadora reads.
        ''' For Valor 123 the write is ESC "w" ESC "s" ESC Chr(1) "123" "?" Chr(28).
        ''' </summary>
        Public Overrides Function GrabarTarjetaProceso(ByVal Valor As Object) As Boolean
            Puerto.DiscardInBuffer()
            Dim sPista As String = Chr(27) + Chr(1) & CStr(Valor)
            Dim Comando As String = Chr(27) & "s" & sPista & "?" & Chr(28)
            Puerto.Write(Chr(27) & "w" & Comando)
            Dim ss As String = MensajeGrabadora()
            If (ss = "") Or (ss = "ERROR") Then
                LanzarMensaje(Traduc(4963), False)
                Return False
            End If
            ' Unlike initialisation, there is no check that ESC precedes the last character. A
            ' failing status here raises 4965 instead of 4964.
            If ss.EndsWith(Chr(27)) Then
                LanzarMensaje(Traduc(4963), False)
                Return False
            End If
            If Not ss.EndsWith("0") Then
                LanzarMensaje(Traduc(4965), False)
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Serial line at 9600 baud, 7 data bits, odd parity, XON/XOFF. Single-character commands are
    ''' acknowledged by any incoming byte, and the code polls BytesToRead in loops to wait for it.
    ''' </summary>
    Protected Class GrabadoraMSE730
        Inherits HAL_Grabadoras
        Public Sub New()
            MyBase.New()
        End Sub
        Public Overrides Sub Configurar(ByVal sCom As String)
            Try
                Puerto.PortName = sCom 'e.g. "Com1"
                Puerto.BaudRate = 9600
                Puerto.DataBits = 7
                Puerto.Parity = Parity.Odd
                Puerto.StopBits = StopBits.One
                Puerto.Handshake = Handshake.XOnXOff      'XON/XOFF

            Catch ex As Exception
                LanzarMensaje(Traduc(4962) + " " + vbCrLf + ex.Message, True)
            End Try
        End Sub
        ''' <summary>
        ''' Sends DEL and drops whatever is already buffered. It does not wait, so a reply that
        ''' arrives later stays in the buffer.
        ''' </summary>
        Public Overrides Function ResetGrabadoraProceso() As Boolean
            'Reset 
            Puerto.Write(Chr(127))
            Puerto.ReadExisting()
            Return True
        End Function
        ''' <summary>
        ''' Sequence: LED on, "]", "Z", "]", each waiting for any byte. It then waits up to 10 s for
        ''' a final reply that must be exactly "^". Every timeout or wrong reply sends DEL through
        ''' ResetInterno and returns False.
        ''' </summary>
        Public Overrides Function InicializarTarjetaProceso() As Boolean
            'Led ON
            EncenderLed()
            'Recordamos tarjeta
            Puerto.Write("]")
            Dim t As DateTime = DateTime.Now
            Do While Puerto.BytesToRead = 0
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 1 Then
                    LanzarMensaje(Traduc(4966), False)
                    ResetInterno()
                    Return False
                End If
            Loop
            ' Only the arrival of the acknowledgement matters; its content is discarded.
            Puerto.ReadExisting()
            'Retiramos tarjeta
            Puerto.Write("Z")
            t = DateTime.Now
            Do While Puerto.BytesToRead = 0
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 1 Then
                    LanzarMensaje(Traduc(4966), False)
                    ResetInterno()
                    Return False
                End If
            Loop
            Puerto.ReadExisting()
            'Recordamos tarjeta
            Puerto.Write("]")
            t = DateTime.Now
            Do While Puerto.BytesToRead = 0
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 1 Then
                    LanzarMensaje(Traduc(4966), False)
                    ResetInterno()
                    Return False
                End If
            Loop
            Puerto.ReadExisting()
            'Permitir introducir datos
            t = DateTime.Now
            Do While Puerto.BytesToRead = 0
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 10 Then
                    LanzarMensaje(Traduc(4966), False)
                    ResetInterno()
                    Return False
                End If
            Loop
            ' ReadExisting returns everything buffered, so "^" followed by any other byte fails
            ' this comparison.
            If (Puerto.ReadExisting() <> "^") Then
                LanzarMensaje(Traduc(4963), False)
                ResetInterno()
                Return False
            End If
            ' Reached only on success; the failure returns above leave the LED as it was.
            ApagarLed()
            Return True
        End Function
        ''' <summary>
        ''' Clears both buffers, sends "a1" and needs "^". It then sends the value, needs "^" again,
        ''' sends "@" and waits for two separate "^" replies. It resets the device before returning
        ''' either way.
        ''' </summary>
        Public Overrides Function GrabarTarjetaProceso(ByVal Valor As Object) As Boolean
            Puerto.DiscardInBuffer()
            Puerto.DiscardOutBuffer()
            Puerto.Write("a1")
            Dim t As DateTime = DateTime.Now
            Do While Puerto.BytesToRead = 0
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 1 Then
                    LanzarMensaje(Traduc(4966), False)
                    ResetInterno()
                    Return False
                End If
            Loop
            'En el caso de que nos diera otra cosa diferente de ^, cancelamos y retornamos False
            If Not (Puerto.ReadExisting() = "^") Then
                LanzarMensaje(Traduc(4966), False)
                ResetInterno()
                Return False
            End If
            ' Chr(4) terminates the data, so Valor 42 is sent as "42" & Chr(4).
            Puerto.Write(CStr(Valor) & Chr(4))
            t = DateTime.Now
            ' A fixed pause with no byte check; the reply is judged only after it.
            Do While DateDiff(DateInterval.Second, t, DateTime.Now) < 1
                'esperar segundo
            Loop
            If Not (Puerto.ReadExisting() = "^") Then
                'No leyó la tarjeta durante primero escritura
                LanzarMensaje(Traduc(4963), False)
                ResetInterno()
                Return False
            End If
            ' Drops anything that arrived after the check, so the "@" replies start from an empty
            ' buffer.
            Puerto.ReadExisting()
            Puerto.Write("@")
            t = DateTime.Now
            ' Each pass consumes the whole buffer. Only a read that returns exactly "^" ends the
            ' wait, so "^^" read together does not count.
            Do While Puerto.ReadExisting() <> "^"
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 1 Then
                    LanzarMensaje(Traduc(4966), False)
                    ResetInterno()
                    Return False
                End If
            Loop
            t = DateTime.Now
            ' The second "^" gets up to 5 s, against 1 s for the first.
            Do While Puerto.ReadExisting() <> "^"
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 5 Then
                    LanzarMensaje(Traduc(4966), False)
                    ResetInterno()
                    Return False
                End If
            Loop
            ' The success path also resets, so every write leaves the device in the same state.
            ResetInterno()
            Return True
        End Function
        ''' <summary>
        ''' Same DEL-and-drain as ResetGrabadoraProceso, for the failure paths.
        ''' </summary>
        Private Sub ResetInterno()
            'Reset 
            Puerto.Write(Chr(127))
            Puerto.ReadExisting()
        End Sub
        ''' <summary>
        ''' A timeout only shows a message and returns; the caller carries on regardless.
        ''' </summary>
        Private Sub ApagarLed()
            Puerto.Write(")")
            Dim t As DateTime = DateTime.Now
            Do While Puerto.BytesToRead = 0
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 1 Then
                    LanzarMensaje(Traduc(4968), False)
                    Exit Sub
                End If
            Loop
            Puerto.ReadExisting()
        End Sub
        Private Sub EncenderLed()
            Puerto.Write("(")
            Dim t As DateTime = DateTime.Now
            Do While Puerto.BytesToRead = 0
                If DateDiff(DateInterval.Second, t, DateTime.Now) > 1 Then
                    LanzarMensaje(Traduc(4969), False)
                    Exit Sub
                End If
            Loop
            Puerto.ReadExisting()
        End Sub
    End Class

    ''' <summary>
    ''' Serial line at 9600 baud, 8N1, with RTS/CTS flow control.
    ''' </summary>
    Protected Class Grabadora630
        Inherits HAL_Grabadoras
        Public Sub New()
            MyBase.New()
        End Sub
        Public Overrides Sub Configurar(ByVal sCom As String)
            Try
                Puerto.PortName = sCom 'e.g. "Com1"
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = Parity.None
                Puerto.StopBits = StopBits.One
                Puerto.Handshake = Handshake.RequestToSend      'El GUTS usa RTS/CTS

            Catch ex As Exception
                LanzarMensaje(Traduc(4962) + " " + vbCrLf + ex.Message, True)
            End Try
        End Sub
        ''' <summary>
        ''' Chr(37) is "%", so Valor 123 is framed as STX "W%123?" ETX. The reply passes when it is
        ''' non-empty, not "ERROR" and contains the value's text. InStr finds an empty string in any
        ''' non-empty text, so an empty value always passes that check.
        ''' </summary>
        Public Overrides Function GrabarTarjetaProceso(ByVal Valor As Object) As Boolean
            Dim sPista As String = Chr(2) & "W" & Chr(37) & CStr(Valor)
            Dim Comando As String = sPista & "?" & Chr(3)
            Puerto.Write(Comando)
            Dim ss As String = MensajeGrabadora()
            If (ss = "") Then
                LanzarMensaje(Traduc(4963), False)
                Return False
            End If
            If (ss = "ERROR") Then
                LanzarMensaje(Traduc(4963), False)
                Return False
            End If
            If InStr(ss, CStr(Valor)) = 0 Then
                LanzarMensaje(Traduc(4965), False)
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Always False for this model. This class overrides neither InicializarTarjetaProceso nor
        ''' ResetGrabadoraProceso.
        ''' </summary>
        Public Overrides Function TieneInicializacion() As Boolean
            Return False
        End Function
        Public Overrides Function TieneReset() As Boolean
            Return False
        End Function
    End Class

    ''' <summary>
    ''' Same line settings as the MSE612, with no handshake.
    ''' </summary>
    Protected Class Grabadora630T
        Inherits HAL_Grabadoras
        Public Sub New()
            MyBase.New()
        End Sub
        Public Overrides Sub Configurar(ByVal sCom As String)
            Try
                Puerto.PortName = sCom 'e.g. "Com1"
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = Parity.None
                Puerto.StopBits = StopBits.One
                Puerto.Handshake = Handshake.None

            Catch ex As Exception
                LanzarMensaje(Traduc(4962) + " " + vbCrLf + ex.Message, True)
            End Try
        End Sub
        ''' <summary>
        ''' Writes DEL without reading anything back.
        ''' </summary>
        Public Overrides Function ResetGrabadoraProceso() As Boolean
            'Reset 
            Puerto.Write(Chr(127))
            Return True
        End Function
        Public Overrides Function GrabarTarjetaProceso(ByVal Valor As Object) As Boolean
            ' Unlike the 630 frame, this one has no "W" and adds Chr(1) after ETX. The reply
            ' checks are identical to the 630's.
            Dim Comando As String = Chr(2) & "%" & CStr(Valor) & "?" & Chr(3) & Chr(1)
            Puerto.Write(Comando)
            Dim ss As String = MensajeGrabadora()
            If (ss = "") Then
                LanzarMensaje(Traduc(4963), False)
                Return False
            End If
            If (ss = "ERROR") Then
                LanzarMensaje(Traduc(4963), False)
                Return False
            End If
            If InStr(ss, CStr(Valor)) = 0 Then
                LanzarMensaje(Traduc(4965), False)
                Return False
            End If
            Return True
        End Function
    End Class

#End Region

End Class
