' Base serial reader for proximity bracelets: it configures a SerialPort from a data row, from
' numeric codes or from direct values, opens and closes it, and turns bytes arriving in
' DataReceived into bracelet keys raised through LanzarPulseraLeida. Each instance picks one of
' three parsers from ModoCompatibilidad: a line parser that passes the whole cleaned buffer, the
' same parser truncating to 10 characters, or a pattern filter built from the shared ListaPatrones
' into PatronLectura objects. The buffer persists between events, so frames split across reads are
' joined. Subclasses tailor port settings and the handling of each reading through
' ConfiguracionSerieEspecifica and LecturaCorrecta.
Option Strict On
Option Explicit On

Imports Traducs.Traducs

Public Class HAL_PulserasProximidad
    Inherits HAL_Pulseras

    Public Enum TipoCompilacion
        HastaVersion27
        ApartirVersion28_directo
        ApartirVersion28_filtro
    End Enum

    ''' <summary>
    ''' Shared default read by each new instance's ModoCompatibilidad field, so changing it only
    ''' affects instances created afterwards.
    ''' </summary>
    Public Shared Compilacion As TipoCompilacion = TipoCompilacion.ApartirVersion28_filtro

    Protected WithEvents Puerto As New System.IO.Ports.SerialPort

    ''' <summary>
    ''' Accumulates text across DataReceived events until a parser consumes it; every successful
    ''' read or discard empties it.
    ''' </summary>
    Protected BufferDatosRecibidos As String
    Protected mConfiguradaOK As Boolean
    ''' <summary>
    ''' Character whose arrival completes a line in the two non-filter parsers; it is CR by default
    ''' and is not stripped, so HastaVersion27 readings keep it.
    ''' </summary>
    Protected mCaracterNuevaLinea As Char = Chr(13)

    'listas de patrones que utilizaremos ami efectos
    Public Shared ListaPatrones As List(Of String)
    ''' <summary>
    ''' Per-instance compiled copy of ListaPatrones, taken at construction.
    ''' </summary>
    Private ListaInterna As List(Of PatronLectura)
    Private MaxLogitudPatron As Integer
    ''' <summary>
    ''' Buffer length at which the filter parser gives up and discards: twice the longest pattern,
    ''' so 32 with the default list, whose longest patterns span 16 characters.
    ''' </summary>
    Private MaxLogitudDescarte As Integer

    ''' <summary>
    ''' introducido asi por compatibilidad con el HAL de ordeman. Se puede inicizalizar a una u otra
    ''' </summary>
    ''' <remarks></remarks>
    Protected ModoCompatibilidad As TipoCompilacion = Compilacion

    Sub New()
        MyBase.New()

        'proporcionamos informacion especifica sobre los datos recibidos
        '1-sin procesado de patrones 
        '2- procesado añadiendo "D"

        If ListaPatrones Is Nothing Then ListaPatrones = New List(Of String)
        ' Defaults are added only when the shared list is empty, so a list filled beforehand
        ' replaces them entirely; order matters because Filtrar returns the first pattern that
        ' matches.
        If ListaPatrones.Count = 0 Then
            ListaPatrones.Add("2 D10 C2 13 10 3")
            ListaPatrones.Add("2 D10 13 10")
            ListaPatrones.Add("35 D10 C1 13")

            ListaPatrones.Add("2 D8 13 3")
            ListaPatrones.Add("D10 13")
            ListaPatrones.Add("D8 13 10")
            ListaPatrones.Add("D14 13 10")
        End If

        ListaInterna = New List(Of PatronLectura)
        ' anniadimos todos los elementos a la lista,en versiones anterior se utiizlizaba s29o la posicion 1
        For Each s As String In ListaPatrones
            Dim pl As New PatronLectura(s)
            ListaInterna.Add(pl)
            'nos guardaos la longitud maxima para comprobar q no se llena el buffer
            If pl.LongitudTotal > MaxLogitudPatron Then MaxLogitudPatron = pl.LongitudTotal
        Next
        MaxLogitudDescarte = MaxLogitudPatron * 2
    End Sub

    ''' <summary>
    ''' Tries patterns in list order and returns the data of the first match, or an empty string
    ''' meaning no match.
    ''' </summary>
    Public Function Filtrar(sIn As String) As String
        For Each pl In ListaInterna
            Dim sOut As String = pl.Filtrar(sIn)
            If sOut <> "" Then
                Return sOut
            End If
        Next
        'ninguna coincidencia
        Return ""
    End Function

    Protected Overrides Function ActivarInterno() As Boolean
        If Not mConfiguradaOK Then
            Return False
        End If

        Return PuertoAbrir()
    End Function

    Protected Overrides Sub DesactivarInterno()
        If mConfiguradaOK Then
            PuertoCerrar()
        End If

        Return
    End Sub

    ''' <summary>
    ''' Column values that are missing or not convertible to Integer throw here and leave the reader
    ''' unconfigured with a translated message; otherwise the numeric-code overload decides the
    ''' result.
    ''' </summary>
    Public Function Configurar(drPulsera As DataRow) As Boolean
        Try
            Dim NumPuerto As Integer = CType(drPulsera("Num_Puerto"), Integer)
            Dim Baudios As Integer = CType(drPulsera("Velocidad_Transmision"), Integer)
            Dim NumBits As Integer = CType(drPulsera("Num_Bits"), Integer)
            Dim Paridad As Integer = CType(drPulsera("Paridad"), Integer)
            Dim NumBitsParo As Integer = CType(drPulsera("Num_Bits_Paro"), Integer)

            Configurar(NumPuerto, Baudios, NumBits, Paridad, NumBitsParo)
        Catch ex As Exception
            mConfiguradaOK = False
            LanzarMensaje(Traduc(5141) + " " + vbCrLf + ex.Message, True)
        End Try

        Return mConfiguradaOK
    End Function

    ''' <summary>
    ''' Translates 1-based configuration codes into SerialPort values, for example BaudRate 6 →
    ''' 9600, DataBits 5 → 8, Parity 2 → None, StopBits 3 → Two. A code outside a table leaves the
    ''' local at 0; SerialPort rejects 0 for baud rate and stop bits (StopBits.None), so
    ''' configuration fails, while parity 0 means None.
    ''' </summary>
    Public Function Configurar(nCom As Integer, BaudRate As Integer, DataBits As Integer, Parity As Integer, StopBits As Integer) As Boolean
        Dim sCom As String
        Dim Par As System.IO.Ports.Parity
        Dim Bit As System.IO.Ports.StopBits
        Dim NumBaud As Integer
        Dim DatBits As Integer

        sCom = "COM" + CStr(nCom)
        If Parity = 1 Then Par = System.IO.Ports.Parity.Even
        If Parity = 2 Then Par = System.IO.Ports.Parity.None
        If Parity = 3 Then Par = System.IO.Ports.Parity.Odd
        If Parity = 4 Then Par = System.IO.Ports.Parity.Space
        If Parity = 5 Then Par = System.IO.Ports.Parity.Mark
        If StopBits = 1 Then Bit = System.IO.Ports.StopBits.One
        If StopBits = 2 Then Bit = System.IO.Ports.StopBits.OnePointFive
        If StopBits = 3 Then Bit = System.IO.Ports.StopBits.Two
        If BaudRate = 1 Then NumBaud = 110
        If BaudRate = 2 Then NumBaud = 300
        If BaudRate = 3 Then NumBaud = 1200
        If BaudRate = 4 Then NumBaud = 2400
        If BaudRate = 5 Then NumBaud = 4800
        If BaudRate = 6 Then NumBaud = 9600
        If BaudRate = 7 Then NumBaud = 19200
        If BaudRate = 8 Then NumBaud = 38400
        If BaudRate = 9 Then NumBaud = 57600
        If BaudRate = 10 Then NumBaud = 115200
        If BaudRate = 11 Then NumBaud = 230400
        If BaudRate = 12 Then NumBaud = 460800
        If BaudRate = 13 Then NumBaud = 921600
        If DataBits = 1 Then DatBits = 4
        If DataBits = 2 Then DatBits = 5
        If DataBits = 3 Then DatBits = 6
        If DataBits = 4 Then DatBits = 7
        If DataBits = 5 Then DatBits = 8

        Configurar(sCom, NumBaud, DatBits, Par, Bit)

        Return mConfiguradaOK
    End Function

    Public Function Configurar(sCom As String, BaudRate As Integer, DataBits As Integer, Parity As System.IO.Ports.Parity, StopBits As System.IO.Ports.StopBits) As Boolean

        Try
            Puerto.PortName = sCom
            Puerto.BaudRate = BaudRate
            Puerto.DataBits = DataBits
            Puerto.Parity = Parity
            Puerto.StopBits = StopBits
            ' XOnXOff is only the default; ConfiguracionSerieEspecifica runs next and may replace
            ' this and any other value set above.
            Puerto.Handshake = IO.Ports.Handshake.XOnXOff

            ConfiguracionSerieEspecifica()

            ' Only reached when no setter threw; an invalid value, or a port name change while the
            ' port is open, lands in the Catch.
            mConfiguradaOK = True
        Catch ex As Exception
            mConfiguradaOK = False
            LanzarMensaje(Traduc(5141) + " " + vbCrLf + ex.Message, True)
        End Try

        Return mConfiguradaOK
    End Function
    Protected Overridable Sub ConfiguracionSerieEspecifica()

    End Sub
    Public Function ConfiguradaOK() As Boolean
        Return mConfiguradaOK
    End Function

    ''' <summary>
    ''' Returns whether the port ends up open, so calling it on an already open port still returns
    ''' True after reporting message 5149.
    ''' </summary>
    Protected Function PuertoAbrir() As Boolean
        If Not mConfiguradaOK Then
            mErrorActivacion = Traduc(5142)
            LanzarMensaje(mErrorActivacion, True)
            Return False
        End If


        ' curramos un poco 
        Dim test As Integer

        'Me especificaron que esperara mientras exista alguiene desactiviando
        While mCierreIndirecto
            Application.DoEvents()
            Threading.Thread.Sleep(100)
            test += 1
            ' Waits while mCierreIndirecto is set, pumping UI messages every 100 ms; after 101
            ' passes, about 10 seconds, it gives up without touching the port.
            If test > 100 Then
                mErrorActivacion = Traduc(5143)
                LanzarMensaje(mErrorActivacion, True)
                Return False
            End If
        End While

        ' Cleared before the attempt so a successful open leaves no stale error; each failure type
        ' gets its own translated message, but none rethrows.
        mErrorActivacion = ""
        If Not Puerto.IsOpen Then
            Try
                Puerto.Open()
            Catch ex As System.IO.IOException
                mErrorActivacion = Traduc(5145) + " " + vbCrLf + ex.Message
                LanzarMensaje(mErrorActivacion, True)
            Catch ex As UnauthorizedAccessException
                mErrorActivacion = Traduc(5146) + " " + vbCrLf + ex.Message
                LanzarMensaje(mErrorActivacion, True)
            Catch ex As Exception
                mErrorActivacion = Traduc(5148) + " " + vbCrLf + ex.Message
                LanzarMensaje(mErrorActivacion, True)
            End Try
        Else
            mErrorActivacion = Traduc(5149)
            LanzarMensaje(mErrorActivacion, True)
        End If

        Return Puerto.IsOpen
    End Function

    Protected Sub PuertoCerrar()
        ' Does nothing when the port is unconfigured or already closed, so it can be called
        ' repeatedly.
        If mConfiguradaOK Then
            If Puerto.IsOpen Then
                Puerto.DiscardInBuffer()
                Puerto.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' SerialPort raises this on a worker thread, not the UI thread; mEstoyEnEvento marks the span
    ''' in which parsing runs, and any exception from parsing or from a subclass's LecturaCorrecta
    ''' is logged instead of escaping the event.
    ''' </summary>
    Private Sub Puerto_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles Puerto.DataReceived

        mEstoyEnEvento = True

        Try
            ProcesarDatosLeidos()

            ComprobarCierreIndirecto()
        Catch ex As Exception
            zLogPerifericos.Add("PULSERA DE PROXIMIDAD - ERROR EN DATARECEIVED: " + ex.Message)
        End Try

        mEstoyEnEvento = False
    End Sub

    Private Sub ProcesarDatosLeidos()
        Select Case ModoCompatibilidad
            Case TipoCompilacion.HastaVersion27
                ProcesarDatosLeidosHastaVersion27()
            Case TipoCompilacion.ApartirVersion28_directo
                ProcesarDatosLeidosAPartirV28_Directo()
            Case TipoCompilacion.ApartirVersion28_filtro
                ProcesarDatosLeidosAPartirV28_Filtro()
        End Select
    End Sub

    Private Sub ProcesarDatosLeidosHastaVersion27()
        'Vaina del Kore 300/356 o similar

        If BufferDatosRecibidos Is Nothing Then BufferDatosRecibidos = ""
        BufferDatosRecibidos &= sPuertoLeer()

        'Y comprobamos que esten 
        If (BufferDatosRecibidos.IndexOf(mCaracterNuevaLinea) > -1) Then
            'si esta
            BufferDatosRecibidos = Replace(Replace(Replace(Replace(BufferDatosRecibidos, Chr(2), ""), Chr(3), ""), Chr(10), ""), Chr(27), "") 'eliminamos los stx/etx etc
            'separamos la cadena entre los retornos
            Dim sLectura As String = BufferDatosRecibidos

            'y borramos el buffer
            BufferDatosRecibidos = ""

            ' Everything buffered is passed as one reading, including text after the line end, and
            ' bytes still queued in the port are discarded afterwards.
            LecturaCorrecta(sLectura)

            sPuertoDescartarBuffer()
        End If
    End Sub

    Private Sub ProcesarDatosLeidosAPartirV28_Directo()
        'Vaina del Kore 300/356 o similar

        If BufferDatosRecibidos Is Nothing Then BufferDatosRecibidos = ""
        BufferDatosRecibidos &= sPuertoLeer()

        'Y comprobamos que esten 
        If (BufferDatosRecibidos.IndexOf(mCaracterNuevaLinea) > -1) Then
            'si esta
            BufferDatosRecibidos = Replace(Replace(Replace(Replace(Replace(BufferDatosRecibidos, Chr(2), ""), Chr(3), ""), Chr(10), ""), Chr(27), ""), "#", "") 'eliminamos los stx/etx etc
            'separamos la cadena entre los retornos
            Dim sLectura As String = BufferDatosRecibidos

            'ver arriba
            If sLectura.Length > 10 Then
                ' Keeps the first 10 characters after stripping, so "#0001234567" + CR becomes
                ' "0001234567".
                sLectura = sLectura.Substring(0, 10)
            End If

            'y borramos el buffer
            BufferDatosRecibidos = ""

            LecturaCorrecta(sLectura)

            sPuertoDescartarBuffer()
        End If
    End Sub

    Private Sub ProcesarDatosLeidosAPartirV28_Filtro()
        'Nueva vaina del Kore 300 , vaina aproximada, deberia haber un patron de lectura que facilite esto
        'En principio lee "2 D10 13 10" -->   
        '2 inicio de texto
        'D10 SON LOS DATOS Q NOS INTERESAN 
        'D13 CARACTER RETORNO DE CARRO
        'D10 CARACTER SALTO DE LINEA

        If BufferDatosRecibidos Is Nothing Then BufferDatosRecibidos = ""
        BufferDatosRecibidos &= sPuertoLeer()

        'filtramos, si algun patron pilla
        Dim sSalida As String = Filtrar(BufferDatosRecibidos)
        ' The whole accumulated buffer is searched, so a frame can complete over several events;
        ' on a match everything buffered, including any trailing text, is dropped.
        If sSalida <> "" Then
            LecturaCorrecta(sSalida)
            BufferDatosRecibidos = ""
            sPuertoDescartarBuffer()
        Else
            ' With no match the buffer grows until it reaches MaxLogitudDescarte; it is then
            ' emptied and reported as message 22601 followed by the discarded text.
            If BufferDatosRecibidos.Length >= MaxLogitudDescarte Then
                Dim sDescartados As String = BufferDatosRecibidos
                'vaciamos
                BufferDatosRecibidos = ""
                sPuertoDescartarBuffer()
                LanzarMensaje(Traduc(22601) + sDescartados, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' ReadExisting returns whatever the driver holds, decoded with the port's Encoding; an error
    ''' is logged and treated as no data.
    ''' </summary>
    Private Function sPuertoLeer() As String
        Try
            Return Puerto.ReadExisting
        Catch ex As Exception
            zLogPerifericos.Add("PULSERA DE PROXIMIDAD - ERROR AL RECIBIR DATOS: " + ex.Message)
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Clears both the text buffer and the driver's input queue; errors, such as the port closing
    ''' meanwhile, are ignored.
    ''' </summary>
    Private Sub sPuertoDescartarBuffer()
        Try
            BufferDatosRecibidos = ""
            If Puerto.IsOpen Then
                Puerto.DiscardInBuffer()
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The default hands the reading straight to LanzarPulseraLeida; subclasses override it to
    ''' interpret protocol replies.
    ''' </summary>
    Protected Overridable Sub LecturaCorrecta(LecturaOK As String)
        LanzarPulseraLeida(LecturaOK)
    End Sub
    ''' <summary>
    ''' Compiled form of one pattern string: literals before the data field form PatronInicio,
    ''' literals after it form PatronFinal, and LongitudTotal counts every character the frame
    ''' spans. For example, "2 D10 C2 13 10 3" gives PatronInicio = STX, DatosInicio 1, DatosLength
    ''' 10, PatronFinal = CR LF ETX and LongitudTotal 16.
    ''' </summary>
    Public Class PatronLectura
        Public LongitudTotal As Integer
        Private PatronInicio As String = ""
        Private PatronFinal As String = ""
        Private DatosInicio As Integer
        Private DatosLength As Integer

        Private IgnorarHashSet As New HashSet(Of Char)
        Private IgnorarSplitChar() As Char = Nothing

        ''' <summary>
        ''' Tokens are split on spaces or commas and upper-cased: Dn marks n data characters, Cn n
        ''' arbitrary characters, In a character code to ignore, and a bare number one literal
        ''' character code. Unparseable tokens are skipped. With several D tokens the last one sets
        ''' the data position, while all of them add to the length. Any exception is swallowed,
        ''' leaving a partial pattern.
        ''' </summary>
        Public Sub New(sPatronLectura As String)
            Dim valor As Integer
            Dim EntrandoDentroDeLosDatos As Boolean
            Try
                Dim sSegmentos As String() = sPatronLectura.ToUpper.Split({" ", ","}, StringSplitOptions.RemoveEmptyEntries)
                For Each s As String In sSegmentos
                    If s.StartsWith("D") Then
                        'Dato
                        valor = ValorNumerico(s.Substring(1), -1)
                        If valor <> -1 Then
                            DatosInicio = LongitudTotal
                            DatosLength = valor
                            LongitudTotal += valor
                            EntrandoDentroDeLosDatos = True
                        End If
                    ElseIf s.StartsWith("C") Then
                        'Cualquier valor
                        valor = ValorNumerico(s.Substring(1), -1)
                        If valor <> -1 Then
                            ' C tokens never join the literal strings, so they only widen the span
                            ' checked in FiltrarSinIgnorados.
                            LongitudTotal += valor
                        End If
                    ElseIf s.StartsWith("I") Then
                        'Ignorar
                        Dim valorIgnorar As Char = ValorChar(s.Substring(1), Convert.ToChar(0))
                        ' An unparseable code falls back to character 0, which is then ignored
                        ' like any other listed code.
                        If Not IgnorarHashSet.Contains(valorIgnorar) Then IgnorarHashSet.Add(valorIgnorar)
                    Else
                        'un numero/letra
                        valor = ValorNumerico(s, -1)
                        If valor <> -1 Then
                            LongitudTotal += 1
                            If EntrandoDentroDeLosDatos = False Then
                                PatronInicio &= Chr(valor)
                            Else
                                PatronFinal &= Chr(valor)
                            End If
                        End If
                    End If
                Next
                If IgnorarHashSet.Count > 0 Then
                    IgnorarSplitChar = IgnorarHashSet.ToArray
                End If
            Catch ex As Exception

            End Try
        End Sub

        Private Function ValorNumerico(sIn As String, ValorSiError As Integer) As Integer
            Dim valor As Integer
            Try
                valor = CInt(sIn)
            Catch ex As Exception
                valor = ValorSiError
            End Try
            Return valor
        End Function
        Private Function ValorChar(sIn As String, ValorSiError As Char) As Char
            Dim valor As Char
            Try
                valor = Convert.ToChar(CInt(sIn))
            Catch ex As Exception
                valor = ValorSiError
            End Try
            Return valor
        End Function

        ''' <summary>
        ''' With ignored characters, the input is cut into segments at those characters and each
        ''' segment is tested separately; the first match wins.
        ''' </summary>
        Public Function Filtrar(sIn As String) As String
            Try
                If IgnorarHashSet.Count = 0 Then Return FiltrarSinIgnorados(sIn)
                For Each s As String In CadenasDatosLimpias(sIn, IgnorarHashSet)
                    Dim sOut As String = FiltrarSinIgnorados(s)
                    If sOut <> "" Then Return sOut
                Next
                Return ""
            Catch ex As Exception
                Return ""
            End Try
        End Function
        Protected Function FiltrarSinIgnorados(sIn As String) As String
            ' A pattern without a D token never matches.
            If LongitudTotal = 0 OrElse DatosLength = 0 Then Return ""
            If sIn.Length < LongitudTotal Then Return ""

            Try
                Dim posInicio As Integer
                Dim finInicio As Integer
                If PatronInicio <> "" Then
                    posInicio = sIn.IndexOf(PatronInicio)
                    finInicio = posInicio + PatronInicio.Length
                    If posInicio < 0 Then Return ""
                Else
                    posInicio = 0
                    finInicio = 0
                End If

                Dim posFin As Integer
                If PatronFinal <> "" Then
                    ' PatronFinal is searched only after PatronInicio, so the two cannot overlap.
                    Dim posFinal As Integer = sIn.IndexOf(PatronFinal, finInicio)
                    posFin = posFinal + PatronFinal.Length
                    If posFinal < 0 Then Return ""
                Else
                    posFin = sIn.Length
                End If

                ' Rejects frames with extra or missing characters: for "2 D10 C2 13 10 3" with STX
                ' at 0 and CR LF ETX found at 13, posFin is 16 and the data is Substring(1, 10).
                ' Without PatronInicio the frame must start at position 0, and without PatronFinal
                ' the whole buffer must be exactly one frame.
                If posFin - posInicio <> LongitudTotal Then Return ""
                Return sIn.Substring(posInicio + DatosInicio, DatosLength)
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ''' <summary>
        ''' Only text lying between two ignored characters is yielded; characters before the first
        ''' ignored one and after the last are never returned, and adjacent ignored characters yield
        ''' nothing.
        ''' </summary>
        Private Iterator Function CadenasDatosLimpias(sIn As String, Exclusion As HashSet(Of Char)) As IEnumerable(Of String)
            Dim sSalida As New System.Text.StringBuilder
            Dim LimpiandoDatos As Boolean

            For Each c As Char In sIn
                If Exclusion.Contains(c) Then
                    'separado. Si tengo datos, t toca comprobar si se ajustan al patron
                    LimpiandoDatos = True
                    If sSalida.Length > 0 Then
                        Yield sSalida.ToString
                        sSalida.Length = 0
                    End If
                Else
                    'seguimos limpiando
                    If LimpiandoDatos Then sSalida.Append(c)
                End If
            Next
        End Function
    End Class
End Class
