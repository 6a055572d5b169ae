Imports Traducs.Traducs

''' <summary>
''' Driver for a Dibal scale reached through the local ScaleConnector program over TCP. Every
''' operation is one '#'-framed request followed by one reply.
''' </summary>
Public Class HAL_BalanzaDibalScaleConnector : Inherits HAL_Balanza
    ''' <summary>
    ''' A single connection carries every command, and replies are matched to commands only by their
    ''' order.
    ''' </summary>
    Private sckScaleConnector As Net.Sockets.Socket
    Private sConnectorIP As String = "localhost"
    ''' <summary>
    ''' Used unless Ruta_Ipesa supplies a port.
    ''' </summary>
    Private sConnectorPort As Integer = 9090
    Private sConnectorPath As String = "C:\ScaleConnector\ScaleConnector.exe"

    ''' <summary>
    ''' Values as returned by #OG# for the labeler's optical head.
    ''' </summary>
    Public Enum OPTO_HEAD_CONF
        NOT_VALID = -1
        DISABLED = 0
        ONLY_GET_VALUE = 1
        REMOVE_PREV_LABEL = 2
        REMOVE_PREV_LABEL_AUTOCUT = 3
    End Enum

    Public Enum PRINTER_TYPE
        PRINTER = 0
        LABELER = 1
    End Enum

    ' COMMANDS
    Private Const OpenDevices = "#I#"
    ''' <summary>
    ''' Commands and replies use '#' as the field separator. Upper-case words inside a template are
    ''' placeholders that are filled with String.Replace before sending, so a placeholder word must
    ''' not appear elsewhere in its template.
    ''' </summary>
    Private Const CloseDevices = "#C#"
    ' -- Scale commands
    ' -------- Zero
    Private Const SendTare = "#TS#TARE#"
    Private Const RemoveTare = "#TR#"
    Private Const FixTare = "#TF#"
    Private Const TarePlate = "#TP#"
    Private Const GetTare = "#TG#"
    Private Const GetFixTare = "#TT#"
    Private Const GetTareType = "#TY#"
    ' -------- Weight
    Private Const ZeroScale = "#WZ#"
    Private Const GetWeight = "#WG#"
    Private Const GetLiveWeight = "#WL#"
    Private Const GetStable = "#WE#"
    Private Const WeightType = "#WW#"
    Private Const UnitType = "#WU#"
    Private Const SendWordUnit = "#WS#UNIT#"
    Private Const SendQuantity = "#WQ#QUANTITY#"
    Private Const GetWeightData = "#WD#"
    Private Const GetWeightAndData = "#WT#"
    Private Const TipoPeso = "#W#"
    Private Const TipoUnitario = "#U#"
    ' -------- Item
    Private Const SendPrice = "#IP#PRICE#"
    Private Const SendItemName = "#IN#NAME#"
    Private Const GetAmount = "#IA#"
    Private Const GetPrice = "#IG#"
    ''' <summary>
    ''' The fields must stay in this order: item type (#W# or #U#), price, tare or unit count,
    ''' hundred-gram indicator, name.
    ''' </summary>
    Private Const SendItem = "#IS#ITEM_TYPE#PRICE#TARE_QUANTITY#HUNDRED_GR_IND#ITEM_NAME#"
    Private Const RemoveItem = "#IR#"
    ' -------- Printer 
    Private Const PrintBmpPrinter = "#PB#FILE#"
    Private Const FeedPrinter = "#PF#MILIMETERS#"
    Private Const GenerateBMPPrinter = "#PG#PRINT_NO#PATH_XML#FORMAT_DOC#BMP_FILENAME#TICKET_STATUS#"
    Private Const GetPrinterInchesMessage = "#PI#"
    Private Const PrinterPaperCut = "#PC#"
    Private Const PrinterIsOptoCap = "#PO#"
    Private Const PrinterOptoValue = "#PV#"
    Private Const PrinterWaitLabelRemove = "#PW#T#"
    Private Const PrinterHealth = "#PH#"
    ' -------- Labeler
    Private Const PrintBmpLabeler = "#LP#FILE#"
    Private Const FeedLabeler = "#LF#MILIMETERS#"
    Private Const GenerateBMPLabeler = "#LG#PRINT_NO#PATH_XML#FORMAT_DOC#BMP_FILENAME#TICKET_STATUS#"
    Private Const GetLabelerInchesMessage = "#LI#"
    Private Const LabelerPaperCut = "#LC#"
    Private Const LabelerHealth = "#LH#"
    ' -------- CashDrawer
    Private Const OpenCashDrawer = "#CO#"
    Private Const GetCashdrawerState = "#CG#"
    Private Const CashDrawerHealth = "#CH#"
    ' DISPLAY
    Private Const LOCK_WINDOW_PARAMETERS = "#MP#P#S#"
    Private Const SHOW_MESSAGE_PC_DISPLAY = "#SM#M#S#"
    Private Const LockMessage = "#ML#MESSAGE#"
    Private Const UnlockMessage = "#MU#"
    Private Const HideWeightWindow = "#MH#"
    Private Const ShowWindowActions = "#SW#"
    ' CONFIG
    Private Const GetScaleName = "#SN#"
    Private Const GetWeightUnit = "#SU#"
    Private Const GetCurrency = "#SC#"
    Private Const GetCurrencyDecimals = "#SD#"
    Private Const GetOptoConf = "#OG#"
    Private Const GetOptoValue = "#OV#"
    Private Const GetOptoCapable = "#OC#"
    Private Const SetOptoConf = "#OS#VALUE#SAVE#"

    Private isOptoHeadCapableLP As Boolean = False
    Private isOptoHeadCapableTP As Boolean = False
    ''' <summary>
    ''' Stays NOT_VALID unless the labeler is opto-capable and its config was read.
    ''' </summary>
    Private optoHeadConfLP As OPTO_HEAD_CONF = OPTO_HEAD_CONF.NOT_VALID

    ' Estado impresoras
    Private _LabelerInches As Integer
    Private _PrinterInches As Integer
    Private _LabelerActiva As Boolean
    Private _PrinterActiva As Boolean

    Public ReadOnly Property LabelerInches As Integer
        Get
            Return _LabelerInches
        End Get
    End Property

    Public ReadOnly Property PrinterInches As Integer
        Get
            Return _PrinterInches
        End Get
    End Property

    Public ReadOnly Property LabelerActiva As Boolean
        Get
            Return _LabelerActiva
        End Get
    End Property

    Public ReadOnly Property PrinterActiva As Boolean
        Get
            Return _PrinterActiva
        End Get
    End Property

    ''' <summary>
    ''' Returns the same flag as PrinterActiva.
    ''' </summary>
    Public ReadOnly Property TieneImpresoraArriba As Boolean
        Get
            Return _PrinterActiva
        End Get
    End Property

    ''' <summary>
    ''' Everything happens only for a row of linked type 6 that has both columns. Otherwise the
    ''' object is left with none of the active flags set. mErrorInicializacion is cleared first and
    ''' then holds the reason for any failure in starting or connecting.
    ''' </summary>
    Public Sub New(drBalanza As DataRow)
        ' Si es balanza y está enlazada con ScaleConnector arrancamos la conexión.
        If drBalanza IsNot Nothing AndAlso drBalanza.Table.Columns.Contains("Tipo_Balanza_Enlazada") AndAlso
           drBalanza.Table.Columns.Contains("Puerto_Epelsa") AndAlso CInt(drBalanza("Tipo_Balanza_Enlazada")) = 6 Then

            If drBalanza.Table.Columns.Contains("Ruta_Ipesa") Then
                Dim rutaIpesa As String = CStr(drBalanza("Ruta_Ipesa"))
                If Not String.IsNullOrEmpty(rutaIpesa) Then
                    ' Ruta_Ipesa forms. One field is the connector path. Two fields are host;port.
                    ' Three or more fields are path;host;port, and any further fields are ignored.
                    ' A blank field keeps the default, so ";9091" changes only the port.
                    Dim splitRuta = rutaIpesa.Split(";"c)
                    If splitRuta.Length = 1 Then
                        ' Si no tiene ';' significa que es la ruta de ScaleConnector
                        If splitRuta(0).Trim() <> "" Then
                            sConnectorPath = splitRuta(0)
                        End If
                    ElseIf splitRuta.Length = 2 Then
                        If splitRuta(0).Trim() <> "" Then
                            sConnectorIP = splitRuta(0)
                        End If
                        If splitRuta(1).Trim() <> "" Then
                            ' When TryParse fails it sets the port to 0, not back to the default
                            ' 9090.
                            Integer.TryParse(splitRuta(1), sConnectorPort)
                        End If
                    ElseIf splitRuta.Length >= 3 Then
                        If splitRuta(0).Trim() <> "" Then
                            sConnectorPath = splitRuta(0)
                        End If
                        If splitRuta(1).Trim() <> "" Then
                            sConnectorIP = splitRuta(1)
                        End If
                        If splitRuta(2).Trim() <> "" Then
                            ' As above, a port that does not parse becomes 0.
                            Integer.TryParse(splitRuta(2), sConnectorPort)
                        End If
                    End If
                End If
            End If

            mErrorInicializacion = ""
            ' Order matters. The process must be running before the socket connects. The fields
            ' are marked active only after connecting, and #I# opens the devices before any
            ' configuration query is sent.
            If EjecutarScaleConnector() Then
                If Conectar() Then
                    ' The column is read without checking that it exists.
                    AvisoPeso1kg = CBool(drBalanza("AvisarPeso1kg"))
                    mBalanzaActiva = True
                    mSoyBalanzaPC = True
                    mTipoBalanzaPC = TipoBalanzaPC.DibalScaleConnector
                    mObjetoBalanzaPC = Me
                    DisplayAsociado = New HAL_DisplayDibalScaleConnector(drBalanza, Me)
                    ' Failures in opening the devices and in the configuration queries are only
                    ' reported to the cashier. The scale still stays active.
                    AbrirDispositivos()
                    ObtenerConfiguracionImpresora()
                    ObtenerSimboloPeso()
                    ObtenerSimboloMoneda()
                    ObtenerDecimalesMoneda()
                End If
            End If
        End If
    End Sub

