' Sends signed invoice records to the fiscal platform's LROE service, either soon after each new
' invoice through a background queue, or in bulk at day close or on demand. Per-terminal
' configurations are registered in ListaInfoGlobal by the constructors or Inicializar, which also
' set the shared BaseDatos and Log. InformaNuevoDocumentoEnSerie feeds NIFs into ColaNIFsValidar,
' and the long-running task started by SegundoPlano_Arrancar drains that queue. Every path ends in
' ValidarInternetNIF, which takes a per-NIF lock and sends each pending record through
' ValidarInternetNIF_UnDocumento before saving it. Dispose stops the task before clearing the
' configurations.
Imports System.Collections.Concurrent
Imports System.Threading
Imports System.Threading.Tasks

Public Class GestorEnviosInternet
    Implements IDisposable

    ''' <summary>
    ''' Terminal and configuration pairs, searched front to back, so when a terminal or NIF appears
    ''' twice the earlier entry wins.
    ''' </summary>
    Private ListaInfoGlobal As New List(Of (Terminal As String, InfoGlobal As InfoGlobalControlFiscal)) ' Limpieza en Dipose

    Private BaseDatos As IControlFiscalBaseDatos
    Private Log As Action(Of String)
    Private ControlFiscalBloqueoFactory As IControlFiscalBloqueoFactory
    Private CacheTerminalesPorSerie As New Dictionary(Of String, String)

    ''' <summary>
    ''' La línea de búsqueda que se va a introducir como NIF para un proceso especial de corrección
    ''' </summary>
    Public Shared BusquedaLineasSinNIF As String = "<BúsquedaLineasSinNIF>"


    Public Sub New(ControlFiscalBloqueoFactory As IControlFiscalBloqueoFactory)
        Me.ControlFiscalBloqueoFactory = ControlFiscalBloqueoFactory
    End Sub

    Public Sub New(ByVal InfoGlobal As InfoGlobalControlFiscal, ControlFiscalBloqueoFactory As IControlFiscalBloqueoFactory)
        Me.New(ControlFiscalBloqueoFactory)
        Inicializar(InfoGlobal)
    End Sub

    Public Sub New(ByVal ListaInfoGlobal As List(Of ClsControlFiscal_Config), ControlFiscalBloqueoFactory As IControlFiscalBloqueoFactory)
        Me.New(ControlFiscalBloqueoFactory)
        Inicializar(ListaInfoGlobal)
    End Sub


    ''' <summary>
    ''' Registers the configuration under the default terminal "0" and takes its database and log. A
    ''' second call adds another "0" entry, which terminal lookups never reach, but it still
    ''' replaces BaseDatos and Log. A Nothing argument changes nothing.
    ''' </summary>
    Public Sub Inicializar(ByVal InfoGlobal As InfoGlobalControlFiscal)

        Try
            If InfoGlobal IsNot Nothing Then
                Me.ListaInfoGlobal.Add((ClsControlFiscal_ConfigLista.TerminalPorDefecto, InfoGlobal))
                BaseDatos = InfoGlobal.BaseDatos
                Log = AddressOf InfoGlobal.Log
            End If
        Catch ex As Exception

        End Try

    End Sub


    Public Sub Inicializar(ByVal ListaInfoGlobal As List(Of ControlFiscal.ClsControlFiscal_Config))

        Try
            If ListaInfoGlobal Is Nothing Then Exit Sub

            For Each Item As ControlFiscal.ClsControlFiscal_Config In ListaInfoGlobal
                If Item Is Nothing OrElse Item.InfoGlobal Is Nothing Then
                    'No se hace nada
                Else
                    Me.ListaInfoGlobal.Add((Item.Terminal, Item.InfoGlobal))
                    ' Only the first usable entry supplies BaseDatos and Log; with terminals "1"
                    ' and "2" added, the log used by TraspasarResultadoWebAFirma stays bound to
                    ' terminal "1".
                    If BaseDatos Is Nothing Then
                        BaseDatos = Item.InfoGlobal.BaseDatos
                        Log = AddressOf Item.InfoGlobal.Log
                    End If
                End If
            Next

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Tries an exact terminal match first, otherwise retries once with the default, e.g. a missing
    ''' "7" falls back to "0". The retry cannot recurse again because its argument equals the
    ''' default.
    ''' </summary>
    Private Function GetInfoGlobalPorTerminal(Terminal As String) As InfoGlobalControlFiscal

        For Each InfoG As (Terminal As String, InfoGlobal As InfoGlobalControlFiscal) In ListaInfoGlobal
            If InfoG.Terminal = Terminal Then
                Return InfoG.InfoGlobal
            End If
        Next

        If Terminal <> ClsControlFiscal_ConfigLista.TerminalPorDefecto Then
            Return GetInfoGlobalPorTerminal(ClsControlFiscal_ConfigLista.TerminalPorDefecto)
        End If

        Return Nothing

    End Function


    ''' <summary>
    ''' Entries without a certificate are never matched, so a NIF registered only that way yields
    ''' Nothing and ValidarInternetNIF reports the context error.
    ''' </summary>
    Private Function GetInfoGlobalPorNIF(sNIF As String) As InfoGlobalControlFiscal

        For Each InfoG As (Terminal As String, InfoGlobal As InfoGlobalControlFiscal) In ListaInfoGlobal
            If InfoG.InfoGlobal.Certificado Is Nothing Then
                'No se hace nada
            ElseIf InfoG.InfoGlobal.InfoPresentador.IDFiscal.ValorID = sNIF Then
                Return InfoG.InfoGlobal
            End If
        Next

        Return Nothing

    End Function


    ''' <summary>
    ''' El emisor de facturas va informando de cada nueva factura que se genera
    ''' </summary>
    Public Sub InformaNuevoDocumentoEnSerie(serie As String, Terminal As String)

        ' The lookup may fall back to the "0" configuration, in which case that configuration's
        ' NIF is the one queued.
        Dim InfoGlobal As InfoGlobalControlFiscal = GetInfoGlobalPorTerminal(Terminal)

        If InfoGlobal Is Nothing Then
            Exit Sub
        End If

        ' Enqueues only in immediate LROE mode once the start date is reached; sending happens
        ' later on the background task, and day-close mode is left to ValidarInternetAlCierre.
        If InfoGlobal.PlataformaFiscal.LROE_Alta IsNot Nothing AndAlso EnumeracionesFiscales.ConLROEinmediato(InfoGlobal.PlataformaFiscal.LROE_Modo) AndAlso Date.Now >= InfoGlobal.PlataformaFiscal.LROE_FechaInicio Then
            Dim sNIF As String = InfoGlobal.InfoPresentador.IDFiscal.ValorID
            ColaNIFsValidar.Enqueue(sNIF)
        End If

    End Sub


