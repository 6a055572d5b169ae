' Base for a small HTTP server. The constructor registers the listener prefixes and creates, but
' does not start, a background thread. ServerStart runs that thread. It starts the listener and
' then loops, each pass beginning one asynchronous context request and blocking until it
' completes. The callback ends the request and hands the context to the OnRequestReceived
' override. ServerStop and the thread share running and stopRequested under a lock on the
' listener, so a stop that comes before listening begins stops the listener from starting at all.
Imports System.Net
Imports System.Threading

Public MustInherit Class RenverelSimpleWebServer
    Private ReadOnly listener As HttpListener = New HttpListener()
    Private running As Boolean
    Private stopRequested As Boolean
    Private ReadOnly connthread As Thread
    Protected mLog As ILog

    Protected MustOverride Sub OnRequestReceived(ByVal context As HttpListenerContext)

    Public Sub New(ByVal prefixes() As String, ByVal log As ILog)
        For Each s As String In prefixes  ' Colgar cada prefijo de 'prefixes'
            listener.Prefixes.Add(s)
        Next
        ' ServerStart can succeed only once, because starting a thread a second time throws.
        connthread = New Thread(AddressOf ConnectionThread)
        mLog = log
    End Sub
    Public Sub New(ByVal prefix As String, ByVal log As ILog)
        Me.New(New String() {prefix}, log)
        mLog = log
    End Sub

    Public Sub ServerStart()
        mLog.AnyadirMensaje("Iniciando escucha...")
        connthread.Start()
    End Sub

    Public Sub ServerStop()
        ' When the listener never started, running stays False, so this call only keeps it from
        ' starting later. A second call also does nothing.
        SyncLock listener
        stopRequested = True
        If running Then
            running = False
            mLog.AnyadirMensaje("FINAIZANDO escucha...")
            mLog.AnyadirMensaje("----------------------------------------------------------------------")
            listener.Stop()
            ' Evita que se quede colgado el programa cuando se cierra sin estar instalado... 
            If connthread.ThreadState = ThreadState.Running Then
                connthread.Abort()
            End If
        End If
        End SyncLock
    End Sub

    Private Sub ConnectionThread()
        ' If listener.Start fails or a stop was already requested, running stays False. The loop
        ' is then skipped and the thread ends after logging.
        running = False
        Try
            For Each prefix As String In listener.Prefixes
                mLog.AnyadirMensaje($"Iniciando escucha en '{prefix}'")
            Next
            SyncLock listener
                If Not stopRequested Then
                    listener.Start()
                    running = True
                End If
            End SyncLock
        Catch ex As HttpListenerException
            mLog.AnyadirMensaje($"Excepcion Iniciando escucha-> {ex.Message}")
        Catch ex As Threading.ThreadAbortException
            mLog.AnyadirMensaje($"Excepcion Iniciando escucha-> {ex.Message}")
        Catch ex As Exception
            mLog.AnyadirMensaje($"Excepcion Iniciando escucha-> {ex.Message}")
        End Try

        ' Bucle de proceso del SERVIDOR
        Try
            While running
                ProcessRequest()
            End While
        Catch ex As Exception
            mLog.AnyadirMensaje($"Excepcion Procesando Comandos escucha-> {ex.Message}")
        End Try
    End Sub

    Private Sub ProcessRequest()
        ' Waiting on the handle keeps one outstanding request at a time. The loop starts the next
        ' request only after the pending one completes.
        listener.BeginGetContext(New AsyncCallback(AddressOf ListenerCallback), listener).AsyncWaitHandle.WaitOne()
    End Sub

    Protected Sub ListenerCallback(ByVal result As IAsyncResult)
        Try
        ' Stopping the listener still completes the pending operation and invokes this callback.
        ' The IsListening check then skips EndGetContext.
        If (listener IsNot Nothing AndAlso listener.IsListening) Then
            ' listener is not null and still running, so we can process the incoming request.
            mLog.AnyadirMensaje($"Recibido mensaje-> ----------------------")

            Dim context As HttpListenerContext = listener.EndGetContext(result)
            mLog.AnyadirMensaje($"Url '{context.Request.Url}'")
            mLog.AnyadirMensaje($"rawUrl '{context.Request.RawUrl}'")

            ' Exceptions thrown by the override are logged below and do not reach the listening
            ' loop.
            OnRequestReceived(context)
        End If
        Catch ex As Exception
            mLog.AnyadirMensaje($"Excepcion Procesando peticion-> {ex.Message}")
        End Try
    End Sub
End Class