#Region "Balanza PC"
    ''' <summary>
    ''' Blocks the calling thread for the 2 s margin before unlocking the display.
    ''' </summary>
    Public Overrides Sub BalanzaPC_Desbloquear(InicializarDisplay As Boolean)
        If InicializarDisplay Then
            Log("> DESBLOQUEAR + INICIALIZAR DISPLAY", False)
        Else
            Log("> DESBLOQUEAR", False)
        End If

        ' Hay que dejar un margen por si llegan los datos de mostrar peso inmediatamente después de este desbloqueo.
        Threading.Thread.Sleep(2000)

        ' Unlocking (#MU#) is what brings the weight display back.
        MostrarDisplay()

        If InicializarDisplay Then
            BalanzaPC_InicializarDisplayBalanza()
        End If
    End Sub

    ''' <summary>
    ''' Devices are closed before the socket, because #C# has to travel over it.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()
        CerrarDispositivos()
        Desconectar()
    End Sub

    Public Overrides Sub BalanzaPC_TararDesdePlato()
        Log("> TARAR DESDE PLATO", False)
        zEnviar(TarePlate)
    End Sub

    ''' <summary>
    ''' EnviarTara's result is not checked here, and Tara is only read.
    ''' </summary>
    Public Overrides Sub BalanzaPC_TaraNumerica(ByRef Tara As Decimal)
        Log("> TARA NUMÉRICA", False)
        EnviarTara(Tara)
    End Sub

    Public Overrides Sub BalanzaPC_FijarTara()
        Log("> FIJAR TARA", False)
        zEnviar(FixTare)
    End Sub

    Public Overrides Sub BalanzaPC_BorrarTara()
        Log("> BORRAR TARA", False)
        Destarar()
    End Sub

    Public Overrides Sub BalanzaPC_PesoCero()
        Log("> PESO CERO", False)
        zEnviar(ZeroScale)
    End Sub

    ''' <summary>
    ''' Sequence for a weighed item: load the item, read weight and tare, read the tare type if
    ''' there is a tare, then read the amount. The step order is the protocol order, and the first
    ''' failure stops the sequence with False.
    ''' </summary>
    Protected Overrides Function BalanzaPC_Pesar(NumEmpleado As Decimal, Descripcion As String, Precio As Decimal, ByRef Peso As Decimal, ByRef Tara As Decimal, ByRef TaraPreprogramada As Boolean, ByRef Importe As Decimal) As Boolean
        Log($"> PESAR {Descripcion.Trim()} {Precio:C} Tara {Tara}", False)

        ' PRECIO
        If Not EnviarArticulo(True, Precio, Tara, Descripcion) Then
            Return False
        End If

        ' PESO
        If Not ObtenerDatosDePeso(Peso, Tara) Then
            ' Only a failed weight read removes the item from the scale. Failures in the later
            ' steps leave it loaded.
            EliminarArticulo()
            Return False
        End If

        ' The tare type is asked only when the scale reported a tare. With no tare,
        ' TaraPreprogramada keeps the value the caller passed in.
        If Tara > 0 Then
            ' TARA PREPROGRAMADA
            If Not ObtenerTaraPreprogramada(TaraPreprogramada) Then
                Return False
            End If
        End If

        ' IMPORTE
        If Not ObtenerPrecio(Importe) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sequence for a unit item: load the item with its unit count, read the count back, then read
    ''' the amount.
    ''' </summary>
    Protected Overrides Function BalanzaPC_Unitario(NumEmpleado As Decimal, DescripcionPlu As String, PrecioPlu As Decimal, UnidadesPlu As Integer, ByRef Unidades As Decimal, ByRef Importe As Decimal) As Boolean
        Log($"> UNITARIO {DescripcionPlu.Trim()} {PrecioPlu:C} {UnidadesPlu:0} uds", False)

        ' PRECIO
        If Not EnviarArticulo(False, PrecioPlu, UnidadesPlu, DescripcionPlu) Then
            Return False
        End If

        ' PESO
        Dim UdsLeidas As Integer
        If Not ObtenerDatosDeUnitario(UdsLeidas) Then
            EliminarArticulo()
            Return False
        End If
        Unidades = UdsLeidas

        ' IMPORTE
        If Not ObtenerPrecio(Importe) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Showing the display is done by unlocking any locked message.
    ''' </summary>
    Public Overrides Sub MostrarDisplay()
        Log("> MOSTRAR DISPLAY", False)
        zEnviar(UnlockMessage)
    End Sub

    Public Overrides Sub OcultarDisplay()
        Log("> OCULTAR DISPLAY", False)
        zEnviar(HideWeightWindow)
    End Sub

    Public Sub MensajeDisplay(Linea1 As String, Linea2 As String, Optional Linea3 As String = "")
        Log($"> MENSAJE DISPLAY {Linea1}|{Linea2}", False)

        Dim msg As String
        Dim size As Integer
        If Linea3.Trim() = "" Then
            If Linea2.Trim() = "" Then
                msg = Linea1
                size = 60
            Else
                msg = Linea1 & vbCrLf & Linea2
                size = 25
            End If
        Else
            msg = Linea1 & vbCrLf & Linea2 & vbCrLf & Linea3
            size = 18
        End If

        ' "#M#" is replaced before "#S#", so "Hola" gives "#SM#Hola#60#". The message must not
        ' contain '#'.
        Dim Cadena As String = SHOW_MESSAGE_PC_DISPLAY.Replace("#M#", $"#{msg}#").Replace("#S#", $"#{size}#")
        zEnviar(Cadena)
    End Sub

    ''' <summary>
    ''' Clears the item loaded on the scale. It returns True even when the removal fails.
    ''' </summary>
    Public Overrides Function BalanzaPC_InicializarDisplayBalanza() As Boolean
        Log("> INICIALIZAR DISPLAY", False)

        EliminarArticulo()

        Return True
    End Function

    Public Overrides Sub BalanzaPC_ImprimirFicheroBMP(ficheroBMP As String, etiquetadora As Boolean)
        Log($"> IMPRIMIR {ficheroBMP}", False)

        ' SE IMPRIME
        If ImprimirBMP(ficheroBMP, etiquetadora) Then

            ' Spins for at least 400 ms on the calling thread, without DoEvents, between an
            ' accepted print and the 5 mm feed. There is no feed when the print fails.
            Dim dt As TimeSpan
            Dim ahora As Date = Now
            Do
                dt = Now - ahora
            Loop While dt.TotalMilliseconds < 400

            ' SE AVANZA EL PAPEL 5MM
            Call AvanzarPapel(5, etiquetadora)

        End If
    End Sub

    Private Function EjecutarScaleConnector() As Boolean
        Log("> EJECUTAR ScaleConnector", True)

        ' Comprobamos si ya está corriendo.
        Dim lProcesos() As System.Diagnostics.Process
        ' Matches any process named ScaleConnector, whatever its path, so one already running is
        ' reused and sConnectorPath is not checked.
        lProcesos = System.Diagnostics.Process.GetProcessesByName("ScaleConnector")
        If lProcesos.Length > 0 Then
            Log("  Proceso ScaleConnector ya se está ejecutando.", True)
            Return True
        End If

        If Not My.Computer.FileSystem.FileExists(sConnectorPath) Then
            Log($"  No existe el fichero {sConnectorPath}", True)
            mErrorInicializacion = Traduc(13892) & sConnectorPath ' "El programa ScaleConnector necesario para las balanzas Dibal con Bluetooth no está en la ruta esperada " & sConnectorPath
            Return False
        End If

        Dim proc As New Process()
        proc.StartInfo.FileName = sConnectorPath
        proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        proc.StartInfo.UseShellExecute = True

        ' With UseShellExecute, Start returns False when no new process was started.
        If Not proc.Start() Then
            Log("  Error al ejecutar ScaleConnector.", True)
            mErrorInicializacion = Traduc(22600) ' "Error al ejecutar la balanza Dibal con Bluetooth"
            Return False
        End If

        Return True
    End Function

    Private Function Conectar() As Boolean
        Log($"> CONECTAR CON ScaleConnector {sConnectorIP}:{sConnectorPort}", True)
        Try
            ' An IPv4 TCP socket. A refused or unreachable connection throws, and the exception
            ' text becomes the init error.
            sckScaleConnector = New Net.Sockets.Socket(Net.Sockets.AddressFamily.InterNetwork, Net.Sockets.SocketType.Stream, Net.Sockets.ProtocolType.Tcp)
            sckScaleConnector.Connect(sConnectorIP, sConnectorPort)
            If Not sckScaleConnector.Connected Then
                Log("  No se ha podido establecer la conexión con ScaleConnector.", True)
                mErrorInicializacion = String.Format(Traduc(22473), sConnectorIP, sConnectorPort) ' "No se ha podido establecer la conexión con ScaleConnector en la dirección " & sConnectorIP & ":" & sConnectorPort & ". Pongase en contacto con su administrador."
            End If
            Return sckScaleConnector.Connected
        Catch ex As Exception
            Log($"  Excepción concetado con ScaleConnector: {ex.Message}", True)
            mErrorInicializacion = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' When Conectar never created the socket, Close throws here and this returns False.
    ''' </summary>
    Private Function Desconectar() As Boolean
        Log("> DESCONECTAR DE ScaleConnector", True)
        Try
            sckScaleConnector.Close()
            Return True
        Catch ex As Exception
            Log($"Excepción desconcetado de ScaleConnector: {ex.Message}", False)
            Return False
        End Try
    End Function

    Private Sub AbrirDispositivos()
        Log("> ABRIR DISPOSITIVOS", True)
        Try
            Dim resp As String = zEnviar(OpenDevices)

            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al abrir los dispositivos: {CadErr}", False)
                LanzarMensaje(Traduc(22474) & vbCrLf & vbCrLf & CadErr, False) ' "Error enviando comando de apertura de dispositivos a la balanza " & mDescripcionBalanza
            End If

        Catch ex As Exception
            Log($"  Excepción al abrir los dispositivos: {ex.Message}", False)
            LanzarMensaje(Traduc(22474) & vbCrLf & vbCrLf & ex.Message, False) ' "Error enviando comando de apertura de dispositivos a la balanza " & mDescripcionBalanza
        End Try

    End Sub

    Private Sub CerrarDispositivos()
        Log("> CERRAR DISPOSITIVOS", True)
        Try
            Dim resp As String = zEnviar(CloseDevices)

            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al cerrar los dispositivos: {CadErr}", False)
            End If

        Catch ex As Exception
            Log($"  Excepción al cerrar los dispositivos: {ex.Message}", False)
        End Try
    End Sub

