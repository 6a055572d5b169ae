' Drives a proximity bracelet reader that exchanges text lines over a serial port: it sends
' CMD_OC_ON on activation and CMD_OC_OFF before closing, and accepts EVT_OC_READ_ lines only when
' their nibble-swapped additive checksum matches. Input arrives through the base class
' HastaVersion27 path. Accepted keys pass an echo filter before LanzarPulseraLeida is raised.
Option Strict On
Option Explicit On

Public Class HAL_PulserasProximidadGalvonia
    Inherits HAL_PulserasProximidad


    Protected mHardwareActivado As Boolean

    Protected mUltimaLecturaCorrectaInstante As DateTime
    Protected mUltimaLecturaCorrectaKey As String = ""

    Sub New()
        MyBase.New()
        'la informacion la recibe en el evento dataready
        ModoCompatibilidad = TipoCompilacion.HastaVersion27
    End Sub


    ''' <summary>
    ''' Runs at the end of the base Configurar, so these fixed values override everything configured
    ''' except the port name.
    ''' </summary>
    Protected Overrides Sub ConfiguracionSerieEspecifica()

        Puerto.BaudRate = 115200
        Puerto.DataBits = 8
        Puerto.Handshake = IO.Ports.Handshake.None
        Puerto.Parity = IO.Ports.Parity.None
        Puerto.StopBits = IO.Ports.StopBits.One

        Puerto.RtsEnable = True
        Puerto.ReadTimeout = 500
        Puerto.WriteTimeout = 500

        Puerto.Encoding = System.Text.Encoding.ASCII
        ' The HastaVersion27 reader strips this LF, so the reply arrives as the exact text
        ' "ACK_CMD_OC_ON" that LecturaCorrecta compares.
        mCaracterNuevaLinea = Chr(10)
        Puerto.NewLine = mCaracterNuevaLinea.ToString

    End Sub

    Protected Overrides Function ActivarInterno() As Boolean


        If Not mConfiguradaOK Then Return False

        Dim bOK As Boolean = PuertoAbrir()

        If bOK Then
            Puerto.DtrEnable = True
            mHardwareActivado = False

            zEscribeLinea("CMD_OC_ON")

        Else
            zLogPerifericos.Add("PULSERAS PROXIMIDAD GALVONIA - IMPOSIBLE ABRIR EL PUERTO")
        End If

        ' Success is returned without waiting for the ACK.
        mHardwareActivado = mHardwareActivado AndAlso bOK

        Return bOK

    End Function
    Protected Overrides Sub DesactivarInterno()
        If mConfiguradaOK Then
            zEscribeLinea("CMD_OC_OFF")

            PuertoCerrar()
        End If

    End Sub

    Protected Overrides Sub LecturaCorrecta(LecturaOK As String)
        If LecturaOK = "ACK_CMD_OC_ON" Then
            'respuesta encendiendo
            mHardwareActivado = True
        ElseIf LecturaOK.StartsWith("EVT_OC_READ_") AndAlso LecturaOK.Length >= 25 Then
            'respuesta de pulsera
            'EVT_OC_READ_000001214AFCB3


            'Comprobamos el checksum
            Dim sNumero As String = LecturaOK.Substring(12, 10)
            ' The key sits at positions 12–21, position 22 is skipped and the checksum is at
            ' 23–24; the length test of 25 keeps both Substring calls in range.
            Dim sChk As String = LecturaOK.Substring(23, 2)
            If zChecksum(sNumero) = sChk Then
                'enviamos datos
                zLanzarPulseraLeidaSinEco(sNumero)
            End If


        End If

    End Sub

    Private Sub zLanzarPulseraLeidaSinEco(sKeyNumber As String)
        'en este caso deberanios quitar el eco
        'comparamos con el ultimo, si la misma y mas de 1 segundo lo reenviamos, sinoi no
        Dim ahora As DateTime = DateTime.Now
        ' The first read compares against DateTime.MinValue, so it always passes.
        Dim Dif As TimeSpan = ahora.Subtract(mUltimaLecturaCorrectaInstante)

        If sKeyNumber <> mUltimaLecturaCorrectaKey OrElse Dif.TotalMilliseconds > 750 Then
            LanzarPulseraLeida(sKeyNumber)
        End If

        ' This is updated even when a read is suppressed, so a key repeated every 500 ms stays
        ' dropped until a gap of more than 750 ms.
        mUltimaLecturaCorrectaInstante = ahora
        mUltimaLecturaCorrectaKey = sKeyNumber

    End Sub

    Protected Sub zEscribeLinea(sLinea As String)
        Try
            Puerto.WriteLine(sLinea)
        Catch ex As Exception
            zLogPerifericos.Add("PULSERAS PROXIMIDAD GALVONIA - ERROR AL ESCRIBIR: " + sLinea)
        End Try

    End Sub


    ''' <summary>
    ''' Sums the hex byte pairs modulo 256 and swaps the two hex digits: "000001214A" gives
    ''' 00+00+01+21+4A = 0x6C, which is returned as "C6".
    ''' </summary>
    Private Function zChecksum(sKeyNumber As String) As String
        Dim sCRC As String = ""
        Dim Rot As Integer
        Dim Sum As Integer
        Dim nChar As Byte
        Dim Suma As Byte

        For Rot = 0 To (sKeyNumber.Length \ 2) - 1
            nChar = Byte.Parse(sKeyNumber.Substring(Rot * 2, 2), Globalization.NumberStyles.HexNumber)
            Sum += nChar
        Next

        Suma = CByte(Sum Mod 256)

        sCRC = String.Format("{0:X2}", Suma)
        sCRC = sCRC.Substring(1, 1) + sCRC.Substring(0, 1)

        Return sCRC
    End Function

End Class
