''' <summary>
''' Drives an external cash application by exchanging files in a shared directory: each request or
''' cancel is written as base64-encoded UTF-8 JSON, and a FileSystemWatcher sets flags that polling
''' loops wait on. The constructor checks the directory and heartbeat file, starts the watcher, then
''' confirms the application is alive by deleting Heartbeat.json and waiting for it to be recreated.
''' EntradaDineroIniciar and PagoDirecto both go through OperationRequest, which blocks until the
''' matching response file appears, reads it with retries, deserializes it and deletes it.
''' EntradaDineroFinalizar can send a cancel for the current transaction ID while that wait is
''' pumping messages.
''' </summary>
Public Class HAL_CajonImaCash
    Inherits HAL_CajonAutomatico

    ''' <summary>
    ''' Shared by all instances; when False, only calls to LogAdd with ForzarLog set are written.
    ''' </summary>
    Public Shared ActivarLog As Boolean = False

    Private _DirectorioImaCash As String
    Private ReadOnly HeartbeatFichero As String = "Heartbeat.json"
    ''' <summary>
    ''' Milliseconds, so 10 seconds; used both for the heartbeat check and for the wait after a
    ''' cancel is written.
    ''' </summary>
    Private ReadOnly HeartbeatTimeout As Integer = 10000
    ''' <summary>
    ''' 300 seconds, so a cash operation may block its caller for up to five minutes.
    ''' </summary>
    Private ReadOnly OperationTimeout As Integer = 300 * 1000
    Private HeartbeatPath As String
    Private HeartbeatCreated As Boolean

    Private ReadOnly OperationRequestFichero As String = "Operation.request.json"
    Private ReadOnly SufijoRequest As String = ".request.json"
    Private ReadOnly SufijoResponse As String = ".response.json"
    Private ReadOnly SufijoCancel As String = ".cancel.json"

    ''' <summary>
    ''' Full path of the response file expected for the operation in progress; the watcher events
    ''' compare against it, so it must be set before the request file is written.
    ''' </summary>
    Private OperationResponsePath As String
    Private RequestDeleted As Boolean
    Private ResponseCreated As Boolean

    Private WithEvents FSW As IO.FileSystemWatcher

    ''' <summary>
    ''' Holds the PosID of the last request; EntradaDineroFinalizar uses it to name the cancel file.
    ''' </summary>
    Private sIDtransaccion As String
    Private mTotalDineroEntrado As Decimal = 0
    Private mTransaccionCantidadNoPagada As Decimal = 0
    Private mOperacionCancelada As Boolean = False
    Private sMensajeErrorActivo As String = ""
    Private sMensajeErrorPago As String = ""
    Private sMensajesAviso As String = ""

    ''' <summary>
    ''' Any check that fails sets ErrorCreacionDispositivo and returns before Habilitar, so the
    ''' drawer is left without being enabled.
    ''' </summary>
    Public Sub New(ByVal nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas As DataRow())
        MyBase.New(nDecimales, drCajonAutomatico)

        ' ESTRUCTURA ===================================================================================================
        ' Casi el mismo ctor que el padre pero sin Modelo ni Firmware

        mNecesitaLiberarseEnMenuGeneral = True

        mAdmiteContabilidad = False ' El Backoffice actual no soporta los tipos del lector
        mAdmiteRecaudacion = False  ' El componente de momento no admite las operaciones de recaudación
        mAdmitePagoDesglosado = False
        mAdmiteCambioDirecto = True
        mAdmiteBackOffice = False
        mAdmiteFPAlternativa = False
        mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.NoImplementado

        ' The directory comes from the ImaCashDirectorio column of the drawer's configuration row.
        _DirectorioImaCash = drCajonAutomatico("ImaCashDirectorio").ToString

        If String.IsNullOrWhiteSpace(_DirectorioImaCash) OrElse Not My.Computer.FileSystem.DirectoryExists(_DirectorioImaCash) Then
            ErrorCreacionDispositivo = String.Format("IMACASH: EL DIRECTORIO ESPEFICIFICADO NO EXISTE")
            Exit Sub
        End If

        HeartbeatPath = IO.Path.Combine(_DirectorioImaCash, HeartbeatFichero)
        ' The heartbeat file must already exist; it is deleted and awaited in GetHeartbeatInfo, so
        ' its absence means the external application has not started.
        If Not My.Computer.FileSystem.FileExists(HeartbeatPath) Then
            ErrorCreacionDispositivo = String.Format("IMACASH: APLICACIÓN NO INICIADA")
            Exit Sub
        End If

        ' The watcher has to be raising events before GetHeartbeatInfo runs, because only
        ' FSW_Created sets HeartbeatCreated; without it the heartbeat check would always time out.
        FSW = New IO.FileSystemWatcher(_DirectorioImaCash)
        FSW.NotifyFilter = IO.NotifyFilters.Attributes Or IO.NotifyFilters.CreationTime Or IO.NotifyFilters.DirectoryName Or IO.NotifyFilters.FileName Or
                           IO.NotifyFilters.LastAccess Or IO.NotifyFilters.LastWrite Or IO.NotifyFilters.Security Or IO.NotifyFilters.Size
        FSW.EnableRaisingEvents = True

        Dim HeartbeatInfo As ImaCashHeartbeat = GetHeartbeatInfo()
        If Not HeartbeatInfo.IsOK Then
            ErrorCreacionDispositivo = HeartbeatInfo.ErrorMessage
            Exit Sub
        End If

        Habilitar(True)

    End Sub

    ' TRATAMIENTO FICHEROS JSON =======================================================================================

    Private Sub FSW_Created(ByVal sender As Object, ByVal e As IO.FileSystemEventArgs) Handles FSW.Created
        ' Runs on a watcher thread; it only sets flags that the polling loops on the caller's
        ' thread read.
        If e IsNot Nothing AndAlso Not String.IsNullOrEmpty(e.Name) Then
            ' The heartbeat is matched by bare file name, while the response is matched by full
            ' path against OperationResponsePath.
            If e.Name = HeartbeatFichero Then
                HeartbeatCreated = True
            End If

            If e.FullPath = OperationResponsePath Then
                ResponseCreated = True
            End If

            LogAdd(String.Format("Fichero creado:  {0}", e.FullPath))
        End If
    End Sub

    ''' <summary>
    ''' A response that appears by another file being renamed to the expected name also ends the
    ''' wait.
    ''' </summary>
    Private Sub FSW_Renamed(ByVal sender As Object, ByVal e As IO.RenamedEventArgs) Handles FSW.Renamed
        If e IsNot Nothing AndAlso Not String.IsNullOrEmpty(e.Name) Then
            If e.FullPath = OperationResponsePath Then
                ResponseCreated = True
            End If
            LogAdd(String.Format("Fichero renombrado:  {0}", e.FullPath))
        End If
    End Sub

    Private Sub FSW_Deleted(ByVal sender As Object, ByVal e As IO.FileSystemEventArgs) Handles FSW.Deleted
        If e IsNot Nothing AndAlso Not String.IsNullOrEmpty(e.Name) Then
            If e.Name.EndsWith(SufijoResponse) Then
                RequestDeleted = True
            End If
            LogAdd(String.Format("Fichero borrado: {0}", e.FullPath))
        End If
    End Sub

    ''' <summary>
    ''' Deleting the heartbeat and waiting up to 10 seconds, checking every 10 ms, for it to be
    ''' created again shows the external application is running; the recreated file is then read and
    ''' deserialized.
    ''' </summary>
    Private Function GetHeartbeatInfo() As ImaCashHeartbeat
        Dim dtMax As Date = Date.Now.AddMilliseconds(HeartbeatTimeout)
        Try
            HeartbeatCreated = False
            My.Computer.FileSystem.DeleteFile(HeartbeatPath)

            While Not HeartbeatCreated AndAlso Date.Now < dtMax
                Threading.Thread.Sleep(10)
                Application.DoEvents()
            End While

            If Not HeartbeatCreated Then
                Return New ImaCashHeartbeat("IMACASH: APLICACIÓN NO INICIADA")
            End If
        Catch ex As Exception
            Return New ImaCashHeartbeat(String.Format("IMACASH: ERROR LEYENDO HEARTBEAT: {0}", ex.Message))
        End Try

        Return ImaCashHeartbeat.Deserializa(ReadAllTextSeguro(HeartbeatPath))
    End Function

    Private Function OperationRequest(ByVal cantidad As Decimal) As ImaCashOperationResponse
        Dim dtStart As Date = Date.Now
        ' The ID is "T", terminal, origin and a millisecond timestamp joined by dashes, so two
        ' requests from the same terminal and origin in the same millisecond would share a name.
        Dim PosID As String = String.Format("T{0}-{1}-{2}", TrazaTerminal, TrazaOrigen.ToString, dtStart.ToString("yyMMdd-HHmmss-fff"))
        Dim kAssign As String = String.Format("Term.{0}", TrazaTerminal)
        Dim empleadoID As String = TrazaOperador
        ' A fixed placeholder is sent when no operator is known, so EmployeeID is never empty.
        If String.IsNullOrEmpty(empleadoID) Then empleadoID = "empleadoID"

        ' Fuera del try
        sIDtransaccion = PosID

        Dim OperationRequestPath As String = IO.Path.Combine(_DirectorioImaCash, PosID & SufijoRequest)
        OperationResponsePath = IO.Path.Combine(_DirectorioImaCash, PosID & SufijoResponse)

        ' Any leftover request file, whatever its ID, blocks a new operation; cancel files use a
        ' different suffix and are not counted.
        If IO.Directory.GetFiles(_DirectorioImaCash, "*" & SufijoRequest).Length > 0 Then
            Return New ImaCashOperationResponse("ERROR: OPERACIÓN PREVIA NO FINALIZADA")
        End If

        Dim oRequest As New ImaCashOperationRequest
        With oRequest
            .TransactionID = sIDtransaccion
            ' The amount is sent as the integer produced by ConjuntoDinero.DecimalToInteger;
            ' PagoDirecto passes a negative amount here.
            .Amount = ConjuntoDinero.DecimalToInteger(cantidad).ToString
            .EmployeeID = empleadoID
            .PosID = kAssign
            .DateTime = dtStart.ToString("yyyy-MM-dd HH:mm:ss")
        End With

        Dim dataStr As String
        Try
            dataStr = Newtonsoft.Json.JsonConvert.SerializeObject(oRequest)
        Catch ex As Exception
            Return New ImaCashOperationResponse(String.Format("ERROR SERIALIZACIÓN: {0}", ex.Message))
        End Try
        Try
            LogAdd(String.Format("OperationRequest {0} -------------------------------------------------", cantidad))

            Dim base64 As String = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(dataStr))

            ' Both flags are reset before writing, so a response event from an earlier operation
            ' cannot end this wait.
            RequestDeleted = False
            ResponseCreated = False
            My.Computer.FileSystem.WriteAllText(OperationRequestPath, base64, False)

            ' This blocks until the response file appears, or until OperationTimeout passes, after
            ' which the missing response is reported below. DoEvents keeps the form responsive in
            ' the meantime.
            Dim dtMax As Date = Date.Now.AddMilliseconds(OperationTimeout)
            While Not ResponseCreated AndAlso Date.Now < dtMax
                Application.DoEvents()
                Threading.Thread.Sleep(100)
            End While

            LogAdd("OperationRequest / ResponseCreated")

            ' The file is read even after a timeout, in case the response exists but its event was
            ' missed; if it is absent, an empty string comes back and the not-found error is
            ' returned.
            Dim strResult As String = ReadAllTextSeguro(OperationResponsePath)

            If String.IsNullOrEmpty(strResult) Then
                LogAdd("OperationRequest / IMACASH: FICHERO DE RESPUESTA NO ENCONTRADO")
                Return New ImaCashOperationResponse("IMACASH: FICHERO DE RESPUESTA NO ENCONTRADO")
            Else
                LogAdd("OperationRequest / Fichero leido")
            End If

            Dim ret As ImaCashOperationResponse = ImaCashOperationResponse.Deserializa(strResult)
            ' The response is deleted only after deserializing; if deserialization throws, the
            ' file stays and the exception becomes an error response below.
            My.Computer.FileSystem.DeleteFile(OperationResponsePath)

            LogAdd("OperationRequest / Fichero borrado ====================================")

            Return ret

        Catch ex As Exception
            Dim err As String = String.Format("Excepción OperationRequest: {0}", ex.Message)
            LogAdd(err, True)
            Return New ImaCashOperationResponse(err)
        End Try

    End Function

    ''' <summary>
    ''' Makes up to six read attempts (n runs 1 to 6), sleeping 300 ms after each empty result, so
    ''' roughly 1.8 seconds at most; it returns an empty string at once if the file does not exist.
    ''' </summary>
    Private Function ReadAllTextSeguro(ByVal OperationResponsePath As String) As String
        Dim ret As String = Nothing
        Dim n As Integer = 0

        Do
            n += 1

            If Not My.Computer.FileSystem.FileExists(OperationResponsePath) Then
                Return ""
            End If

            Try
                ret = LeerFicheroSinBloquear(OperationResponsePath)
            Catch ex As Exception
                ret = Nothing
            End Try
            If String.IsNullOrEmpty(ret) Then
                Threading.Thread.Sleep(300)
                Application.DoEvents()
            End If

        Loop While String.IsNullOrEmpty(ret) AndAlso n <= 5

        Return ret
    End Function

    Private Function LeerFicheroSinBloquear(sFile As String) As String
        Try
            ' Sharing ReadWrite lets the read proceed while the external application may still
            ' hold the file open; any failure yields an empty string, which the caller retries.
            Dim fs As New IO.FileStream(sFile, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            Using sr As New IO.StreamReader(fs)
                Return sr.ReadToEnd()
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Function FicheroEnUso(ByVal sFile As String) As Boolean
        Try
            Using fs As New IO.FileStream(sFile, System.IO.FileMode.Open, System.IO.FileAccess.ReadWrite, System.IO.FileShare.None)
                Return False
            End Using
        Catch exc As Exception
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Returns an empty string on success; otherwise it returns an error text.
    ''' </summary>
    Private Function OperationCancel(ByVal transactionID As String) As String

        Dim OperationCancelPath As String = IO.Path.Combine(_DirectorioImaCash, transactionID & SufijoCancel)

        Dim oCancel As New ImaCashOperationCancel
        With oCancel
            .TransactionID = transactionID
            .DateTime = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End With

        Dim dataStr As String
        Try
            dataStr = Newtonsoft.Json.JsonConvert.SerializeObject(oCancel)
        Catch ex As Exception
            Return String.Format("ERROR SERIALIZACIÓN: {0}", ex.Message)
        End Try

        Try
            Dim base64 As String = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(dataStr))

            RequestDeleted = False
            ' The wait uses the same ResponseCreated flag, which only the pending operation's
            ' response file sets, so it ends when that response appears or after 10 seconds.
            ResponseCreated = False
            My.Computer.FileSystem.WriteAllText(OperationCancelPath, base64, False)

            Dim dtMax As Date = Date.Now.AddMilliseconds(HeartbeatTimeout)
            While Not ResponseCreated AndAlso Date.Now < dtMax
                Application.DoEvents()
                Threading.Thread.Sleep(100)
            End While

        Catch ex As Exception
            Return String.Format("ERROR CANCEL: {0}", ex.Message)
        End Try

        Return ""

    End Function

    ' MÉTODOS PUBLICOS ABSTRACTOS =====================================================================================

    Public Overrides Function AdmiteCancelarCobro() As Boolean
        Return False
    End Function

    Public Overrides Function PagoDirecto(ByVal Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, ByVal Origen As OrigenTransaccion) As String
        sMensajeErrorPago = ""
        CambiosAnyadidos = 0

        Try
            ' The negated amount tells the external application this is a payout; CambiosAnyadidos
            ' stays 0 and an empty return means success.
            Dim oResponse As ImaCashOperationResponse = OperationRequest(-Cantidad)
            If Not oResponse.IsOK Then
                sMensajeErrorPago = oResponse.ErrorMessage
                If String.IsNullOrWhiteSpace(sMensajeErrorPago) Then sMensajeErrorPago = "ERROR"
            End If
        Catch ex As Exception
            sMensajeErrorPago = ex.Message
        End Try

        ' Every failure is also raised as a drawer warning before being returned.
        If sMensajeErrorPago <> "" Then
            zLanzarAvisoCajon(sMensajeErrorPago)
        End If

        Return sMensajeErrorPago
    End Function

    Public Overrides Function EntradaDineroIniciar(ByVal TotalDeseado As Decimal, Optional Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String
        mTotalDineroEntrado = 0
        mTransaccionCantidadNoPagada = TotalDeseado
        sMensajeErrorActivo = ""
        mOperacionCancelada = False
        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)

        ' A zero amount returns a translated message without contacting the external application.
        If TotalDeseado = 0 Then
            Return Traducs.Traducs.Traduc(22623)
        End If

        Try
            Dim oResponse As ImaCashOperationResponse = OperationRequest(TotalDeseado)
            If oResponse.IsOK Then
                mTotalDineroEntrado = oResponse.DecimalInputAmount()

                ' A shortfall is warned about but then reported as the full amount: wanting 10 and
                ' receiving 8 raises the warning and still reports 10 as entered.
                If mTotalDineroEntrado < TotalDeseado Then
                    zLanzarAvisoCajon(String.Format("El valor desde Imacash ({0}€) es inferior al valor deseado ({1}€)", mTotalDineroEntrado, TotalDeseado))
                    mTotalDineroEntrado = TotalDeseado
                End If
                mTransaccionCantidadNoPagada = 0
                zLanzarHayEntradaDinero(mTotalDineroEntrado)
            ElseIf oResponse.IsCancel Then
                mTotalDineroEntrado = 0
                mTransaccionCantidadNoPagada = 0
                zLanzarHayEntradaDinero(0)
                ' mOperacionCancelada, also set by EntradaDineroFinalizar, ensures the external
                ' finalization is raised at most once per operation.
                If Not mOperacionCancelada Then
                    zLanzarProcesoFinalizarExterno(True)
                    mOperacionCancelada = True
                End If
                sMensajeErrorActivo = "OPERACIÓN CANCELADA POR EL USUARIO"
            Else
                sMensajeErrorActivo = oResponse.ErrorMessage
                If String.IsNullOrWhiteSpace(sMensajeErrorActivo) Then sMensajeErrorActivo = "ERROR"

                mTotalDineroEntrado = 0
                mTransaccionCantidadNoPagada = 0
                zLanzarHayEntradaDinero(0)
                ' On failure the external process is finalized with False, unlike the cancel
                ' branch above; an exception reaches the Catch below without raising any event.
                zLanzarProcesoFinalizarExterno(False)
            End If
        Catch ex As Exception
            sMensajeErrorActivo = ex.Message
        End Try

        Return sMensajeErrorActivo
    End Function

    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        Dim sMensajeError As String = ""
        ' A cancel is sent only once and only when the caller asks for it; calling without
        ' HeCancelado returns an empty string and does nothing.
        If HeCancelado AndAlso Not mOperacionCancelada Then
            mOperacionCancelada = True
            sMensajeError = OperationCancel(sIDtransaccion)
        End If
        Return sMensajeError
    End Function

    Public Overrides Function TotalDineroEntrado() As Decimal
        If Not mActivo Then
            Return 0
        End If

        Return mTotalDineroEntrado
    End Function

    Public Overrides Function CantidadNoPagada() As Decimal
        If Not mActivo Then
            Return 0
        End If

        Return mTransaccionCantidadNoPagada
    End Function

    ''' <summary>
    ''' While active it returns an empty string whatever the tipo; errors surface through the return
    ''' values of EntradaDineroIniciar and PagoDirecto.
    ''' </summary>
    Public Overrides Function DameErrorCobro(ByVal tipo As EstadoProcesoCobro) As String
        If Not mActivo Then
            Return Traducs.Traducs.Traduc(4010)
        End If

        Return ""
    End Function

    Public Overrides Function DameErrorPago() As String
        If Not mActivo Then
            Return Traducs.Traducs.Traduc(4010)
        End If

        Return ""
    End Function

    Public Overrides Function DameAvisos() As String
        If Not mActivo Then
            Return Traducs.Traducs.Traduc(4010)
        End If

        Return sMensajesAviso
    End Function

    ' MÉTODOS PRIVADOS DEL OBJETO =====================================================================================

    Protected Overrides Sub LiberarRecursos()
        ' Disposing the watcher stops further events; any exception while disposing is ignored.
        If FSW IsNot Nothing Then
            Try
                mCobroAutomaticoCancelado = True
                FSW.Dispose()
                FSW = Nothing
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub LogAdd(ByVal mensaje As String, Optional ByVal ForzarLog As Boolean = False)
        If ActivarLog OrElse ForzarLog Then
            ' Each entry is prefixed with "Imacash" so it can be told apart in the shared
            ' peripherals log.
            zLogPerifericos.Add(String.Format("Imacash {0}", mensaje))
        End If
    End Sub

End Class