#Region "Configuración"
    ''' <summary>
    ''' Health and width are read for both printers. The labeler's opto config is read only when the
    ''' labeler is opto-capable, so ObtenerSiCabezalOptico(True) must run before it.
    ''' </summary>
    Private Sub ObtenerConfiguracionImpresora()
        Log("> OBTENER CONFIGURACIÓN IMPRESORA", True)

        ' Estado inicial impresoras
        ObtenerEstadoImpresora(True)
        ObtenerEstadoImpresora(False)

        ' Estado inicial pulgadas impresoras
        ObtenerPulgadasImpresora(True)
        ObtenerPulgadasImpresora(False)

        ' ES Cabezal Optico?
        ObtenerSiCabezalOptico(True)

        ' SI ES ACTIVA OPTO CAPABLE GUARDAR CONFIG
        If Me.isOptoHeadCapableLP Then
            ' Depends on isOptoHeadCapableLP, which was set by the call just above.
            Call ObtenerConfiguracionOptoEtiquetadora()
        End If

        ' The ticket printer's capability comes from #PO#, while the labeler's comes from #OC# in
        ' the config group.
        ObtenerSiCabezalOptico(False)
    End Sub

    Private Function ObtenerEstadoImpresora(Optional etiquetadora As Boolean = True) As Boolean
        Log($"> OBTENER OPTO {If(etiquetadora, "ETIQUETADORA", "TICKETS")}", True)

        Try
            Dim comando As String = If(etiquetadora, LabelerHealth, PrinterHealth)
            Dim resp As String = zEnviar(comando)

            Dim respLimpia() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If respLimpia.Length < 2 Then
                Log("  Error al obtener el estado de la impresora: Formato respuesta incorrecto", False)
                Return False
            End If

            If etiquetadora Then
                _LabelerActiva = (respLimpia(1) = "1")
            Else
                _PrinterActiva = (respLimpia(1) = "1")
            End If
            Log($"  Opto: {If(respLimpia(1) = "1", "sí", "no")}", True)

        Catch ex As Exception
            Log($"  Excepción al obtener el estado de la impresora: {ex.Message}", False)
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerPulgadasImpresora(Optional etiquetadora As Boolean = True) As Boolean
        Log($"> OBTENER PULGADAS {If(etiquetadora, "ETIQUETADORA", "TICKETS")}", True)

        Try
            Dim comando As String = If(etiquetadora, GetLabelerInchesMessage, GetPrinterInchesMessage)
            Dim resp As String = zEnviar(comando)

            Dim respLimpia() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If respLimpia.Length < 2 Then
                Log("  Error al obtener el ancho de la impresora: Formato respuesta incorrecto", False)
                LanzarMensaje(Traduc(22475) & vbCrLf & vbCrLf & Traduc(22476), False) ' "No se ha podido obtener el ancho de la impresora de la báscula." & vbCrLf & vbCrLf & "Formato de respuesta incorrecto."
                Return False
            End If

            If respLimpia(0) <> "1" Then
                ' Si no es 1 es error y el campo 1 es el mensaje de error
                Log("  Error al obtener el ancho de la impresora: Lectura incorrecta (R=0) " & respLimpia(1), False)
                LanzarMensaje(Traduc(22475) & vbCrLf & vbCrLf & respLimpia(1), False) ' "No se ha podido obtener el ancho de la impresora de la báscula." & vbCrLf & vbCrLf & c(1)
                Return False
            End If

            If etiquetadora Then
                ' A width that is not numeric makes CInt throw, and the catch reports it.
                _LabelerInches = CInt(respLimpia(1))
            Else
                _PrinterInches = CInt(respLimpia(1))
            End If

            Log($"  Ancho impresora: {respLimpia(1)}""", True)

        Catch ex As Exception
            Log($"  Excepción al obtener el ancho de la impresora: {ex.Message}", False)
            LanzarMensaje(Traduc(22475) & vbCrLf & vbCrLf & ex.Message, False) ' "No se ha podido obtener el ancho de la impresora de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerSiCabezalOptico(Optional etiquetadora As Boolean = True) As Boolean
        Log($"> OBTENER OPTO {If(etiquetadora, "ETIQUETADORA", "TICKETS")}", True)

        Try
            Dim comando As String = If(etiquetadora, GetOptoCapable, PrinterIsOptoCap)
            Dim resp As String = zEnviar(comando)

            Dim respLimpia() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If respLimpia.Length < 2 Then
                Log("  Error al obtener el ancho de la impresora: Formato respuesta incorrecto", False)
                LanzarMensaje(Traduc(22477) & vbCrLf & vbCrLf & Traduc(22476), False) ' "No se ha podido obtener si la impresora es de cabezal óptico de la báscula." & vbCrLf & vbCrLf & "Formato de respuesta incorrecto."
                Return False
            End If

            If respLimpia(0) <> "1" Then
                ' Si no es 1 es error y el campo 1 es el mensaje de error
                Log("  Error al obtener el ancho de la impresora: Lectura incorrecta (R=0) " & respLimpia(1), False)
                LanzarMensaje(Traduc(22477) & vbCrLf & vbCrLf & respLimpia(1), False) ' "No se ha podido obtener si la impresora es de cabezal óptico de la báscula." & vbCrLf & vbCrLf & c(1)
            End If

            If etiquetadora Then
                Me.isOptoHeadCapableLP = (respLimpia(1) = "1")
            Else
                Me.isOptoHeadCapableTP = (respLimpia(1) = "1")
            End If

            Log($"  Opto: {If(respLimpia(1) = "1", "sí", "no")}", True)

        Catch ex As Exception
            Log($"  Excepción al obtener opto de la impresora: {ex.Message}", False)
            LanzarMensaje(Traduc(22477) & vbCrLf & vbCrLf & ex.Message, False) ' "No se ha podido obtener si la impresora es de cabezal óptico de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerConfiguracionOptoEtiquetadora() As Boolean
        Log("> OBTENER CONFIGURACIÓN OPTO", True)

        Try
            Dim resp As String = zEnviar(GetOptoConf)

            Dim respLimpia() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If respLimpia.Length < 2 Then
                Log("  Error al obtener la configuración del opto: Formato respuesta incorrecto", False)
                LanzarMensaje(Traduc(22478) & vbCrLf & vbCrLf & Traduc(22476), False) ' "No se ha podido obtener la configuración de la impresora óptica de las pegatinas en la báscula." & vbCrLf & vbCrLf & "Formato de respuesta incorrecto."
                Return False
            End If

            If respLimpia(0) <> "1" Then
                ' Si no es 1 es error y el campo 1 es el mensaje de error
                Log("  Error al obtener la configuración del opto: Lectura incorrecta (R=0) " & respLimpia(1), False)
                LanzarMensaje(Traduc(22478) & vbCrLf & vbCrLf & respLimpia(1), False) ' "No se ha podido obtener la configuración de la impresora óptica de las pegatinas en la báscula." & vbCrLf & vbCrLf & c(1)
                Return False
            End If
            ' The integer goes into the enum without range checks, so a value outside -1..3 is
            ' stored as is.
            Me.optoHeadConfLP = CInt(respLimpia(1))
            Log($"  Config Opto: {Me.optoHeadConfLP}", True)

        Catch ex As Exception
            Log($"  Excepción al obtener la configuración del opto: {ex.Message}", False)
            LanzarMensaje(Traduc(22478) & vbCrLf & vbCrLf & ex.Message, False) ' "No se ha podido obtener la configuración de la impresora óptica de las pegatinas en la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerSimboloPeso() As Boolean
        Log("> OBTENER SÍMBOLO PESO", True)

        Try
            Dim resp As String = zEnviar(GetWeightUnit)

            Dim respLimpia() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If respLimpia.Length < 2 Then
                Log("  Error al obtener el símbolo de peso: Formato respuesta incorrecto", False)
                LanzarMensaje(Traduc(3838) & vbCrLf & vbCrLf & Traduc(22476), False) ' "No se ha podido obtener el símbolo de peso de la báscula." & vbCrLf & vbCrLf & "Formato de respuesta incorrecto."
                Return False
            End If

            If respLimpia(0) <> "1" Then
                ' Si no es 1 es error y el campo 1 es el mensaje de error
                Log("  Error al obtener el símbolo de peso: Lectura incorrecta (R=0) " & respLimpia(1), False)
                LanzarMensaje(Traduc(3838) & vbCrLf & vbCrLf & respLimpia(1), False) ' "No se ha podido obtener el símbolo de peso de la báscula." & vbCrLf & vbCrLf & c(1)
                Return False
            End If

            mUnidadPesajePeso = respLimpia(1)
            zMetrologia.UnidadPesajePeso = mUnidadPesajePeso
            Log($"  Símbolo peso: {mUnidadPesajePeso}", True)

        Catch ex As Exception
            Log($"  Excepción al obtener el símbolo de peso: {ex.Message}", False)
            LanzarMensaje(Traduc(3838) & vbCrLf & vbCrLf & ex.Message, False) ' "No se ha podido obtener el símbolo de peso de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerSimboloMoneda() As Boolean
        Log("> OBTENER SÍMBOLO MONEDA", True)

        Try
            Dim resp As String = zEnviar(GetCurrency)

            Dim respLimpia() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If respLimpia.Length < 2 Then
                Log("  Error al obtener el símbolo de moneda: Formato respuesta incorrecto", False)
                LanzarMensaje(Traduc(3840) & vbCrLf & vbCrLf & Traduc(22476), False) ' "No se ha podido obtener el símbolo de moneda de la báscula." & vbCrLf & vbCrLf & "Formato de respuesta incorrecto."
                Return False
            End If

            If respLimpia(0) <> "1" Then
                ' Si no es 1 es error y el campo 1 es el mensaje de error
                Log("  Error al obtener el símbolo de moneda: Lectura incorrecta (R=0) " & respLimpia(1), False)
                LanzarMensaje(Traduc(3840) & vbCrLf & vbCrLf & respLimpia(1), False) ' "No se ha podido obtener el símbolo de moneda de la báscula." & vbCrLf & vbCrLf & c(1)
                Return False
            End If

            mMoneda = respLimpia(1)
            zMetrologia.Moneda = mMoneda
            Log($"  Símbolo moneda: {mMoneda}", True)


        Catch ex As Exception
            Log($"  Excepción al obtener el símbolo de moneda: {ex.Message}", False)
            LanzarMensaje(Traduc(3840) & vbCrLf & vbCrLf & ex.Message, False) ' "No se ha podido obtener el símbolo de moneda de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerDecimalesMoneda() As Boolean
        Log("> OBTENER DECIMALES MONEDA", True)

        Try
            Dim resp As String = zEnviar(GetCurrencyDecimals)

            Dim respLimpia() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If respLimpia.Length < 2 Then
                Log("  Error al obtener el número de decimales de moneda: Formato respuesta incorrecto", False)
                LanzarMensaje(Traduc(3845) & vbCrLf & vbCrLf & Traduc(22476), False) ' "No se ha podido obtener el número de decimales de la moneda de la báscula." & vbCrLf & vbCrLf & "Formato de respuesta incorrecto."
                Return False
            End If

            If respLimpia(0) <> "1" Then
                ' Si no es 1 es error y el campo 1 es el mensaje de error
                Log("  Error al obtener el número de decimales de moneda: Lectura incorrecta (R=0) " & respLimpia(1), False)
                LanzarMensaje(Traduc(3845) & vbCrLf & vbCrLf & respLimpia(1), False) ' "No se ha podido obtener el número de decimales de la moneda de la báscula." & vbCrLf & vbCrLf & c(1)
                Return False
            End If

            If Not Integer.TryParse(respLimpia(1), mDecimalesMoneda) Then
                Log("  Error al obtener el número de decimales de moneda: Número de decimales incorrecto", False)
                LanzarMensaje(Traduc(3845) & vbCrLf & vbCrLf & Traduc(22479), False) ' "No se ha podido obtener el número de decimales de la moneda de la báscula." & vbCrLf & vbCrLf & "Formato de número de decimales incorrecto."
                Return False
            End If
            zMetrologia.DecimalesMoneda = mDecimalesMoneda
            Log($"  Decimales moneda: {mDecimalesMoneda}", True)

        Catch ex As Exception
            Log($"  Excepción al obtener el número de decimales de moneda: {ex.Message}", False)
            LanzarMensaje(Traduc(3845) & vbCrLf & vbCrLf & ex.Message, False) ' "No se ha podido obtener el número de decimales de la moneda de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