#Region "Envidor de anulaciones y altas"

    Private ColaNIFsValidar As New ConcurrentQueue(Of String)
    Private TareaSegundoPlano As Task
    Private CanceladorGlobalSegundoPlano As CancellationTokenSource

    Public Sub SegundoPlano_Arrancar()

        Try
            ' Stopping first ensures a restart never leaves two loops reading the same queue.
            SegundoPlano_Parar()
            Dim ConLROEinmediato As Boolean = False

            For Each InfoG As (Terminal As String, InfoGlobal As InfoGlobalControlFiscal) In ListaInfoGlobal
                ' The task starts only if at least one configuration uses immediate LROE;
                ' otherwise no task runs and no token source is created.
                If InfoG.InfoGlobal.PlataformaFiscal.LROE_Alta IsNot Nothing AndAlso EnumeracionesFiscales.ConLROEinmediato(InfoG.InfoGlobal.PlataformaFiscal.LROE_Modo) Then
                    ConLROEinmediato = True
                    Exit For
                End If
            Next

            If ConLROEinmediato Then
                CanceladorGlobalSegundoPlano = New CancellationTokenSource
                TareaSegundoPlano = Task.Factory.StartNew(AddressOf SegundoPlano_Metodo, TaskCreationOptions.LongRunning)
            End If
        Catch ex As Exception

        End Try

    End Sub


    Public Sub SegundoPlano_Parar()

        ' Cancels and blocks until the loop notices. The token is checked only at the loop head
        ' and per document, so the wait can last through the 5-second sleep or the current web
        ' call.
        If CanceladorGlobalSegundoPlano IsNot Nothing AndAlso TareaSegundoPlano IsNot Nothing AndAlso
       Not TareaSegundoPlano.IsCompleted Then
            CanceladorGlobalSegundoPlano.Cancel()
            TareaSegundoPlano.Wait()
        End If

    End Sub


    Private Sub SegundoPlano_Metodo()
        Dim sNIF_Actual As String
        Dim sNIF_Temporal As String

        'Estamos en un hilo aparte, por lo que no molestamos a los cierres de días
        While Not CanceladorGlobalSegundoPlano.Token.IsCancellationRequested

            sNIF_Actual = ""

            If Not ColaNIFsValidar.IsEmpty AndAlso ColaNIFsValidar.TryDequeue(sNIF_Actual) Then

                'cogemos todos los pendientes del mismo NIF, para no consumir excesivos recursos
                sNIF_Temporal = ""
                ' Drains consecutive repeats of the same NIF at the head; a queue A, A, B
                ' validates A once and leaves B for the next turn, while an A queued behind B is
                ' not merged.
                While ColaNIFsValidar.TryPeek(sNIF_Temporal) AndAlso sNIF_Temporal = sNIF_Actual
                    ColaNIFsValidar.TryDequeue(sNIF_Temporal)
                    sNIF_Temporal = ""
                End While

                Try
                    ' Exceptions are logged and swallowed so one failing NIF does not end the
                    ' loop; the returned error text is discarded here.
                    ValidarInternetNIF(sNIF_Actual, CanceladorGlobalSegundoPlano.Token)
                Catch ex As Exception
                    If Log IsNot Nothing Then Log($"Error en validación web del NIF {sNIF_Actual}: {ex.Message}")
                End Try
            Else
                Thread.Sleep(5000)
            End If

        End While

    End Sub


    ''' <summary>
    ''' Covers every registered configuration whatever its LROE mode, so a NIF registered under
    ''' several terminals is processed once per entry.
    ''' </summary>
    Public Function ValidarInternetManual(TokenCancelacion As CancellationToken, Optional Progress As IProgress(Of String) = Nothing) As String

        Dim ErroresGlobal As String = ""
        Dim sError As String
        Dim sNIF As String

        For Each InfoG As (Terminal As String, InfoGlobal As InfoGlobalControlFiscal) In ListaInfoGlobal

            sNIF = InfoG.InfoGlobal.InfoPresentador.IDFiscal.ValorID

            sError = ValidarInternetNIF(sNIF, TokenCancelacion, Progress)
            If sError <> "" Then
                ErroresGlobal = AddError(ErroresGlobal, sError)
            End If
        Next

        Return ErroresGlobal

    End Function


    Public Function ValidarInternetAlCierre(TokenCancelacion As CancellationToken, Optional Progress As IProgress(Of String) = Nothing) As String

        Dim ErroresGlobal As String = ""
        Dim sError As String
        Dim sNIF As String

        For Each InfoG As (Terminal As String, InfoGlobal As InfoGlobalControlFiscal) In ListaInfoGlobal

            sNIF = InfoG.InfoGlobal.InfoPresentador.IDFiscal.ValorID

            ' Only configurations with an LROE sender in day-close mode are processed;
            ' immediate-mode ones are left to the background queue.
            If InfoG.InfoGlobal.PlataformaFiscal.LROE_Alta IsNot Nothing AndAlso EnumeracionesFiscales.ConLROEalCierre(InfoG.InfoGlobal.PlataformaFiscal.LROE_Modo) Then
                sError = ValidarInternetNIF(sNIF, TokenCancelacion, Progress)
                If sError <> "" Then
                    ErroresGlobal = AddError(ErroresGlobal, sError)
                End If
            End If
        Next

        Return ErroresGlobal

    End Function


    ''' <summary>
    ''' Joins with CRLF and skips empty parts: "" and "A" give "A", while "A" and "B" give "A" &amp;
    ''' vbCrLf &amp; "B".
    ''' </summary>
    Private Function AddError(ErrorGlobal As String, sError As String) As String

        If sError <> "" Then
            If ErrorGlobal = "" Then
                Return sError
            Else
                Return ErrorGlobal & vbCrLf & sError
            End If
        Else
            Return ErrorGlobal
        End If

    End Function


    ''' <summary>
    ''' Returns "" when nothing failed, including when there is no LROE sender or no lock; otherwise
    ''' returns the error texts found.
    ''' </summary>
    Public Function ValidarInternetNIF(NIF_a_Validar As String, TokenCancelacion As CancellationToken, Optional Progress As IProgress(Of String) = Nothing) As String

        Dim ErroresGlobal As String = ""
        Dim sError As String
        Dim InfoG As InfoGlobalControlFiscal = GetInfoGlobalPorNIF(NIF_a_Validar)

        If InfoG Is Nothing Then Return $"NO SE HA PODIDO RECUPERAR EL CONTEXTO GENERAL DEL NIF {NIF_a_Validar}"
        If InfoG.PlataformaFiscal.LROE_Alta Is Nothing Then Return ""

        'Evitamos ejecuciones paralelas
        Using Bloqueo = IControlFiscalBloqueoFactoryUtils.GetBloqueoValidarDocumentoNIF(ControlFiscalBloqueoFactory, NIF_a_Validar)
            ' A Nothing lock makes the call return "" without touching any record.
            If Bloqueo Is Nothing Then Return ""

            Dim sOrdenadoPor As String = "Serie,Numero"
            Dim MaxRegistros As Integer = 5000 ' números elevados se han mostrado ineficaces con las dos estrategias que existen actualmente

            'Buscamos facturas cuya línea tenga un NIF especial, para después cambiarle el NIF
            Dim CadenaBusqueda As String = $"<NIF>{NIF_a_Validar}</NIF>"
            ' First pass: records stored under the placeholder BusquedaLineasSinNIF, with a
            ' one-element state array holding the zero value. Only records whose unzipped signed
            ' document contains this NIF's tag get the NIF assigned and are sent. The first error
            ' ends the whole call, skipping the regular pass below.
            For Each RFirmaEntity In InfoG.BaseDatos.ResultadoFirmaGetListaProceso(BusquedaLineasSinNIF, MaxRegistros, sOrdenadoPor, New EnumeracionesFiscales.TipoEstadoFactura(0) {})
                Dim CadenaFirmada As String = CompresionCadenas.UnzipBytes(RFirmaEntity.DocumentoFirmadoZIP)
                If CadenaFirmada.Contains(CadenaBusqueda) Then
                    RFirmaEntity.NIF = NIF_a_Validar
                    sError = ValidarInternetNIF_UnDocumento(RFirmaEntity, InfoG, TokenCancelacion, Progress)
                    If sError <> "" Then
                        Return sError
                    End If
                End If
            Next

            ' Second pass over records stored under this NIF; unlike the first pass, every error
            ' is collected with a trailing CRLF and processing continues.
            For Each RFirmaEntity In InfoG.BaseDatos.ResultadoFirmaGetListaProceso(NIF_a_Validar, MaxRegistros, sOrdenadoPor, New EnumeracionesFiscales.TipoEstadoFactura(0) {})
                sError = ValidarInternetNIF_UnDocumento(RFirmaEntity, InfoG, TokenCancelacion, Progress)
                If sError <> "" Then
                    ErroresGlobal &= sError + vbCrLf
                End If
            Next

        End Using

        Return ErroresGlobal
    End Function


    ''' <summary>
    ''' Returning "" means the record was saved or skipped and the caller moves on. Non-empty text
    ''' (cancellation, time zone, future date, rejection without items) leaves the record unsaved.
    ''' </summary>
    Private Function ValidarInternetNIF_UnDocumento(RFirmaEntity As IResultadoFirmaEntity, InfoGlobal As InfoGlobalControlFiscal, TokenCancelacion As CancellationToken, Progress As IProgress(Of String)) As String

        If TokenCancelacion.IsCancellationRequested Then Return "Proceso cancelado por el usuario"
        If Progress IsNot Nothing Then Progress.Report($"{RFirmaEntity.Fecha.ToShortDateString}: {RFirmaEntity.Serie}/{RFirmaEntity.Numero}")

        'Evitamos repetir facturas ya contabilizadas
        If RFirmaEntity.EstadoFacturaWeb <> 0 Then
            InfoGlobal.BaseDatos.ResultadoFirmaSet(RFirmaEntity)
            Return ""
        End If

        'Lanzamos la petición al servidor web
        If RFirmaEntity.DocumentoFirmadoZIP Is Nothing Then
            ' An empty payload is marked Incorrecto and saved, and "" keeps the batch going
            ' instead of failing it.
            RFirmaEntity.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.Incorrecto
            RFirmaEntity.MensajeWeb = $"EL DOCUMENTO [{RFirmaEntity.Serie}-{RFirmaEntity.Numero}] DEL {RFirmaEntity.Fecha.ToShortDateString} NO CONTIENE DATOS PARA ENVIAR"
            Dim Resultado As Boolean = InfoGlobal.BaseDatos.ResultadoFirmaSet(RFirmaEntity)
            Return ""
        End If

        ' Records dated before the LROE start date are marked Ignorable and saved without sending.
        If RFirmaEntity.Fecha < InfoGlobal.PlataformaFiscal.LROE_FechaInicio Then
            RFirmaEntity.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.Ignorable
            Dim Resultado As Boolean = InfoGlobal.BaseDatos.ResultadoFirmaSet(RFirmaEntity)
            Return ""
        End If

        ' BaseUtcOffset is the standard offset, ignoring daylight saving, so only zones whose
        ' standard offset is UTC+1 pass; a machine set to UTC+0 gets this message for every
        ' record.
        If System.TimeZoneInfo.Local.BaseUtcOffset.Ticks <> TimeSpan.FromHours(1).Ticks Then
            Return "EL SISTEMA OPERATIVO ESTÁ CONFIGURADO EN UNA ZONA HORARIA INCORRECTA"
        End If

        ' Future-dated records are left unsaved, so a later run can send them once the local date
        ' reaches them.
        If RFirmaEntity.Fecha > Date.Today Then
            Return $"EL DOCUMENTO [{RFirmaEntity.Serie}-{RFirmaEntity.Numero}] TIENE FECHA DE {RFirmaEntity.Fecha.ToShortDateString}, QUE ES SUPERIOR A LA FECHA LOCAL. LOS ENVÍOS SE DEMORARÁN HASTA DICHA FECHA"
        End If

        Dim RespuestaWeb As LROE_RespuestaWeb
        ' Normal records go through the LROE sender; any other TipoEnvioServidor value is sent as
        ' a correction through the document processor.
        If RFirmaEntity.TipoEnvioServidor = EnumeracionesFiscales.TipoEnvioServidor.Normal Then
            RespuestaWeb = InfoGlobal.PlataformaFiscal.LROE_Alta.ComunicarAltaFactura(InfoGlobal, RFirmaEntity)
        Else
            RespuestaWeb = InfoGlobal.PlataformaFiscal.ProcesadorDocumentos.CorrectorDocumentos.ComunicarAltaCorreccion(InfoGlobal, RFirmaEntity)
        End If
        ' A rejection with no items is returned without saving; one with items flows on, so the
        ' per-invoice state and errors are stored.
        If RespuestaWeb.Estado = EnumeracionesFiscales.TipoRespuestaWeb.Incorrecta Then
            InfoGlobal.Log($"Error en validación web: {RespuestaWeb.Codigo} - {RespuestaWeb.Mensaje}")
            If RespuestaWeb.Items Is Nothing OrElse RespuestaWeb.Items.Count = 0 Then Return $"{RespuestaWeb.Codigo} - {RespuestaWeb.Mensaje}"
        End If

        TraspasarResultadoWebAFirma(RFirmaEntity, RespuestaWeb)

        Dim ResultadoSet As Boolean = InfoGlobal.BaseDatos.ResultadoFirmaSet(RFirmaEntity)
        Return ""

    End Function

