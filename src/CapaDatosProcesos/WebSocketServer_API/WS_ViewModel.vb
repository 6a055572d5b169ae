' Base for the view models the WebSocket pages show, derived from WS_ReactiveObject and
' disposable. It holds whether the page opens as a dialog, the actions for page load and close,
' and the command for stopping the application.
Imports BrabeRo
Imports Newtonsoft.Json
Namespace WebSocketServer_API
<Serializable>
Public MustInherit Class WS_ViewModel
    Inherits WS_ReactiveObject
    Implements IDisposable

    ''' <summary>
    ''' Marks the flag for Json.NET output, including under opt-in serialization.
    ''' </summary>
    <JsonPropertyAttribute>
    Public Property AbrirComoDialogo As Boolean
    Private _Webcommand_al_cargar_pagina As Action
    ''' <summary>
    ''' The setter is private, so only code in this class can assign the action; derived classes can
    ''' only read it.
    ''' </summary>
    Public Property Webcommand_al_cargar_pagina As Action
        Get
            Return _Webcommand_al_cargar_pagina
        End Get
        Private Set(value As Action)
            _Webcommand_al_cargar_pagina = value
        End Set
    End Property
    Private _Webcommand_al_cerrar_pagina As Action
    Public Property Webcommand_al_cerrar_pagina As Action
        Get
            Return _Webcommand_al_cerrar_pagina
        End Get
        Private Set(value As Action)
            _Webcommand_al_cerrar_pagina = value
        End Set
    End Property
    Private _PararAplicationCommand As WS_Command
    Public Property PararAplicationCommand As WS_Command
        Get
            Return _PararAplicationCommand
        End Get
        Set(value As WS_Command)
            _PararAplicationCommand = value
        End Set
    End Property


    Private disposedValue As Boolean
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The flag makes repeated Dispose calls do nothing.
        If Not Me.disposedValue Then
            If disposing Then
            End If

            Me.disposedValue = True
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(disposing:=True)
        GC.SuppressFinalize(Me)
    End Sub

End Class
End Namespace
