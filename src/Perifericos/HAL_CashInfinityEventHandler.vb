Imports System.Text
Imports System.Xml

Public Class HAL_CashInfinityEventHandler

    ''' <summary>
    ''' Hilo de atención a los eventos.
    ''' </summary>
    ''' <remarks></remarks>
    Private HiloDeEscucha As System.Threading.Thread

    ''' <summary>
    ''' Objeto principal de la clase para acceso a la dll de Infinity.
    ''' </summary>
    ''' <remarks></remarks>
    Private mInfinity As HAL_CashInfinity

    ''' <summary>
    ''' Puerto de escucha de eventos.
    ''' </summary>
    ''' <remarks></remarks>
    Private mPort As Integer

    ''' <summary>
    ''' Fecha del último acceso a la red (cuando el cajero pidio su última conexión o cuando se le ha dado un comando y se le ha respondido o cualquier otra interacción con el cajero en una comunicación por red).
    ''' Cuando el cajero se resetea por completo, tarda unos 40 segundos. Así que sí a los 80 segundos no hemos detectado actividad de red, tenemos que forzar el reseteo del cajero.
    ''' </summary>
    ''' <remarks></remarks>
    Private UltimoAccesoRed As DateTime = DateTime.Now

#Region "Monitoriazación"

    ''' <summary>
    ''' Objeto de bloqueo para operaciones en el hilo.
    ''' </summary>
    ''' <remarks></remarks>
    Private Shared ObjetoBloqueo As New Object()

    ''' <summary>
    ''' Si está a falso se desactiva el hilo de listening.
    ''' </summary>
    ''' <remarks></remarks>
    Private ListeningActivo As Boolean = True


#End Region


    ''' <summary>
    ''' Genera un objeto manejador de eventos.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal Infinity As HAL_CashInfinity, ByVal Port As Integer)
        mInfinity = Infinity
        mPort = Port
        If (HiloDeEscucha Is Nothing) Then
            HiloDeEscucha = New System.Threading.Thread(AddressOf ProcesoEscucha)
        End If
        With HiloDeEscucha
            .IsBackground = True
            .Start()
        End With
    End Sub

    Public Sub FinalizarProceso()

        Try
            ListeningActivo = False
            HiloDeEscucha.Join(1000)
        Catch ex As Exception
        End Try

        Try
            If (HiloDeEscucha.ThreadState <> System.Threading.ThreadState.Stopped) Then
                HiloDeEscucha.Abort()
            End If
        Catch ex As Exception
        End Try
        mInfinity = Nothing

    End Sub


    Private Sub ActividadRedDetectada()
        SyncLock ObjetoBloqueo
            UltimoAccesoRed = DateTime.Now
        End SyncLock
        ' Informa a la clase de Infinity de que se ha detectado actividad en la Red
        mInfinity.xEventoActividadRed()
    End Sub

    Public Function ActividadRedError() As Boolean
        Dim TiempoDesdeUltimoAcceso As TimeSpan
        SyncLock ObjetoBloqueo
            TiempoDesdeUltimoAcceso = (DateTime.Now - UltimoAccesoRed)
        End SyncLock
        If TiempoDesdeUltimoAcceso.TotalMilliseconds > 80000 Then
            LogAdd($"ERROR ActividadRedError: {TiempoDesdeUltimoAcceso.TotalMilliseconds}", True)
            Return True
        Else
            Return False
        End If
    End Function


#Region "Procesamiento de mensajes de red entrante"

    ''' <summary>
    ''' Proceso de escucha de eventos. Esta función se ejecuta en un hilo independiente y está recibiendo todo el tiempo "aceptando" conexiones y a la espera de recibir eventos vía TCP.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ProcesoEscucha()

        Dim ListenerTCP As System.Net.Sockets.TcpListener = Nothing
        Dim ClienteTCP As System.Net.Sockets.TcpClient = Nothing
        Dim CanalRed As System.Net.Sockets.NetworkStream = Nothing

        Dim NumEvento As Long = 0
        Dim numDataRecv As Integer
        Dim ComandoRecvParcial As String = ""

        Try

            'Bucle mientras la escucha esté activa
            While ListeningActivo

                'Crea el escuchador:
                If (ListenerTCP Is Nothing) Then
                    ListenerTCP = New Net.Sockets.TcpListener(System.Net.IPAddress.Any, mPort)
                End If
                Try
                    ListenerTCP.Start()

                    'Envía el comando de registro para recibir los eventos
                    mInfinity.RegistraEventos()
                Catch ex As Exception
                    LogAdd($"EXCEPCIÓN ProcesoEscucha E: {ex.Message}", True)
                    System.Threading.Thread.Sleep(1000)
                    Continue While
                End Try

                'Sleep 1 segundo entre intentos de conexión
                System.Threading.Thread.Sleep(1000)

                If Not ListenerTCP.Pending() Then
                    System.Threading.Thread.Sleep(10)
                    Continue While
                End If

                ClienteTCP = ListenerTCP.AcceptTcpClient()
                'Aceptada la Conexión.
                ActividadRedDetectada() ' Actualiza el Tick del UltimoAcceso para resetear la comprobación de TIMEOUT.

                'Crea la conexión con el Cliente:
                CanalRed = ClienteTCP.GetStream()
                CanalRed.ReadTimeout = 60000
                'en teoria es más seguro inicializarlo aquí, que fuera del bucle. asi nos aseguramos que está inicializado en
                ' cada nueva conexión
                NumEvento = 0
                ComandoRecvParcial = ""

                Dim Buf(ClienteTCP.ReceiveBufferSize) As Byte

                'Bucle de aceptar mensajes recibidos:
                Do While ListeningActivo

                    Try

                        If (Not CanalRed.DataAvailable) Then

                            'En el caso de que el socket no esté bien, salimos del bucle 
                            'para no liarla, ya que podríamos estar esperando algo que no va a llegar
                            If (Not ClienteTCP.Client.Connected) Then
                                Exit Do
                            End If

                            'Comprueba si el último acceso fué hace más de 80 segundos. Se fuerza a reiniciar el sistema:
                            If (ActividadRedError()) Then
                                Exit Do
                            End If

                            'Sino pasa nada, se Sleep de 10 milisegundos y segueix esperant la resposta:
                            System.Threading.Thread.Sleep(10)
                            Continue Do

                        End If

                        ActividadRedDetectada() ' Actualiza el Tick del UltimoAcceso para resetear la comprobación de TIMEOUT.

                        'Si hay datos, los lee:
                        numDataRecv = CanalRed.Read(Buf, 0, ClienteTCP.ReceiveBufferSize)

                        If numDataRecv = 0 Then
                            ' En el caso que no haya datos disponibles saldra despues de cerrar el canal TCP
                            Exit Do
                        End If

                        ' Los mensajes llegan separados por un byte 0. Cada mensaje completo se pasa como String
                        ' a CheckRecvComand; el trozo final sin separador se guarda hasta el siguiente paquete.

                        Dim IndexMensaxRecv As Integer = 0
                        Dim IndexNewMensaxRecv As Integer = 0
                        'Hay datos, los Transcodificamos:
                        For IndexNewMensaxRecv = 0 To numDataRecv - 1
                            If (Buf(IndexNewMensaxRecv) = 0) Then ' SEPARADOR
                                ComandoRecvParcial &= Encoding.ASCII.GetString(Buf, IndexMensaxRecv, IndexNewMensaxRecv - IndexMensaxRecv)

                                CheckRecvComand(ComandoRecvParcial, NumEvento)

                                IndexMensaxRecv = IndexNewMensaxRecv + 1
                                ComandoRecvParcial = ""

                            ElseIf (IndexNewMensaxRecv = numDataRecv - 1) Then
                                ComandoRecvParcial &= Encoding.ASCII.GetString(Buf, IndexMensaxRecv, IndexNewMensaxRecv - IndexMensaxRecv + 1)

                            End If

                        Next IndexNewMensaxRecv

                    Catch ex As Net.Sockets.SocketException
                        LogAdd($"EXCEPCIÓN ProcesoEscucha A (SocketException): {ex.Message}", True)
                    Catch ex As System.IO.IOException
                        LogAdd($"EXCEPCIÓN ProcesoEscucha A (IOException): {ex.Message}", True)
                    Catch ex As Exception
                        LogAdd($"EXCEPCIÓN ProcesoEscucha A (Exception): {ex.Message}", True)

                    End Try

                Loop

                ' cierre de canal activo, pero el puerto sigue escuchando pues continua el bucle While ListeningActivo
                ' con cierre pues cuando el cajero deja de comunicar:
                Try
                    CierraCanalRed(CanalRed)
                    CierraClienteTCP(ClienteTCP)
                Catch ex As Exception
                    LogAdd($"SALIENDO ProcesoEscucha B: {ex.Message}")
                End Try

            End While

        Catch ex As Exception
            LogAdd($"SALIENDO ProcesoEscucha C: {ex.Message}", True)
        Finally
            CierraCanalRed(CanalRed)
            CierraClienteTCP(ClienteTCP)
            CierraEscuchaTCP(ListenerTCP)
        End Try

        LogAdd("SALIENDO ProcesoEscucha D")

    End Sub


    Private Sub CierraCanalRed(ByVal CanalRed As System.Net.Sockets.NetworkStream)
        Try
            If CanalRed Is Nothing Then Exit Sub
            CanalRed.Close()
            CanalRed = Nothing
        Catch ex As Exception
            LogAdd($"EXCEPCIÓN CierraCanalRed: {ex.Message}", True)
        End Try
    End Sub

    Private Sub CierraClienteTCP(ByVal ClienteTcp As Net.Sockets.TcpClient)
        Try
            If ClienteTcp Is Nothing Then Exit Sub
            ClienteTcp.Close()
            ClienteTcp = Nothing
        Catch ex As Exception
            LogAdd($"EXCEPCIÓN CierraClienteTCP: {ex.Message}", True)
        End Try
    End Sub

    Private Sub CierraEscuchaTCP(ByVal EscuchaTcp As Net.Sockets.TcpListener)
        Try
            EscuchaTcp.Stop()
        Catch ex As Exception
            LogAdd($"EXCEPCIÓN CierraEscuchaTCP: {ex.Message}", True)
        End Try
    End Sub

    Private Function GetStatusCode(ByVal sIn As String, ByVal ValorSiError As HAL_CashInfinity.STATUS_CODE) As HAL_CashInfinity.STATUS_CODE
        Try
            If String.IsNullOrEmpty(sIn) Then Return ValorSiError
            GetStatusCode = CType(CInt(sIn), HAL_CashInfinity.STATUS_CODE)
        Catch ex As Exception
            GetStatusCode = ValorSiError
        End Try
    End Function


    ''' <summary>
    ''' Analiza el XML de eventos recibido por la red y lo traslada a la clase de Infinity.
    ''' </summary>
    ''' <param name="returndata">Texto del comando recibido por red</param>
    ''' <remarks></remarks>
    Private Sub CheckRecvComand(ByVal returndata As String, ByVal nEventRecvCount As Long)

        Try
            Dim XDoc As New XmlDocument()
            XDoc.LoadXml(returndata)

            Dim XList As Xml.XmlNodeList = XDoc.SelectNodes("/BbxEventRequest/*")

            Dim XNodo As XmlNode
            Dim DepositCountMonitorInicializado As Boolean
            For Each XNodo In XList

                If XNodo.Name = "HeartBeatEvent" Then
                    mInfinity.xEventoHeartBeat()
                End If

                If XNodo.Name = "DispenseDetailsEvent" Then
                    For Each XDispensado As XmlNode In XNodo.SelectNodes("./Denomination")
                        Try
                            Dim FV As Integer = CInt(XDispensado.Attributes("fv").Value)
                            Dim Billetes As Integer = CInt(XDispensado.SelectSingleNode("./Piece").InnerText)
                            mInfinity.xEventoDispenseDetail(FV, Billetes)
                        Catch ex As Exception
                            ' No hay parámetros fv ni Piece tal y como se ve
                        End Try
                    Next
                End If

                If XNodo.Name = "StatusChangeEvent" Then
                    Dim XNodoXStatus As XmlNode = XNodo.SelectSingleNode("./Status")
                    Dim nStatus As HAL_CashInfinity.STATUS_CODE = GetStatusCode(XNodoXStatus.InnerText, HAL_CashInfinity.STATUS_CODE.xERROR)
                    If nStatus <> HAL_CashInfinity.STATUS_CODE.xERROR Then
                        ' Asigna status
                        mInfinity.xEventoAsignaStatus(nStatus)
                    End If

                    If nStatus = HAL_CashInfinity.STATUS_CODE.DEPOSIT_WAIT OrElse nStatus = HAL_CashInfinity.STATUS_CODE.DEPOSIT_COUNTING OrElse nStatus = HAL_CashInfinity.STATUS_CODE.CALCREPLENISH Then
                        Dim nCantidad As Integer
                        If NodoXML_ExtraerAmount(XNodo, nCantidad) Then
                            ' Asigna cantidades (de momento sólo es informativo, no hay un evento como tal)
                            mInfinity.xEventoAsignarCantidad(nCantidad)
                        End If
                    ElseIf nStatus = HAL_CashInfinity.STATUS_CODE.DISPENSE Then
                        Dim nCantidad As Integer
                        If NodoXML_ExtraerAmount(XNodo, nCantidad) Then
                            mInfinity.xEventoDispense(nCantidad)
                        End If
                    ElseIf nStatus = HAL_CashInfinity.STATUS_CODE.DISPENSEREMOVWAIT Then

                        mInfinity.xEventoEsperandoRetiradaEfectivo()
                    End If
                End If

            Next


            XList = XDoc.SelectNodes("/BbxEventRequest/GlyCashierEvent/eventDepositCountMonitor/*")
            For Each XNodo In XList
                If Not DepositCountMonitorInicializado Then
                    DepositCountMonitorInicializado = True
                    ' Inicializamos todos los capturadores a unos valores coherentes por defecto.
                    Dim DeviceID As Integer = CInt(XNodo.ParentNode.Attributes("devid").Value)
                    mInfinity.xEventoInventarioDepositoInicializar(DeviceID)
                End If

                '     <eventDepositCountMonitor type="Img_eventDepositCountMonitor" devid="1" bktid="0" num="0">
                '        <Denomination fv="50" readerMode="0" fc="0" num="0">
                '            <Piece>0</Piece>
                '            <Suspect>0</Suspect>
                '            <Status>256</Status>
                '        </Denomination>
                '        <Denomination fv="500" readerMode="0" fc="0" num="0">
                '            <Piece>0</Piece>
                '            <Suspect>0</Suspect>
                '            <Status>512</Status>
                '        </Denomination>
                '    </eventDepositCountMonitor>

                If XNodo.Name = "Denomination" Then
                    Dim FV As Integer = CInt(XNodo.Attributes("fv").Value)
                    ' Obtenemos los valores
                    Dim Billetes As Integer
                    Dim Status As Integer
                    For Each XNodoIn As XmlNode In XNodo.ChildNodes
                        If XNodoIn.Name = "Piece" Then Billetes = CInt(XNodoIn.InnerText)
                        If XNodoIn.Name = "Status" Then Status = CInt(XNodoIn.InnerText)
                    Next
                    ' Asignamos
                    mInfinity.xEventoInventarioDepositoActualizar(FV, Billetes, Status)
                End If

            Next

        Catch ex As Exception
            LogAdd($"EXCEPCIÓN CheckRecvComand: {ex.Message}", True)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Devuelve el Status de iInfinity en formato legible por el usuario.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDeviceStatusIDString(ByVal strID As String) As String
        Dim StatusId As Long
        StatusId = CLng(strID)
        Select Case StatusId
            Case 0
                Return "STATUS_INTERNAL_ERROR"
            Case 1
                Return "STATUS_IDLE"
            Case 2
                Return "STATUS_COUNTING"
            Case 3
                Return "STATUS_USING_OWN"
            Case 4
                Return "STATUS_BUSY"
            Case 5
                Return "STATUS_ERROR"
            Case 6
                Return "STATUS_ERROR_COMMUNICATION"
            Case 7
                Return "STATUS_DLL_INITIALIZE_BUSY"
        End Select
        Return "Unknown:" & strID
    End Function

    ''' <summary>
    ''' Devuelve la posición del dispositivo de iInfinity en formato legible por el usuario.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDevicePositionIDString(ByVal strID As String) As String
        Select Case CLng(strID)
            Case 1
                Return "ENTRANCE"
            Case 2
                Return "EXIT"
            Case 3
                Return "CPS1_COUNTER"
            Case 4
                Return "CPS2_COUNTER"
            Case 5
                Return "CPS3_COUNTER"
            Case 6
                Return "CPS4_COUNTER"
            Case 7
                Return "CPS5_COUNTER"
            Case 8
                Return "CPS6_COUNTER"
            Case 9
                Return "CPS7_COUNTER"
            Case 10
                Return "CPS8_COUNTER"
            Case 11
                Return "CONTAINER_C1_COUNTER"
            Case 12
                Return "CONTAINER_C2_COUNTER"
            Case 13
                Return "CONTAINER_C3_COUNTER"
            Case 14
                Return "CONTAINER_C4A_COUNTER"
            Case 15
                Return "CONTAINER_C4B_COUNTER"
            Case 16
                Return "CPS1_C3_COUNTER"
            Case 17
                Return "CPS2_C3_COUNTER"
            Case 18
                Return "CPS3_C3_COUNTER"
            Case 19
                Return "CAPTUREBIN_COUNTER"
            Case 20
                Return "CONTAINER_FIT_COUNTER"
            Case 21
                Return "COLLECTION_BOX"
            Case 22
                Return "CPS4_C3_COUNTER"
            Case 23
                Return "CPS5_C3_COUNTER"
            Case 24
                Return "CPS6_C3_COUNTER"
            Case 25
                Return "CPS7_C3_COUNTER"
            Case 26
                Return "CPS8_C3_COUNTER"
            Case 27
                Return "ESCROW"
            Case 28
                Return "CPS9_COUNTER"
            Case 29
                Return "CPS10_COUNTER"
            Case 30
                Return "CPS9_C3_COUNTER"
            Case 31
                Return "CPS10_C3_COUNTER"
            Case 32
                Return "CPS1_C4B_COUNTER"
            Case 33
                Return "CPS2_C4B_COUNTER"
            Case 34
                Return "CPS3_C4B_COUNTER"
            Case 35
                Return "CPS4_C4B_COUNTER"
            Case 36
                Return "CPS5_C4B_COUNTER"
            Case 37
                Return "CPS6_C4B_COUNTER"
            Case 38
                Return "CPS7_C4B_COUNTER"
            Case 39
                Return "CPS8_C4B_COUNTER"
            Case 40
                Return "CPS9_C4B_COUNTER"
            Case 41
                Return "CPS10_C4B_COUNTER"
            Case 42
                Return "RCW100_JAM_DOOR"
            Case 43
                Return "RCW100_TRANSPORT_UNIT"
            Case 44
                Return "RCW100_ENTRANCE_UNIT"
            Case 45
                Return "RBW100_MAINTE_DOOR"
            Case 46
                Return "RBW100_UPPER_DOOR"
            Case 47
                Return "RBW100_IF_CASETTE"
            Case 48
                Return "RBW100_STACK_CASETTE"
            Case 49
                Return "CPS1_C2_COUNTER"
            Case 50
                Return "CPS2_C2_COUNTER"
            Case 51
                Return "CPS3_C2_COUNTER"
            Case 52
                Return "CPS4_C2_COUNTER"
            Case 53
                Return "CPS5_C2_COUNTER"
            Case 54
                Return "CPS6_C2_COUNTER"
            Case 55
                Return "CPS7_C2_COUNTER"
            Case 56
                Return "CPS8_C2_COUNTER"
            Case 57
                Return "CPS9_C2_COUNTER"
            Case 58
                Return "CPS10_C2_COUNTER"
            Case 64
                Return "UPPER_UNIT"
            Case 65
                Return "LOWER_UNIT"
            Case 73
                Return "COFB"
            Case 74
                Return "MIXED STACKER"
        End Select
        Return "Unknown:" & strID
    End Function

    Public Function GetDoorIDString(ByVal strID As String) As String
        Select Case CLng(strID)
            Case 1
                Return "COLLECTION DOOR"
            Case 2
                Return "MAINTENANCE DOOR"
            Case 73
                Return "COFB"
        End Select
        Return "Unknown:" & strID
    End Function

    Private Function NodoXML_ExtraerAmount(ByVal Nodo As XmlNode, ByRef Cantidad As Integer) As Boolean
        Try
            Dim NodoXAmountReady As XmlNode = Nodo.SelectSingleNode("./Amount")
            Cantidad = CInt(NodoXAmountReady.InnerText)
            Return True
        Catch ex As Exception
            Cantidad = 0
            LogAdd($"EXCEPCIÓN NodoXML_ExtraerAmount: {ex.Message}", True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Envia un mensaje de LOG validando que se tiene que enviar.
    ''' </summary>
    ''' <param name="mensaje"></param>
    ''' <remarks></remarks>
    Private Sub LogAdd(ByVal mensaje As String, Optional ByVal ForzarLog As Boolean = False)
        If HAL_CashInfinity.LogProfundo OrElse ForzarLog Then zLogPerifericos.Add(mensaje)
    End Sub

End Class
