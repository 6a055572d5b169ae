Imports ServidorMensajes.ClsClienteMensajes
Imports System
Imports System.Threading
Imports System.Windows.Forms
Imports Traducs.Traducs

Public Class ClsMensajesEnCliente
    ''' <summary>
    ''' One dataset is shared with FormCliente; the table is also the lock object around every row
    ''' added here.
    ''' </summary>
    Dim DsMensajes As New DsServidorMensajes
    Dim dtMensajes As DsServidorMensajes.MensajeDataTable = DsMensajes.Mensaje
    Private WithEvents Cliente As ClsClienteMensajes
    ''' <summary>
    ''' Shared, so every instance uses the same notification form; a new one replaces it each time
    ''' it is shown modally.
    ''' </summary>
    Private Shared mfNotificacion As FormNotificacion
    Private WithEvents mfCliente As FormCliente
    Private mConfig As ClsConfiguracionSM
    Private thNotificacion As Threading.Thread

    Public Sub New(Configuracion As ClsConfiguracionSM)
        Cliente = New ClsClienteMensajes(Configuracion)
        mConfig = Configuracion
        mfNotificacion = New FormNotificacion
        ' Turns off, process-wide, the WinForms check that throws when a control is touched from a
        ' thread other than the one that created it.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    Public Sub Iniciar()
        ' Calling Iniciar again while connected does nothing.
        If Cliente.Conectado Then Exit Sub
        Cliente.Conectar()
    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the form closes. mfCliente is non-Nothing only while the chat form
    ''' is open, which DatosRecibidos uses to decide whether to notify.
    ''' </summary>
    Public Sub Mostrar()
        If mfCliente Is Nothing Then
            mfCliente = New FormCliente(Cliente, DsMensajes, mConfig.IdLocal)
            mfCliente.ShowDialog()
        End If
    End Sub

    Private Sub mfCliente_FormClosed(sender As Object, e As FormClosedEventArgs) Handles mfCliente.FormClosed
        mfCliente.Dispose()
        mfCliente = Nothing
    End Sub

    Private Sub Cliente_ConexionEstablecida() Handles Cliente.ConexionEstablecida
        SyncLock dtMensajes
            dtMensajes.AddMensajeRow(Date.Now, "", Traduc(14431), "")  'Estableciendo conexión con el servidor...
        End SyncLock
    End Sub

    Private Sub Cliente_ConexionTerminada() Handles Cliente.ConexionTerminada
        SyncLock dtMensajes
            dtMensajes.AddMensajeRow(Date.Now, "", Traduc(5180).ToUpper, "")  'terminada
        End SyncLock
    End Sub

    ''' <summary>
    ''' Empty data is ignored. Rows are recorded as sent by "Admin" to the local id. Each message
    ''' arriving while the chat form is closed starts a new STA thread, since WinForms dialogs
    ''' require one.
    ''' </summary>
    Private Sub Cliente_DatosRecibidos(datos As String) Handles Cliente.DatosRecibidos
        Try
            If datos = "" Then Exit Sub
            SyncLock dtMensajes
                dtMensajes.AddMensajeRow(Date.Now, "Admin", datos, mConfig.IdLocal)
            End SyncLock
            If mfCliente Is Nothing Then
                thNotificacion = New Thread(AddressOf MostrarNotificacion)
                thNotificacion.SetApartmentState(ApartmentState.STA)
                thNotificacion.Start(datos)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A visible form is updated through Invoke on the thread that owns it, and TopMost is toggled
    ''' off and on to raise it again. Otherwise a new form is shown modally on this thread; if the
    ''' user chose Responder, the chat form opens from here.
    ''' </summary>
    Public Sub MostrarNotificacion(datos As Object)
        Dim mensaje As String = CStr(datos)
        Try
            Dim fVisible As FormNotificacion = mfNotificacion
            If fVisible.Visible Then
                fVisible.Invoke(New MethodInvoker(Sub()
                                                      fVisible.establecerMensaje(mensaje)
                                                      fVisible.BringToFront()
                                                      fVisible.TopMost = False
                                                      fVisible.TopMost = True
                                                      fVisible.Select()
                                                  End Sub))
            Else
                mfNotificacion = New FormNotificacion
                mfNotificacion.establecerMensaje(mensaje)
                mfNotificacion.ShowDialog()
                mfNotificacion.Visible = False
                If mfNotificacion.Responder Then Mostrar()
            End If
        Catch ex As InvalidOperationException
        End Try
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Order: close the chat form, close the notification on its owning thread when needed, then
    ''' disconnect. Cliente is cleared only if it was connected.
    ''' </summary>
    Public Sub apagarMensajeria()
        If mfCliente IsNot Nothing Then
            mfCliente.Close()
            mfCliente.Dispose()
            mfCliente = Nothing
        End If
        If mfNotificacion.Visible AndAlso mfNotificacion.InvokeRequired Then
            mfNotificacion.BeginInvoke(New MethodInvoker(AddressOf mfNotificacion.Close))
        Else
            mfNotificacion.Close()
        End If
        If Cliente.Conectado Then
            Cliente.cerrarConexion()
            Cliente = Nothing
        End If
    End Sub
End Class
