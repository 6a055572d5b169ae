' Holds the parsed terminal response and a log that shows messages in a WinForms Label.
' Ecopaynet_Respuesta groups the response sections. LogEnLabel implements ILog by replacing the
' label's text with each message and moves the update onto the UI thread when needed. It can also
' tie the label's visibility to whether the log is active.
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Security
Imports System.ServiceModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Web.Script.Serialization

Imports SuperWebSocket
Imports Newtonsoft.Json
Imports WebSocket4Net
Imports CapaUtil.Ecopaynet.respuesta
Imports CapaUtil.Ecopaynet.Peticion
Imports Perifericos
Imports SuperSocket.SocketBase
Imports System.ServiceModel.Description
Imports System.Collections.Concurrent
Imports Traducs

Namespace Ecopaynet.respuesta
<Serializable> _
Public Class Ecopaynet_Respuesta
    Public Property reference As String
    ''' <summary>
    ''' header, financial, commerce and emv start as new instances, so they are not Nothing on a
    ''' freshly created object; the other sections start as Nothing until assigned.
    ''' </summary>
    Public Property header As New EcopaynetRespuesta_Header
    Public Property financial As New EcopaynetRespuesta_Financial
    Public Property commerce As New EcopaynetRespuesta_Commerce
    Public Property terminal_configuration As EcopaynetRespuesta_terminal_configuration
    Public Property emv As New EcopaynetRespuesta_Emv
    Public Property donations As EcopaynetRespuesta_donations
    Public Property ticket_commerce As EcopaynetRespuesta_Ticket_Commerce
    Public Property ticket_cardholder As EcopaynetRespuesta_Ticket_Cardholder
    Public Property transactions As EcopaynetRespuesta_transactions
    Public Property private_card As EcopaynetRespuesta_private_card
    Public Property nfc_tag As EcopaynetRespuesta_nfc_tag
    Public Property signatura_capture As EcopaynetRespuesta_signature_capture
End Class

End Namespace


Public Class LogEnLabel
    Implements ILog
    Private mLabelLog As Label
    Private mActivo As Boolean
    Private mControlarVisibilidad As Boolean

    ''' <summary>
    ''' Only stored and returned; no limit is applied here, since each message replaces the one
    ''' before.
    ''' </summary>
    Private _MaxMensajes As Integer

    ''' <summary>
    ''' The log starts active, but the label's visibility is left unchanged until Activar or
    ''' Desactivar is called.
    ''' </summary>
    Public Sub New(pLabelLog As Label, controlarVisibilidadConActivacion As Boolean)
        mLabelLog = pLabelLog
        mActivo = True
        mControlarVisibilidad = controlarVisibilidadConActivacion
    End Sub

    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes
        Set(value As Integer)
            _MaxMensajes = value
        End Set
        Get
            Return _MaxMensajes
        End Get
    End Property

    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return mActivo
        End Get
    End Property

    ''' <summary>
    ''' Activar, Borrar and Desactivar touch the label directly without Invoke, so they must run on
    ''' the label's UI thread.
    ''' </summary>
    Public Sub Activar() Implements ILog.Activar
        mActivo = True
        If mControlarVisibilidad Then
            mLabelLog.Visible = True
        End If
    End Sub

    Public Sub Borrar() Implements ILog.Borrar
        mLabelLog.Text = ""
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
        mActivo = False
        If mControlarVisibilidad Then
            mLabelLog.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows only the latest message by replacing Text rather than appending, and it writes even
    ''' while the log is inactive. From another thread, BeginInvoke queues the update and returns
    ''' without waiting. Refresh repaints at once, so the text appears even during long work on the
    ''' UI thread.
    ''' </summary>
    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
        If mLabelLog.InvokeRequired Then
            mLabelLog.BeginInvoke(Sub()
                                      mLabelLog.Text = Mensaje
                                      mLabelLog.Refresh()
                                  End Sub)
        Else
            mLabelLog.Text = Mensaje
            mLabelLog.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' With "Paso {0}" and 3 the label shows Paso 3. If the placeholders don't match args, for
    ''' example {1} with one argument, String.Format raises FormatException and the raw format
    ''' string is shown instead.
    ''' </summary>
    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            AnyadirMensaje(format)
        End Try

    End Sub

End Class
