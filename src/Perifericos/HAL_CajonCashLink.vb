Imports System.IO
Imports System.Threading
Imports Newtonsoft.Json
Imports Traducs.Traducs

''' <summary>
''' Drives an external CashLink application purely through files in a shared directory. Each request
''' is written as a Base64-encoded JSON file named after a transaction ID, and a FileSystemWatcher
''' sets flags when the matching response or heartbeat file appears. Polling loops wait on those
''' flags while pumping the message loop with DoEvents.
''' </summary>
Public Class HAL_CajonCashLink
    Inherits HAL_CajonAutomatico

    ''' <summary>
    ''' Shared by every instance; LogAdd writes only when ActivarLog is True or the caller forces
    ''' the entry.
    ''' </summary>
    Public Shared Usable As Boolean = False
    Public Shared ActivarLog As Boolean = False

    Private _DirectorioCashLink As String

    Private ReadOnly HeartbeatFichero As String = "Heartbeat.json"
    ''' <summary>
    ''' 10000 ms, so 10 seconds; used both for the heartbeat wait and for the wait after a cancel
    ''' file is written.
    ''' </summary>
    Private ReadOnly HeartbeatTimeout As Integer = 10000
    ''' <summary>
    ''' 300 * 1000 ms is 300000 ms, so OperationRequest waits up to five minutes for CashLink to
    ''' write the response.
    ''' </summary>
    Private ReadOnly OperationTimeout As Integer = 300 * 1000
    Private HeartbeatPath As String
    ''' <summary>
    ''' Set by the watcher's event handler and read by the polling loop in GetHeartbeatInfo; it is
    ''' cleared before the heartbeat file is deleted.
    ''' </summary>
    Private HeartbeatCreated As Boolean

    ''' <summary>
    ''' Taken from the heartbeat in the constructor; AdmiteCancelarCobro returns its negation.
    ''' </summary>
    Public ExternalUI As Boolean = False

    Private ReadOnly OperationRequestFichero As String = "Operation.request.json"
    Private ReadOnly SufijoRequest As String = ".request.json"
    Private ReadOnly SufijoResponse As String = ".response.json"
    Private ReadOnly SufijoCancel As String = ".cancel.json"
    ''' <summary>
    ''' Full path of the response expected for the current transaction. The watcher handlers compare
    ''' e.FullPath against it exactly, so both must be built from the same directory string.
    ''' </summary>
    Private OperationResponsePath As String
    Private RequestDeleted As Boolean
    Private ResponseCreated As Boolean

    Private WithEvents FSW As FileSystemWatcher

    ''' <summary>
    ''' Remembers the last transaction ID so EntradaDineroFinalizar can write a cancel file for that
    ''' operation.
    ''' </summary>
    Private sIDtransaccion As String

    Private mTotalDineroEntrado As Decimal = 0
    Private mTransaccionCantidadNoPagada As Decimal = 0
    Private mOperacionCancelada As Boolean = False
    Private sMensajeErrorActivo As String = ""
    Private sMensajeErrorPago As String = ""
    Private sMensajesAviso As String = ""

    ''' <summary>
    ''' Every failed check sets ErrorCreacionDispositivo and leaves before Habilitar(True), so only
    ''' a directory that exists, a present heartbeat file and a heartbeat reporting OK enable the
    ''' device.
    ''' </summary>
    Public Sub New(nDecimales As Integer, drCajonAutomatico As DataRow, DrMonedas() As DataRow)
        MyBase.New(nDecimales, drCajonAutomatico)
        Me.mNecesitaLiberarseEnMenuGeneral = True
        Me.mAdmiteContabilidad = False
        Me.mAdmiteRecaudacion = False
        Me.mAdmitePagoDesglosado = False
        Me.mAdmiteCambioDirecto = True
        Me.mAdmiteBackOffice = False
        Me.mAdmiteFPAlternativa = False
        Me.mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.NoImplementado

        _DirectorioCashLink = drCajonAutomatico("ImaCashDirectorio").ToString
        If String.IsNullOrWhiteSpace(_DirectorioCashLink) OrElse Not My.Computer.FileSystem.DirectoryExists(_DirectorioCashLink) Then
            Me.ErrorCreacionDispositivo = $"CashLink: EL DIRECTORIO ESPEFICIFICADO NO EXISTE"
            Exit Sub
        End If

        HeartbeatPath = System.IO.Path.Combine(_DirectorioCashLink, HeartbeatFichero)
        ' The heartbeat file must already exist; its absence is reported as the application not
        ' being started.
        If Not My.Computer.FileSystem.FileExists(HeartbeatPath) Then
            Me.ErrorCreacionDispositivo = $"CashLink: APLICACIÓN NO INICIADA"
            Exit Sub
        End If

        ' The watcher must be raising events before GetHeartbeatInfo deletes the heartbeat, or the
        ' recreation event would be missed and the wait would time out.
        FSW = New System.IO.FileSystemWatcher(_DirectorioCashLink)
        FSW.NotifyFilter = IO.NotifyFilters.FileName Or
            IO.NotifyFilters.DirectoryName Or
            IO.NotifyFilters.Attributes Or
            IO.NotifyFilters.Size Or
            IO.NotifyFilters.LastWrite Or
            IO.NotifyFilters.LastAccess Or
            IO.NotifyFilters.CreationTime Or
            IO.NotifyFilters.Security
        FSW.EnableRaisingEvents = True

        Dim hb As CashLinkHeartbeat = GetHeartbeatInfo()
        ExternalUI = hb.ExternalUI

        If Not hb.IsOK Then
            Me.ErrorCreacionDispositivo = hb.ErrorMessage
            Exit Sub
        End If

        Me.Habilitar(True)
    End Sub

    ''' <summary>
    ''' FileSystemWatcher raises its events on thread-pool threads, so these handlers only set
    ''' Boolean flags that the waiting loops poll.
    ''' </summary>
    Private Sub FSW_Created(sender As Object, e As FileSystemEventArgs) Handles FSW.Created
        If e Is Nothing OrElse String.IsNullOrEmpty(e.Name) Then Exit Sub
        If (e.Name = HeartbeatFichero) Then HeartbeatCreated = True
        If (e.FullPath = OperationResponsePath) Then ResponseCreated = True
        LogAdd($"Fichero creado:  {e.FullPath}")
    End Sub

    ''' <summary>
    ''' A response written under another name and then renamed to the expected path also counts as
    ''' created.
    ''' </summary>
    Private Sub FSW_Renamed(sender As Object, e As RenamedEventArgs) Handles FSW.Renamed
        If e Is Nothing OrElse String.IsNullOrEmpty(e.Name) Then Exit Sub
        If (e.FullPath = OperationResponsePath) Then ResponseCreated = True
        LogAdd($"Fichero renombrado:  {e.FullPath}")
    End Sub

    Private Sub FSW_Deleted(sender As Object, e As FileSystemEventArgs) Handles FSW.Deleted
        If e Is Nothing OrElse String.IsNullOrEmpty(e.Name) Then Exit Sub
        If (e.Name.EndsWith(SufijoResponse)) Then RequestDeleted = True
        LogAdd($"Fichero borrado: {e.FullPath}")
    End Sub

    ''' <summary>
    ''' Deletes the heartbeat file and waits up to 10 seconds, polling every 10 ms, for CashLink to
    ''' recreate it. A recreated file shows the application is running, and its contents are then
    ''' parsed.
    ''' </summary>
    Private Function GetHeartbeatInfo() As CashLinkHeartbeat
        Dim timeout As Date = Date.Now.AddMilliseconds(HeartbeatTimeout)
        Try
            HeartbeatCreated = False
            ' The flag is cleared before the delete so that an earlier creation event cannot
            ' satisfy the wait.
            My.Computer.FileSystem.DeleteFile(HeartbeatPath)

            While Not HeartbeatCreated AndAlso Date.Now < timeout
                System.Threading.Thread.Sleep(10)
                Application.DoEvents()
            End While

            If Not HeartbeatCreated Then
                Return New CashLinkHeartbeat($"CashLink: APLICACIÓN NO INICIADA")
            End If
        Catch ex As Exception
            Return New CashLinkHeartbeat($"CashLink: ERROR LEYENDO HEARTBEAT: {ex.Message}")
        End Try

        'Ya por fin leemos el heartbeat
        Return CashLinkHeartbeat.Deserializa(ReadAllTextSeguro(HeartbeatPath))
    End Function

    ''' <summary>
    ''' A positive amount requests money in, and a negative one pays out, as PagoDirecto passes
    ''' -Cantidad. The result is always a response object; every failure is turned into a response
    ''' carrying an error message.
    ''' </summary>
    Private Function OperationRequest(cantidad As Decimal) As CashLinkOperationResponse
        Dim DateTimeOperation As Date = Date.Now

        'Siempre que hay un error generamos un response (con error)
        Dim transactionID As String = $"T{Me.TrazaTerminal}-{Me.TrazaOrigen.ToString}-{DateTimeOperation.ToString("yyMMdd-HHmmss-fff")}"
        Dim posID As String = $"Term.{Me.TrazaTerminal}"
        Dim empleado As String = Me.TrazaOperador
        If String.IsNullOrEmpty(empleado) Then empleado = "empleadoID"

        'En esta variable guardamos el ID para luego saber a que operación se refiere
        sIDtransaccion = transactionID

        Dim requestPath As String = System.IO.Path.Combine(_DirectorioCashLink, transactionID & SufijoRequest)
        OperationResponsePath = System.IO.Path.Combine(_DirectorioCashLink, transactionID & SufijoResponse)

        ' Any leftover *.request.json file blocks a new operation. By this point sIDtransaccion
        ' and OperationResponsePath already hold the new transaction's values.
        If Directory.GetFiles(_DirectorioCashLink, "*" & SufijoRequest).Length > 0 Then Return New CashLinkOperationResponse($"ERROR: OPERACIÓN PREVIA NO FINALIZADA")

        Dim req As New CashLinkOperationRequest With {
            .TransactionID = sIDtransaccion,
            .Amount = ConjuntoDinero.DecimalToInteger(cantidad).ToString(),
            .EmployeeID = empleado,
            .PosID = posID,
            .DateTime = DateTimeOperation.ToString("yyyy-MM-dd HH:mm:ss")
        }
        Dim json As String
        Try
            json = JsonConvert.SerializeObject(req)
        Catch ex As Exception
            Return New CashLinkOperationResponse($"ERROR SERIALIZACIÓN: {ex.Message}")
        End Try

        Try
            LogAdd($"OperationRequest {cantidad} -------------------------------------------------")

            ' The request file holds the Base64 of the UTF-8 JSON, not the JSON text itself.
            Dim encodeb64 As String = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(json))

            ' The flags are cleared before writing, so events from a previous operation cannot end
            ' this wait early.
            RequestDeleted = False
            ResponseCreated = False

            My.Computer.FileSystem.WriteAllText(requestPath, encodeb64, False)

            ' Reaching the timeout is not treated as an error here; the read below decides, and a
            ' missing response file becomes an error response.
            Dim timeout As Date = Date.Now.AddMilliseconds(OperationTimeout)
            While Not ResponseCreated AndAlso Date.Now < timeout
                Application.DoEvents()
                Thread.Sleep(100)
            End While
            LogAdd("OperationRequest / ResponseCreated")

            Dim rsp As String = ReadAllTextSeguro(OperationResponsePath)
            If String.IsNullOrEmpty(rsp) Then
                LogAdd("OperationRequest / CashLink: FICHERO DE RESPUESTA NO ENCONTRADO")
                Return New CashLinkOperationResponse($"CashLink: FICHERO DE RESPUESTA NO ENCONTRADO")
            End If
            LogAdd("OperationRequest / Fichero leido")

            ' If deserialization throws, the Catch returns an error response and the response file
            ' is left in place.
            Dim resp As CashLinkOperationResponse = CashLinkOperationResponse.Deserializa(rsp)

            ' The response is deleted only after it has been read and parsed.
            My.Computer.FileSystem.DeleteFile(OperationResponsePath)
            LogAdd("OperationRequest / Fichero borrado ====================================")

            Return resp

        Catch ex As Exception
            Dim msg = $"Excepción OperationRequest: {ex.Message}"
            LogAdd(msg, True)
            Return New CashLinkOperationResponse(msg)
        End Try
    End Function

    ''' <summary>
    ''' Makes at most six read attempts: cont runs from 1 to 6, and each empty read is followed by a
    ''' 300 ms pause. It returns "" at once if the file does not exist, and returns an empty value
    ''' if all attempts come back empty.
    ''' </summary>
    Private Function ReadAllTextSeguro(OperationResponsePath As String) As String
        Dim rsp As String = Nothing
        Dim cont As Integer = 0
        Do
            cont += 1

            If Not My.Computer.FileSystem.FileExists(OperationResponsePath) Then
                Return ""
            End If

            Try
                rsp = LeerFicheroSinBloquear(OperationResponsePath)
            Catch ex As Exception
                rsp = Nothing
            End Try
            If String.IsNullOrEmpty(rsp) Then
                System.Threading.Thread.Sleep(300)
                Application.DoEvents()
            End If
        Loop While String.IsNullOrEmpty(rsp) AndAlso cont <= 5

        Return rsp
    End Function

    ''' <summary>
    ''' FileShare.ReadWrite allows reading while CashLink still has the file open for writing. Any
    ''' failure yields "", which makes ReadAllTextSeguro retry.
    ''' </summary>
    Private Function LeerFicheroSinBloquear(sFile As String) As String
        Try
            Dim stream = New IO.FileStream(sFile, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            Using sr As New IO.StreamReader(stream)
                Return sr.ReadToEnd()
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Tries an exclusive open; any failure, including a missing file, is reported as in use.
    ''' </summary>
    Private Function FicheroEnUso(ByVal sFile As String) As Boolean
        Try
            Using fs As New IO.FileStream(sFile, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None)

                Return False

            End Using
        Catch
            Return True

        End Try
    End Function

    ''' <summary>
    ''' Writes &lt;transactionID&gt;.cancel.json and then waits up to 10 seconds for that
    ''' operation's response. It returns "" both on success and on timeout, and an error text only
    ''' when serialization or writing fails.
    ''' </summary>
    Private Function OperationCancel(transactionID As String) As String
        Dim cancelPath As String = System.IO.Path.Combine(_DirectorioCashLink, transactionID & SufijoCancel)

        Dim req As New CashLinkOperationCancel With {
            .TransactionID = transactionID,
            .DateTime = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
        }
        Dim json As String
        Try
            json = JsonConvert.SerializeObject(req)
        Catch ex As Exception
            Return $"ERROR SERIALIZACIÓN: {ex.Message}"
        End Try

        Try
            Dim encodeb64 As String = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(json))

            RequestDeleted = False
            'ResponseCreated no se reinicia: la respuesta de la operación puede haber llegado ya

            My.Computer.FileSystem.WriteAllText(cancelPath, encodeb64, False)

            Dim timeout As Date = Date.Now.AddMilliseconds(HeartbeatTimeout)
            While Not ResponseCreated AndAlso Date.Now < timeout
                Application.DoEvents()
                Thread.Sleep(100)
            End While
        Catch ex As Exception
            Return $"ERROR CANCEL: {ex.Message}"
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' With ExternalUI the cash handling screen belongs to CashLink, so cancelling from this side
    ''' is not offered.
    ''' </summary>
    Public Overrides Function AdmiteCancelarCobro() As Boolean
        Return Not ExternalUI
    End Function
    ''' <summary>
    ''' Pays out by sending a negative amount. CambiosAnyadidos is always returned as 0. An empty
    ''' result means success; otherwise the error text is also raised as a drawer warning.
    ''' </summary>
    Public Overrides Function PagoDirecto(Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As OrigenTransaccion) As String
        sMensajeErrorPago = ""
        CambiosAnyadidos = 0D

        Try
            Dim ret As CashLinkOperationResponse = OperationRequest(-Cantidad)
            If Not ret.IsOK Then
                sMensajeErrorPago = ret.ErrorMessage
                If (String.IsNullOrWhiteSpace(sMensajeErrorPago)) Then
                    sMensajeErrorPago = $"ERROR"
                End If
            End If
        Catch ex As Exception
            sMensajeErrorPago = ex.Message
        End Try

        If sMensajeErrorPago <> "" Then
            zLanzarAvisoCajon(sMensajeErrorPago)
        End If
        Return sMensajeErrorPago

    End Function


    ''' <summary>
    ''' Blocks in OperationRequest for up to five minutes. It then ends in one of three states: paid
    ''' (not-paid amount 0), cancelled, or failed; cancelled and failed both report 0 entered.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal,
        Optional Origen As OrigenTransaccion = OrigenTransaccion.Cobro,
        Optional Operador As String = "",
        Optional Terminal As Decimal = 0D) As String
        mTotalDineroEntrado = 0
        mTransaccionCantidadNoPagada = TotalDeseado
        sMensajeErrorActivo = ""
        sMensajeErrorPago = ""
        mOperacionCancelada = False
        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)
        ' A zero amount returns a translated message without contacting CashLink.
        If TotalDeseado = 0D Then
            Return Traduc(22623)
        Else
            Try
                Dim ret As CashLinkOperationResponse = OperationRequest(TotalDeseado)
                If ret.IsOK Then
                    mTotalDineroEntrado = ret.DecimalInputAmount()

                    ' For example, with 20 requested and CashLink reporting 15, a warning is
                    ' raised and the entered amount is set to 20.
                    If mTotalDineroEntrado < TotalDeseado Then
                        zLanzarAvisoCajon($"El valor desde CashLink ({mTotalDineroEntrado}€) es inferior al valor deseado ({TotalDeseado}€)")
                        'Forzamos que coja el total deseado
                        mTotalDineroEntrado = TotalDeseado
                    End If

                    mTransaccionCantidadNoPagada = 0D
                    zLanzarHayEntradaDinero(mTotalDineroEntrado)
                ElseIf ret.IsCancel Then
                    mTotalDineroEntrado = 0D
                    mTransaccionCantidadNoPagada = 0D
                    zLanzarHayEntradaDinero(0)

                    ' mOperacionCancelada ensures the external finalization is raised only once.
                    ' It also stops EntradaDineroFinalizar from writing a cancel file afterwards.
                    If Not mOperacionCancelada Then zLanzarProcesoFinalizarExterno(True)
                    mOperacionCancelada = True

                    sMensajeErrorActivo = "OPERACIÓN CANCELADA POR EL USUARIO"
                Else
                    sMensajeErrorActivo = ret.ErrorMessage
                    If (String.IsNullOrWhiteSpace(sMensajeErrorActivo)) Then
                        sMensajeErrorActivo = $"ERROR"
                    End If
                    mTotalDineroEntrado = 0D
                    mTransaccionCantidadNoPagada = 0D
                    zLanzarHayEntradaDinero(0)
                    zLanzarProcesoFinalizarExterno(False)
                End If
            Catch ex As Exception
                ' After an exception the totals keep their initial values: 0 entered and
                ' TotalDeseado not paid.
                sMensajeErrorActivo = ex.Message
            End Try
        End If

        Return sMensajeErrorActivo
    End Function

    ''' <summary>
    ''' Because the waiting loops pump messages with DoEvents, this method can run while an
    ''' operation is still pending. The flag is set before writing the cancel file, so repeated
    ''' calls send only one cancel.
    ''' </summary>
    Public Overrides Function EntradaDineroFinalizar(
        Optional ByRef HeCancelado As Boolean = False) As String
        Dim RetVal As String = ""

        If HeCancelado AndAlso Not mOperacionCancelada Then
            mOperacionCancelada = True
            RetVal = OperationCancel(sIDtransaccion)
        End If

        Return RetVal
    End Function
    ''' <summary>
    ''' Facilita el dinero recibido en la última/actual operación.
    ''' El valor sólo tiene sentido si se invoca inmediatamente después de finalizar la operación de recepción,
    ''' y antes de la siguiente solicitud de entrada / salida de efectivo.
    ''' </summary>
    Public Overrides Function TotalDineroEntrado() As Decimal
        ' Only meaningful for an active device; an inactive one reports 0.
        If Not mActivo Then Return 0D
        Return mTotalDineroEntrado
    End Function
    Public Overrides Function CantidadNoPagada() As Decimal
        If Not mActivo Then Return 0D
        Return mTransaccionCantidadNoPagada
    End Function

    ''' <summary>
    ''' Reports only the inactive state; operation failure texts are returned by
    ''' EntradaDineroIniciar and PagoDirecto instead.
    ''' </summary>
    Public Overrides Function DameErrorCobro(tipo As EstadoProcesoCobro) As String
        If Not mActivo Then
            Return Traduc(4010)
        End If
        Return ""
    End Function
    Public Overrides Function DameErrorPago() As String
        If Not mActivo Then
            Return Traduc(4010)
        End If
        Return ""
    End Function
    Public Overrides Function DameAvisos() As String
        If Not mActivo Then
            Return Traduc(4010)
        Else
            Return sMensajesAviso
        End If
    End Function

    ''' <summary>
    ''' Disposing the watcher stops further file events. Errors during disposal are swallowed so
    ''' that releasing resources always completes.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()
        If Me.FSW IsNot Nothing Then
            Try
                Me.mCobroAutomaticoCancelado = True
                Me.FSW.Dispose
                Me.FSW = Nothing
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Entries are prefixed with "CashLink " in the shared peripherals log.
    ''' </summary>
    Private Sub LogAdd(mensaje As String, Optional ForzarLog As Boolean = False)
        If ActivarLog OrElse ForzarLog Then zLogPerifericos.Add($"CashLink {mensaje}")
    End Sub

End Class