#End Region


    ''' <summary>
    ''' True as soon as any configuration is in day-close mode and Fecha is on or after its start
    ''' date.
    ''' </summary>
    Public Function HayQueActualizarWebAlCierre(Fecha As Date) As Boolean
        For Each InfoG As (Terminal As String, InfoGlobal As InfoGlobalControlFiscal) In ListaInfoGlobal

            If InfoG.InfoGlobal.PlataformaFiscal.LROE_Alta IsNot Nothing AndAlso EnumeracionesFiscales.ConLROEalCierre(InfoG.InfoGlobal.PlataformaFiscal.LROE_Modo) AndAlso Fecha >= InfoG.InfoGlobal.PlataformaFiscal.LROE_FechaInicio Then
                Return True
            End If

        Next
        Return False
    End Function


    ''' <summary>
    ''' Copies only the first response item; with no items nothing changes, and the caller saves the
    ''' record as it was.
    ''' </summary>
    Private Sub TraspasarResultadoWebAFirma(RFirmaEntity As IResultadoFirmaEntity, RespuestaWeb As LROE_RespuestaWeb)

        If RespuestaWeb.Items Is Nothing OrElse RespuestaWeb.Items.Count = 0 Then Exit Sub
        Dim RespuestaWebItem As LROE_RespuestaWebItem = RespuestaWeb.Items(0)
        RFirmaEntity.CodigoSeguimientoWeb = RespuestaWeb.CSV
        RFirmaEntity.EstadoFacturaWeb = RespuestaWebItem.EstadoFactura

        RFirmaEntity.FechaPresentacionWeb = RespuestaWeb.FechaRecepcion

        'Procedemos a predigerir los errores
        RFirmaEntity.MensajeWeb = ListaToMensaje("", RespuestaWebItem.ListaErrores)
        RFirmaEntity.MensajeWeb = ListaToMensaje(RFirmaEntity.MensajeWeb, RespuestaWebItem.ListaAvisos)

        If Not String.IsNullOrEmpty(RFirmaEntity.MensajeWeb) Then Log($"Validación de factura {RFirmaEntity.Serie}-{RFirmaEntity.Numero}: {RFirmaEntity.MensajeWeb}")

    End Sub


    Private Function ListaToMensaje(Mensaje As String, Lista As List(Of CodigoDescripcion)) As String

        If Lista Is Nothing OrElse Lista.Count = 0 Then Return Mensaje

        Dim MensajeTemporal As String = Mensaje
        For Each Item As ControlFiscal.CodigoDescripcion In Lista
            If MensajeTemporal = "" Then
                MensajeTemporal = Item.ToCodigoDescripcion
            Else
                MensajeTemporal &= vbCrLf & Item.ToCodigoDescripcion
            End If
        Next

        Return MensajeTemporal

    End Function

#Region "IDisposable Support"

    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            If disposing Then
            End If

            disposedValue = True

            ' The background task must stop before the list is cleared, because it reads
            ' ListaInfoGlobal while validating NIFs.
            SegundoPlano_Parar()

            BaseDatos = Nothing

            If ListaInfoGlobal IsNot Nothing Then
                ListaInfoGlobal.Clear()
                ListaInfoGlobal = Nothing
            End If

        End If
    End Sub

    ' Visual Basic agregó este código para implementar correctamente el patrón descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en el Dispose(disposing As Boolean) anterior Sub.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class
