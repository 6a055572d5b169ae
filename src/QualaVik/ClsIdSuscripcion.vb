Imports SuperSocket.SocketBase.Protocol
Imports QualaVik.ModuleWSShared
Imports SuperWebSocket
Imports Newtonsoft.Json

''' <summary>
''' Holds one subscription topic, named by the first incoming parameter, and the WebSocket sessions
''' subscribed to it. Subscribe, unsubscribe and notify each reply to sessions with a JSON copy of
''' the incoming message.
''' </summary>
Public Class ClsIdSuscripcion
    Private Const SEPARADOR_ID As Char = "|"c
    Private Const KEY_ENVIONOTIFICACION As String = "NOTIFICACION"
    Private mIdGeneral As String
    Private mIdSecundario As String
    Private mEsComplejo As Boolean
    Private mEstaVacio As Boolean
    Private mIdCompleto As String
    ''' <summary>
    ''' Subscribed sessions. A session appears at most once, because Suscribir checks Contains
    ''' before adding it.
    ''' </summary>
    Private mListaSesiones As New List(Of WebSocketSession)
    Public Sub New(ByVal requestInfo As StringRequestInfo)
        Me.New(requestInfo.Parameters)
    End Sub
    Public Sub New(EmitInfo As WS_EmitArgs)
        Me.New(EmitInfo.Parametros)
    End Sub
    ''' <summary>
    ''' Only the first parameter is read. For example, "PED|42" gives general "PED", specific "42"
    ''' and a complex id, while "PED" gives an empty specific part. An empty array leaves every id
    ''' empty and sets EsIdVacio.
    ''' </summary>
    Protected Sub New(ByVal ParamEntrada As String())
        mEstaVacio = ParamEntrada.Length = 0
        If Not mEstaVacio Then
            ' The limit of 2 keeps later separators inside the specific part, so "A|B|C" splits
            ' into "A" and "B|C".
            Dim partesID As String() = ParamEntrada(0).Split({SEPARADOR_ID}, 2)
            mIdGeneral = partesID(0)
            mEsComplejo = partesID.Length > 1
            If mEsComplejo Then
                mIdSecundario = partesID(1)
            Else
                mIdSecundario = ""
            End If
            mIdCompleto = ParamEntrada(0)
        Else
            mIdGeneral = ""
            mIdSecundario = ""
            mIdCompleto = ""
            mEsComplejo = False
        End If
    End Sub
    ''' <summary>
    ''' Devuelve el identificador general del objeto
    ''' </summary>
    Public ReadOnly Property IdGeneral() As String
        Get
            Return mIdGeneral
        End Get
    End Property
    Public ReadOnly Property IdEspecifico() As String
        Get
            Return mIdSecundario
        End Get
    End Property
    ''' <summary>
    ''' Devuelve todo el idcompleto
    ''' </summary>
    Public ReadOnly Property IdCompleto() As String
        Get
            Return mIdCompleto
        End Get
    End Property
    Public ReadOnly Property EsIdComplejo As Boolean
        Get
            Return mEsComplejo
        End Get
    End Property
    Public ReadOnly Property EsIdVacio As Boolean
        Get
            Return mEstaVacio
        End Get
    End Property
    Public ReadOnly Property CountSuscritosActuales As Integer
        Get
            Return mListaSesiones.Count
        End Get
    End Property
    Public Overrides Function ToString() As String
        Return mIdCompleto
    End Function
    ''' <summary>
    ''' Only a newly added session gets the confirmation, so a repeated subscription sends nothing.
    ''' </summary>
    Public Sub Suscribir(sesion As WebSocketSession, DatosSuscripcion As WS_EmitArgs)
        If Not mListaSesiones.Contains(sesion) Then
            mListaSesiones.Add(sesion)
            Dim Confirmacion As New WS_EmitArgs(DatosSuscripcion.Key, DatosSuscripcion.Parametros, DatosSuscripcion.Valores)
            sesion.Send(JsonConvert.SerializeObject(Confirmacion))
        End If
    End Sub
    ''' <summary>
    ''' Removes the session silently, with no reply.
    ''' </summary>
    Public Sub BorrarSesion(ByVal sesion As WebSocketSession)
        mListaSesiones.Remove(sesion)
    End Sub
    ''' <summary>
    ''' The confirmation is sent whether or not the session was subscribed.
    ''' </summary>
    Public Sub UnSuscribir(sesion As WebSocketSession, DatosDesSuscripcion As WS_EmitArgs)
        mListaSesiones.Remove(sesion)
        Dim Confirmacion As New WS_EmitArgs(DatosDesSuscripcion.Key, DatosDesSuscripcion.Parametros, DatosDesSuscripcion.Valores)
        sesion.Send(JsonConvert.SerializeObject(Confirmacion))
    End Sub
    ''' <summary>
    ''' Only a subscribed sender can notify, and the message then reaches every subscribed session,
    ''' the sender included.
    ''' </summary>
    Public Sub Notificar(sesionorigen As WebSocketSession, ValorNotificacion As WS_EmitArgs)
        If Not mListaSesiones.Contains(sesionorigen) Then Return
        Dim DatosNotificacion As New WS_EmitArgs(ValorNotificacion.Key, ValorNotificacion.Parametros, ValorNotificacion.Valores)
        For Each sesion In mListaSesiones
            sesion.Send(JsonConvert.SerializeObject(DatosNotificacion))
        Next
    End Sub
    ''' <summary>
    ''' Compares the full id text through ToString. A Nothing argument throws inside the Try, so the
    ''' result is False.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        Try
            Return obj.ToString.CompareTo(Me.ToString) = 0
        Catch ex As Exception
        End Try
        Return False
    End Function
End Class
