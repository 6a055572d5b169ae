' Base class for card writers driven through a serial port. Each public operation (reset,
' initialize, write) opens the port, runs an overridable hook, closes the port and returns the
' hook's result. Subclasses replace the hooks, and the base versions of those three hooks return
' False. Errors while opening the port become translated messages that are raised through the
' Mensaje event and logged. MensajeGrabadora gives the hooks a timed read of the device's reply.
Imports System.IO
Imports System.IO.Ports 'SerialPort
Imports System.Management
Imports Traducs.Traducs

Public Class HAL_Grabadoras

    ''' <summary>
    ''' A single port per instance, opened and closed around every operation; an empty PortName
    ''' makes DispositivoInicializar refuse before trying to open.
    ''' </summary>
    Protected WithEvents Puerto As New SerialPort

    Public Overridable Sub Configurar(ByVal sCom As String)
    End Sub


#Region "Functions"

    ''' <summary>
    ''' The *Proceso hooks run only while the port is open; left un-overridden, they make the
    ''' matching public operation report failure.
    ''' </summary>
    Public Overridable Function ResetGrabadoraProceso() As Boolean
        Return False
    End Function
    Public Overridable Function InicializarTarjetaProceso() As Boolean
        Return False
    End Function
    Public Overridable Function GrabarTarjetaProceso(ByVal Valor As Object) As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Capability flags that callers can query; the base class reports both reset and
    ''' initialization as supported.
    ''' </summary>
    Public Overridable Function TieneReset() As Boolean
        Return True
    End Function
    Public Overridable Function TieneInicializacion() As Boolean
        Return True
    End Function
    Public Overridable Function EsImpresora() As Boolean
        Return False
    End Function

    Protected Overridable Function DispositivoInicializar() As Boolean
        'Si no se ha definido el puerto, se controla aquí para engañar a quien llama
        If Puerto.PortName = "" Then Return False
        If Not PuertoAbrir() Then Return False
        Return True
    End Function
    Protected Overridable Sub DispositivoFinalizar()
        PuertoCerrar()
    End Sub
    ''' <summary>
    ''' Once the port has opened, it is closed again even when the hook returns False.
    ''' </summary>
    Public Function ResetGrabadora() As Boolean
        If Not DispositivoInicializar() Then Return False
        Dim ret As Boolean = ResetGrabadoraProceso()
        DispositivoFinalizar()
        Return ret
    End Function
    Public Function InicializarTarjeta() As Boolean
        If Not DispositivoInicializar() Then Return False
        Dim ret As Boolean = InicializarTarjetaProceso()
        DispositivoFinalizar()
        Return ret
    End Function

    Public Function GrabarTarjeta(ByVal Valor As Object) As Boolean
        If Not DispositivoInicializar() Then Return False
        Dim ret As Boolean = GrabarTarjetaProceso(Valor)
        DispositivoFinalizar()
        Return ret

    End Function

    ''' <summary>
    ''' Open failures never propagate: each exception type gets its own translated text. The result
    ''' comes from IsOpen, so a port that is already open counts as success.
    ''' </summary>
    Protected Function PuertoAbrir() As Boolean

        If Not Puerto.IsOpen Then
            Try
                Puerto.Open()
            Catch ex1 As IOException
                LanzarMensaje(Traduc(4970) + " " + vbCrLf + ex1.Message, True)
            Catch ex2 As UnauthorizedAccessException
                LanzarMensaje(Traduc(4971) + " " + vbCrLf + ex2.Message, True)
            Catch ex As Exception
                LanzarMensaje(Traduc(4972) + " " + vbCrLf + ex.Message, True)
            End Try
        End If
        Return Puerto.IsOpen
    End Function
    Protected Sub PuertoCerrar()
        If Puerto.IsOpen Then
            ' Unread device bytes are discarded before closing, so they do not outlive the
            ' session.
            Puerto.DiscardInBuffer()
            Puerto.Close()
        End If
    End Sub

#End Region

#Region "Mensajes"

    Public Event Mensaje(ByVal s As String)
    ''' <summary>
    ''' HazLog also appends the text to zLogPerifericos; PuertoAbrir passes True for its errors.
    ''' </summary>
    Protected Sub LanzarMensaje(s As String, Optional HazLog As Boolean = False)
        RaiseEvent Mensaje(s)
        If HazLog Then zLogPerifericos.Add(s)
    End Sub

    'Lee el mensaje dando un take si lo hubiera y si no hay devuelve "ERROR"
    Protected Function MensajeGrabadora() As String
        ' Busy-waits about 10 s for the first byte and returns "ERROR" if none arrives; once data
        ' appears, it waits roughly 2 s more for the rest. For example, a reply starting at 3 s is
        ' read at about 5 s.
        Dim mRet As String = "ERROR"
        Dim t As DateTime = DateTime.Now
        Do While Puerto.BytesToRead = 0
            If DateDiff(DateInterval.Second, t, DateTime.Now) > 10 Then
                Return mRet
            End If
        Loop
        t = DateTime.Now
        Do While DateDiff(DateInterval.Second, t, DateTime.Now) < 2
            'Dormimos y dejamos que pase el tiempo
        Loop
        mRet = Puerto.ReadExisting
        Return mRet
    End Function

#End Region

End Class
