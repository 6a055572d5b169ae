''' <summary>
''' Balanza conectada al equipo mediante un puerto serie
''' </summary>
Public Class HAL_BalanzaSerie
    Inherits HAL_Balanza

    Protected WithEvents Puerto As New IO.Ports.SerialPort

    Public Sub New()
        mBalanzaActiva = True
    End Sub

    Protected Overrides Function DispositivoInicializar() As Boolean
        mPesoLeido = 0
        Return If(Puerto.PortName = "", False, If(Not PuertoAbrir(), False, True))
    End Function

    Protected Overrides Sub DispositivoFinalizar()
        PuertoCerrar()
    End Sub

    Protected Function PuertoAbrir() As Boolean
        If Not Puerto.IsOpen Then
            Try
                Puerto.Open()
            Catch ex As IO.IOException
                LanzarMensaje(Traducs.Traducs.Traduc(3886) & vbNewLine & ex.Message, True)    'No existe el puerto indicado, por favor indique un puerto existente. 
            Catch ex As UnauthorizedAccessException
                LanzarMensaje(Traducs.Traducs.Traduc(3887) & vbNewLine & ex.Message, True)    'El puerto se encuentra abierto, por favor ciérrelo. 
            Catch ex As Exception
                LanzarMensaje(Traducs.Traducs.Traduc(3888) & vbNewLine & ex.Message, True)    'Error al abrir el puerto de comunicaciones. 
            End Try
        End If
        Return Puerto.IsOpen
    End Function

    Protected Sub PuertoCerrar()
        If Puerto.IsOpen Then
            Puerto.DiscardInBuffer()
            Puerto.Close()
        End If
    End Sub

    Protected Function EsperarARecibir(nBytes As Integer, nSeg As Integer) As Boolean
        Dim Inicio As DateTime = Date.Now
        If Not Puerto.IsOpen Then
            LanzarMensaje(Traducs.Traducs.Traduc(3889), True)    'El puerto se encuentra cerrado, no puede esperar a recibir datos en un puerto cerrado. 
            Return False
        End If
        While Puerto.BytesToRead <> nBytes
            If DateDiff(DateInterval.Second, Inicio, DateTime.Now) > nSeg Then
                LanzarMensaje(Traducs.Traducs.Traduc(3890), True)    'No se han recibido datos de la balanza, compruebe el puerto de conexión. 
                Return False
            End If
        End While
        Return True
    End Function

    Protected Function EsperarARecibirVariable(nBytes As Integer, nSeg As Integer) As Boolean
        Dim Inicio As DateTime = Date.Now
        If Not Puerto.IsOpen Then
            LanzarMensaje(Traducs.Traducs.Traduc(3889), True)    'El puerto se encuentra cerrado, no puede esperar a recibir datos en un puerto cerrado. 
            Return False
        End If
        While Puerto.BytesToRead < nBytes
            If DateDiff(DateInterval.Second, Inicio, DateTime.Now) > nSeg Then
                LanzarMensaje(Traducs.Traducs.Traduc(3890), True)    'No se han recibido datos de la balanza, compruebe el puerto de conexión. 
                Return False
            End If
        End While
        Return True
    End Function
End Class