#End Region

#Region "Peso"
    ''' <summary>
    ''' Loads price, tare or unit count, item type and name in one command. The price is always sent
    ''' in thousandths, and the hundred-gram indicator is always "0".
    ''' </summary>
    Private Function EnviarArticulo(DePeso As Boolean, Precio As Decimal, TaraUds As Decimal, Descripcion As String) As Boolean
        If DePeso Then
            Log($"  Enviar artículo de peso - Tara {TaraUds} - Precio {Precio} - Descripción {Descripcion}", False)
        Else
            Log($"  Enviar artículo unitario - Uds {TaraUds} - Precio {Precio} - Descripción {Descripcion}", False)
        End If

        Try
            ' Tipo artículo
            Dim tipo As String = If(DePeso, TipoPeso, TipoUnitario)

            ' Precio
            Precio *= 1000

            ' Tara
            If DePeso Then
                ' Only a weight item's tare is scaled to thousandths (0.150 to 150). For a unit
                ' item this parameter is the unit count and goes unscaled (6 stays "6").
                TaraUds *= 1000
            End If

            ' Placeholders are filled by String.Replace. ITEM_NAME goes last, so a description
            ' containing a placeholder word is not rewritten by the earlier replaces. The
            ' description is sent as-is and must not contain '#', or the field count changes.
            ' Price 2.5 and tare 0.15 for "Manzana" give "#IS#W#2500#150#0#Manzana#".
            ' ToString("0") rounds to whole thousandths.
            Dim Cadena As String = SendItem.Replace("#ITEM_TYPE#", tipo).Replace("PRICE", Precio.ToString("0")).Replace("TARE_QUANTITY", TaraUds.ToString("0")).Replace("HUNDRED_GR_IND", "0").Replace("ITEM_NAME", Descripcion)
            Dim resp As String = zEnviar(Cadena)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al enviar los datos del artículo: {CadErr}", False)
                LanzarMensaje(Traduc(22480) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al enviar los datos de pesaje del artículo." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al enviar los datos del artículo: {ex.Message}", False)
            LanzarMensaje(Traduc(22480) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al enviar los datos de pesaje del artículo." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function EliminarArticulo() As Boolean
        Log("  Eliminar artículo", False)

        Try
            Dim resp As String = zEnviar(RemoveItem)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al eliminar artículo: {CadErr}", False)
                LanzarMensaje(Traduc(22481) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al eliminar los datos del pesaje actual de la báscula." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al eliminar artículo: {ex.Message}", False)
            LanzarMensaje(Traduc(22481) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al eliminar los datos del pesaje actual de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function EstablecerModoPesaje() As Boolean
        Log("  Establecer tipo pesado", False)

        Try
            Dim resp As String = zEnviar(WeightType)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al establecer tipo pesado: {CadErr}", False)
                LanzarMensaje(Traduc(3861) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al el tipo de artículo pesado en la báscula." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al establecer tipo pesado: {ex.Message}", False)
            LanzarMensaje(Traduc(3861) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al el tipo de artículo pesado en la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function EstablecerModoUnitario() As Boolean
        Log("  Establecer tipo unitario", False)

        Try
            Dim resp As String = zEnviar(UnitType)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al establecer tipo unitario: {CadErr}", False)
                LanzarMensaje(Traduc(3862) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al el tipo de artículo unitario en la báscula." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al establecer tipo unitario: {ex.Message}", False)
            LanzarMensaje(Traduc(3861) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' A zero tare sends nothing and counts as success. A tare of 0.25 is sent as "#TS#250#".
    ''' </summary>
    Private Function EnviarTara(Tara As Decimal) As Boolean
        Log($"  Enviar tara {Tara}", False)

        If Tara = 0 Then
            Return True
        End If

        Try
            Tara *= 1000
            Dim Cadena As String = SendTare.Replace("TARE", Tara.ToString("0"))
            Dim resp As String = zEnviar(Cadena)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al enviar la tara: {CadErr}", False)
                LanzarMensaje(Traduc(3856) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al establecer la tara introducida en la báscula." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al enviar la tara: {ex.Message}", False)
            LanzarMensaje(Traduc(3856) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al establecer la tara introducida en la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function Destarar() As Boolean
        Log("  Destarar", False)

        Try
            Dim resp As String = zEnviar(RemoveTare)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al eliminar la tara: {CadErr}", False)
                LanzarMensaje(Traduc(3852) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al borrar la tara de la báscula." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al eliminar la tara: {ex.Message}", False)
            LanzarMensaje(Traduc(3852) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al borrar la tara de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function EnviarDescripcion(Descripcion As String) As Boolean
        Log($"  Enviar descripción {Descripcion}", False)

        Try
            ' The name goes in unescaped and must not contain '#'.
            Dim Cadena As String = SendItemName.Replace("NAME", Descripcion)
            Dim resp As String = zEnviar(Cadena)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al enviar la descripción: {CadErr}", False)
                LanzarMensaje(Traduc(3865) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al enviar la descripción del artículo pesado a la báscula." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al enviar la descripción: {ex.Message}", False)
            LanzarMensaje(Traduc(3865) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al enviar la descripción del artículo pesado a la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function EnviarUnidades(Uds As Integer) As Boolean
        Log($"  Enviar unidades {Uds}", False)

        Try
            ' The count is sent unscaled: 3 gives "#WQ#3#".
            Dim Cadena As String = SendQuantity.Replace("QUANTITY", Uds.ToString("0"))
            Dim resp As String = zEnviar(Cadena)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al enviar las unidades: {CadErr}", False)
                LanzarMensaje(Traduc(22482) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al enviar las unidades del artículo pesado a la báscula." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al enviar las unidades: {ex.Message}", False)
            LanzarMensaje(Traduc(22482) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al enviar las unidades del artículo pesado a la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function EnviarPrecio(Precio As Decimal) As Boolean
        Log($"  Enviar precio {Precio}", False)

        Try
            Precio *= 1000
            ' The price goes in thousandths: 1.99 gives "#IP#1990#".
            Dim Cadena As String = SendPrice.Replace("PRICE", Precio.ToString("0"))
            Dim resp As String = zEnviar(Cadena)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al enviar la tara: {CadErr}", False)
                LanzarMensaje(Traduc(3863) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al establecer el precio del artículo pesado en la báscula." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al enviar la tara: {ex.Message}", False)
            LanzarMensaje(Traduc(3863) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al establecer el precio del artículo pesado en la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerDatosDePeso(ByRef Peso As Decimal, ByRef Tara As Decimal) As Boolean
        Log("  Obtener datos de peso", False)

        Try
            ' Both reads must succeed. The weight from the first read is replaced by the one in
            ' ObtenerDatosPeso.
            If Not ObtenerPesoUnidades(Peso) Then
                Return False
            End If

            If Not ObtenerDatosPeso(Peso, Tara) Then
                Return False
            End If

        Catch ex As Exception
            Log($"  Excepción al obtener el peso: {ex.Message}", False)
            LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerDatosDeUnitario(ByRef Unidades As Integer) As Boolean
        Dim PesoUds As Decimal

        Log("  Obtener datos de unitario", False)

        Try
            If Not ObtenerPesoUnidades(PesoUds) Then
                Return False
            End If

            ' Unit mode reuses the weight reading, which arrives in thousandths, so "1#3000" gives
            ' 3 units. Convert.ToInt32 on a Decimal rounds halves to even: 2.5 becomes 2, 3.5
            ' becomes 4.
            Unidades = Convert.ToInt32(PesoUds)
        Catch ex As Exception
            Log($"  Excepción al obtener las unidades: {ex.Message}", False)
            LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerPesoUnidades(ByRef PesoUds As Decimal) As Boolean
        Log("  Obtener peso/unidades", False)

        Try
            Dim resp As String = zEnviar(GetWeight)

            ' 1#35
            Dim CadenaSinComas() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If CadenaSinComas.Length < 2 Then
                Log("  Error al obtener peso/unidades: Formato respuesta incorrecto", False)
                LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & Traduc(22476), False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & "Formato de respuesta incorrecto."
                Return False
            End If

            If CadenaSinComas(0) <> "1" Then
                Log($"  Error al obtener peso/unidades: Lectura incorrecta (R=0) {CadenaSinComas(1)}", False)
                LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & CadenaSinComas(1), False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & Mensaje de la respuesta.
                Return False
            End If

            Dim PesoEntero As Integer
            If Not Integer.TryParse(CadenaSinComas(1), PesoEntero) Then
                Log("  Error al obtener peso/unidades: Peso incorrecto", False)
                LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & Traduc(3902), False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & "Formato de peso incorrecto."
                Return False
            End If

            ' The reply is a whole number of thousandths, so "1#1250" gives 1.25. Integer.TryParse
            ' rejects a reply such as "1.25", and that becomes the wrong-weight message.
            PesoUds = PesoEntero / 1000
        Catch ex As Exception
            Log($"  Excepción al obtener peso/unidades: {ex.Message}", False)
            LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf Mensaje de la excepción.
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerDatosPeso(ByRef Peso As Decimal, ByRef Tara As Decimal) As Boolean
        Log("  Obtener datos del peso", False)

        Try
            Dim resp As String = zEnviar(GetWeightData)

            ' 1#35#1#0
            Dim CadenaSinComas() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            ' A success reply needs four fields: status, weight, stability, tare. An error reply
            ' needs only status and message. "1#35#1#0" reads as weight 0.035, stable, tare 0.
            If CadenaSinComas.Length < 2 OrElse (CadenaSinComas(0) = "1" AndAlso CadenaSinComas.Length < 4) Then
                Log("  Error al obtener datos del peso: Formato respuesta incorrecto", False)
                LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & Traduc(22476), False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & "Formato de respuesta incorrecto."
                Return False
            End If

            If CadenaSinComas(0) <> "1" Then
                Log($"  Error al obtener datos del peso: Lectura incorrecta (R=0) {CadenaSinComas(1)}", False)
                LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & CadenaSinComas(1), False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf + Mensaje de la respuesta.
                Return False
            End If

            Dim PesoEntero As Integer
            If Not Integer.TryParse(CadenaSinComas(1), PesoEntero) Then
                Log("  Error al obtener datos del peso: Peso incorrecto", False)
                LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & Traduc(3902), False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & "Formato de peso incorrecto."
                Return False
            End If
            ' Peso is written before the stability check. On an unstable reading the caller's Peso
            ' already holds the unstable value even though the function returns False.
            Peso = PesoEntero / 1000

            ' Only "1" counts as stable. Any other value rejects the weighing.
            If CadenaSinComas(2) <> "1" Then
                Log("  Error al obtener datos del peso: Peso inestable", False)
                LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & Traduc(19381), False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & "Peso inestable."
                Return False
            End If

            If Not Integer.TryParse(CadenaSinComas(3), PesoEntero) Then
                Log("  Error al obtener datos del peso: Tara incorrecta", False)
                LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & Traduc(22483), False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf & "Formato de tara incorrecto."
                Return False
            End If
            Tara = PesoEntero / 1000
        Catch ex As Exception
            Log($"  Excepción al obtener datos del peso: {ex.Message}", False)
            LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener el peso de la báscula." & vbCrLf & vbCrLf Mensaje de la excepción.
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' On an invalid or error reply, Tara keeps its incoming value and the function still returns
    ''' True. Only an exception gives False. "1#5000" gives 5.
    ''' </summary>
    Private Function ObtenerTara(ByRef Tara As Decimal) As Boolean
        Log("  Obtener valor tara", False)

        Try
            ' -------- Tara
            Dim resp As String = zEnviar(GetTare)

            ' 1#5000
            Dim CadenaSinComas() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)

            Dim PesoTara As Integer
            If CadenaSinComas.Length > 1 AndAlso CadenaSinComas(0) = "1" AndAlso Integer.TryParse(CadenaSinComas(1), PesoTara) Then
                Tara = PesoTara / 1000
            End If

        Catch ex As Exception
            Log($"  Excepción al obtener la tara: {ex.Message}", False)
            LanzarMensaje(Traduc(3867) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener la tara de la báscula." & vbCrLf & vbCrLf Mensaje de la excepción.
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerTaraFijada(ByRef Prefijada As Boolean) As Boolean
        Log("  Obtener si tara fijada", False)

        Try
            Dim resp As String = zEnviar(GetFixTare)

            ' False by default, so only the exact reply "1#1" sets True.
            Prefijada = False

            ' 1#1
            Dim CadenaSinComas() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If CadenaSinComas.Length > 1 AndAlso CadenaSinComas(0) = "1" AndAlso CadenaSinComas(1) = "1" Then
                Prefijada = True
            End If

        Catch ex As Exception
            Log($"  Excepción al obtener si tara fijada: {ex.Message}", False)
            LanzarMensaje(Traduc(22484) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener si la tara es fijada de la báscula." & vbCrLf & vbCrLf Mensaje de la excepción.
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerTaraPreprogramada(ByRef Preprogramada As Boolean) As Boolean
        Log("  Obtener si tara preprogramada", False)

        Try
            Dim resp As String = zEnviar(GetTareType)

            ' False by default, so only the exact reply "1#1" sets True.
            Preprogramada = False

            ' 1#1
            Dim CadenaSinComas() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
            If CadenaSinComas.Length > 1 AndAlso CadenaSinComas(0) = "1" AndAlso CadenaSinComas(1) = "1" Then
                Preprogramada = True
            End If

        Catch ex As Exception
            Log($"  Excepción al obtener si tara preprogramada: {ex.Message}", False)
            LanzarMensaje(Traduc(22485) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener si la tara es preprogramada de la báscula." & vbCrLf & vbCrLf Mensaje de la excepción.
            Return False
        End Try

        Return True
    End Function

    Private Function ObtenerTara(ByRef Tara As Decimal, ByRef Prefijada As Boolean) As Boolean
        ' pase selects which error message the catch shows: 1 for the tare value, 2 for the
        ' fixed-tare query.
        Dim pase As Integer = 0

        Try
            pase = 1

            Log("  Obtener valor tara", False)

            ' -------- Tara
            Dim resp As String = zEnviar(GetTare)

            ' 1#5000
            Dim CadenaSinComas() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)

            Dim PesoTara As Integer
            If CadenaSinComas.Length > 1 AndAlso CadenaSinComas(0) = "1" AndAlso Integer.TryParse(CadenaSinComas(1), PesoTara) Then
                Tara = PesoTara / 1000
            End If

            ' Fixed-tare is asked only when Tara > 0. Because an invalid tare reply leaves Tara
            ' unchanged, a positive incoming Tara still triggers the query.
            Prefijada = False
            If Tara > 0 Then
                pase = 2

                Log("  Obtener si tara prefijada", False)

                resp = zEnviar(GetFixTare)

                ' 1#1
                CadenaSinComas = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
                If CadenaSinComas.Length > 1 AndAlso CadenaSinComas(0) = "1" AndAlso CadenaSinComas(1) = "1" Then
                    Prefijada = True
                End If
            End If
        Catch ex As Exception
            If pase = 1 Then
                Log($"  Excepción al obtener la tara: {ex.Message}", False)
                LanzarMensaje(Traduc(3867) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener la tara de la báscula." & vbCrLf & vbCrLf Mensaje de la excepción.
            Else
                Log($"  Excepción al obtener si tara prefijada: {ex.Message}", False)
                LanzarMensaje(Traduc(22486) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener si la tara es prefijada de la báscula." & vbCrLf & vbCrLf Mensaje de la excepción.
            End If
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' The amount arrives in thousandths: "1#347" gives 0.347. On an invalid reply Precio keeps its
    ''' incoming value and the function returns True.
    ''' </summary>
    Private Function ObtenerPrecio(ByRef Precio As Decimal) As Boolean
        Log("  Obtener valor precio", False)

        Try
            Dim resp As String = zEnviar(GetPrice)

            ' 1#347
            Dim CadenaSinComas() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)

            Dim PesoPrecio As Integer
            If CadenaSinComas.Length > 1 AndAlso CadenaSinComas(0) = "1" AndAlso Integer.TryParse(CadenaSinComas(1), PesoPrecio) Then
                Precio = PesoPrecio / 1000
            End If


        Catch ex As Exception
            Log($"  Excepción al obtener el precio: {ex.Message}", False)
            LanzarMensaje(Traduc(3869) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al obtener el precio de la báscula." & vbCrLf & vbCrLf Mensaje de la excepción.
            Return False
        End Try

        Return True
    End Function

    Private Function ImprimirBMP(fichero As String, Optional etiquetadora As Boolean = True) As Boolean
        Log("  Imprimir {0}", If(etiquetadora, "etiquetadora", "ticket"))

        Try
            ' The path goes into the command unescaped and must not contain '#'.
            Dim comando As String = If(etiquetadora, PrintBmpLabeler.Replace("FILE", fichero), PrintBmpPrinter.Replace("FILE", fichero))

            Dim resp As String = zEnviar(comando)
            Dim CadErr As String = ""
            If Not zRespuestaSimpleCorrecta(resp, CadErr) Then
                Log($"  Error al imprimir BDP: {CadErr}", False)
                LanzarMensaje(Traduc(14819) & vbCrLf & vbCrLf & CadErr, False) ' "Se ha producido un error al enviar el fichero BMP a imprimir." & vbCrLf & vbCrLf & CadErr
                Return False
            End If
        Catch ex As Exception
            Log($"  Excepción al imprimir: {ex.Message}", False)
            LanzarMensaje(Traduc(14819) & vbCrLf & vbCrLf & ex.Message, False) ' "Se ha producido un error al enviar el fichero BMP a imprimir." & vbCrLf & vbCrLf & ex.Message
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' The reply is not inspected, so a refusal from the scale still returns True. "#LF#5#" feeds
    ''' the labeler by 5 mm.
    ''' </summary>
    Private Function AvanzarPapel(milimetros As Integer, Optional etiquetadora As Boolean = True) As Boolean
        Log("  Avance papel {0} {1}mm", If(etiquetadora, "etiquetadora", "ticket"), milimetros)

        Try
            Dim comando As String = If(etiquetadora, FeedLabeler.Replace("MILIMETERS", milimetros.ToString()), FeedPrinter.Replace("MILIMETERS", milimetros.ToString()))

            Dim resp As String = zEnviar(comando)
        Catch ex As Exception
            Log($"  Excepción al hacer feed: {ex.Message}", False)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' As with the feed, only an exception makes this return False.
    ''' </summary>
    Private Function CortarPapel(Optional etiquetadora As Boolean = True) As Boolean
        Log("  Cortar papel {0}", If(etiquetadora, "etiquetadora", "tickets"))

        Try
            Dim comando As String = If(etiquetadora, LabelerPaperCut, PrinterPaperCut)

            Dim resp As String = zEnviar(comando)
        Catch ex As Exception
            Log($"  Excepción al cortar papel: {ex.Message}", False)
            Return False
        End Try

        Return True
    End Function
#End Region

#Region "Comunicaciones"
    ''' <summary>
    ''' Checks the common reply form "status#text". Status "1" is success. Any other status puts
    ''' field 1 into CadErr as the scale's error text. "0#Sin papel" gives False with CadErr "Sin
    ''' papel". "1#OK" gives True. An empty reply or a single field gives the generic format
    ''' message.
    ''' </summary>
    Private Function zRespuestaSimpleCorrecta(resp As String, ByRef CadErr As String) As Boolean
        ' RemoveEmptyEntries drops leading, trailing and doubled '#', so "#1#35#" and "1#35" parse
        ' the same.
        Dim respLimpia() As String = resp.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
        If respLimpia.Length <= 1 Then
            CadErr = "Formato respuesta incorrecto."
            Return False
        End If

        If respLimpia(0) <> "1" Then
            CadErr = respLimpia(1)
            Return False
        End If

        CadErr = ""
        Return True
    End Function

    ''' <summary>
    ''' Sends one command and blocks until the connector answers. Requests and replies are paired
    ''' only by order on this one socket, so a second command must not start before the reply to the
    ''' first is read. On any exception it returns "". Callers that split "" get no fields, and so
    ''' treat it as a wrong reply format.
    ''' </summary>
    Private Function zEnviar(msg As String) As String
        ' Records the stage (1 sending, 2 receiving) so the catch logs which side of the exchange
        ' failed.
        Dim sb As Integer = 0
        Dim b() As Byte
        Dim sResp As String

        Try
            sb = 1

            Log($"  -> {msg}", False)

            ' Encoding.Default is the system ANSI code page. Accented descriptions and messages
            ' reach the connector in that code page, and replies are decoded the same way.
            sckScaleConnector.Send(System.Text.Encoding.Default.GetBytes(msg))

            sb = 2
            ' Waits until the connector has sent at least one byte. The loop has no timeout. A
            ' connection closed by ScaleConnector ends the wait with an exception that is written
            ' to the log; a missing ScaleConnector process is only logged, on every pass.
            While sckScaleConnector.Available = 0
                ' DoEvents keeps the Windows Forms message loop running while waiting. UI events
                ' can therefore run in the middle of an exchange, and they must not send commands
                ' of their own on this socket.
                System.Windows.Forms.Application.DoEvents()
                Threading.Thread.Sleep(10)
                If sckScaleConnector.Poll(0, Net.Sockets.SelectMode.SelectRead) AndAlso sckScaleConnector.Available = 0 Then
                    Throw New Net.Sockets.SocketException(CInt(Net.Sockets.SocketError.ConnectionReset))
                End If
                Dim lProcesos() As System.Diagnostics.Process
                lProcesos = System.Diagnostics.Process.GetProcessesByName("ScaleConnector")
                If lProcesos.Length <= 0 Then
                    Log("  ScaleConnector no está en ejecución.", False)
                    zLogPerifericos.Add("EX<  ScaleConnector no está en ejecución.")
                End If
            End While

            ' Reads only the bytes already available when the wait ends, in a single Receive.
            ' ReDim takes an upper bound, so Available - 1 gives a buffer of exactly Available bytes.
            ReDim b(sckScaleConnector.Available - 1)

            sckScaleConnector.Receive(b)
            sResp = System.Text.Encoding.Default.GetString(b)

            Log($"  <- {sResp}", False)

            Return sResp

        Catch ex As Exception
            If sb = 1 Then
                Log($" Excepción enviando: {ex.Message}", False)
                zLogPerifericos.Add("EX> " & ex.Message)
                zLogPerifericos.Add("    ENVIANDO " & msg)
                Return ""
            Else
                Log($" Excepción recibiendo: {ex.Message}", False)
                zLogPerifericos.Add("EX< " & ex.Message)
                Return ""
            End If
        End Try

    End Function
#End Region

#End Region
End Class
