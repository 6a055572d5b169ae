' Base for the application object the WebSocket server keeps per client session. A derived class
' supplies InitializeClient and CreateRootViewModel. The server it runs under and the language are
' set afterwards through properties.
Imports BrabeRo
Imports CapaUtil

Namespace WebSocketServer_API
Public MustInherit Class WS_AplicacionCliente
    Implements IDisposable

    Sub New(ByVal SessionId As String)
        BdpSessionId = SessionId
        ' InitializeClient runs inside the base constructor, after BdpSessionId is set but before
        ' the derived class's own field initializers and constructor body run.
        Me.InitializeClient()
    End Sub
    Public ReadOnly BdpSessionId As String
    Private _ServidorComunicaciones As WS_Servidor
    Public Property ServidorComunicaciones() As WS_Servidor
        Get
            Return _ServidorComunicaciones
        End Get
        Set(ByVal value As WS_Servidor)
            _ServidorComunicaciones = value
        End Set
    End Property

    Private _idioma As Integer
    Public Property Idioma() As Integer
        Get
            Return _idioma
        End Get
        Set(ByVal value As Integer)
            _idioma = value
        End Set
    End Property

    Public ListaDeVistasHijas As List(Of WS_ViewModel)
    Public ReadOnly DiccionarioDeTemplatesDePropiedades As Dictionary(Of String, String)

    Protected MustOverride Function CreateRootViewModel() As WS_ViewModel

    Protected MustOverride Sub InitializeClient()
    Private disposedValue As Boolean
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The flag makes a second Dispose call do nothing.
        If Not Me.disposedValue Then
            If disposing Then
            End If

            Me.disposedValue = True
        End If
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
End Namespace
