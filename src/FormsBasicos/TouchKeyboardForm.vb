''' <summary>
''' A base form for other forms to inherit. Its fields hold shared state for editing, focus, a timer
''' and byte buffers. It declares protected events whose handler signatures let subscribers pass
''' values back by reference, and it adds a few helpers. InicializarFormulario copies a title into
''' both the Caption property and the window text, ML returns captions unchanged, and
''' ComprobarFrmRegistrado rejects only a missing data object. Caption stays Nothing until
''' InicializarFormulario runs or a caller sets it directly.
''' </summary>
Public Class TouchKeyboardForm

    Private WithEvents _focusTracker As CapaUtil.zClsFoco
    Private _keyCount As Integer
    Private _isInitialized As Boolean
    Private _isProcessing As Boolean
    ''' <summary>
    ''' WithEvents lets a Handles clause bind Elapsed. A System.Timers.Timer raises Elapsed on a
    ''' thread-pool thread unless SynchronizingObject is set, so a handler that touches controls
    ''' must marshal to the UI thread.
    ''' </summary>
    Private WithEvents _timer As System.Timers.Timer
    Private _timerTicks As Integer

    Protected _allowEdit As Boolean
    Protected _isLocked As Boolean
    Protected _lastText As String
    Protected _lastValue As String
    Protected _lastCaption As String
    Protected _deviceType As CapaUtil.zClsAplicacion.TipoDispositivo
    Protected _isDeviceBound As Boolean
    Protected _items As List(Of String)
    Protected _controls As List(Of Control)

    Private _savedText As String
    Private _savedOption As String
    Private _dataBuffer As Byte()
    Private _checkBuffer As Byte()
    Private _screenState As System.Windows.Forms.FormWindowState

#Region "Eventos básicos (teclado,click pin,movimiento pin)"
    ''' <summary>
    ''' Most of these delegates take ByRef parameters so a handler can write results back to the
    ''' code that raised the event, for example setting Valido and Mensaje during validation, or
    ''' Cancelar to stop a visibility change. The raiser reads those variables after RaiseEvent
    ''' returns.
    ''' </summary>
    Protected Delegate Sub ValueChangingHandler(ByRef Nombre As String, ByRef Opcion As String)
    Protected Delegate Sub ValueChangedHandler(ByRef Nombre As String, ByRef Opcion As String)
    Protected Delegate Sub CursorMovingHandler(ByRef Posicion As Integer)
    Protected Delegate Sub OpenedHandler()
    Protected Delegate Sub TextEnteringHandler(ByRef Texto As String)
    Protected Delegate Sub FocusChangedHandler(ByVal Foco As CapaUtil.zClsFoco)
    Protected Delegate Sub ControlTextSetHandler(ByVal Ctl As Control, ByVal CadenaEntrada As String)
    Protected Delegate Sub ClosingHandler()
    Protected Delegate Sub CredentialsRequestedHandler(ByRef Aceptado As Boolean, ByRef Usuario As String, ByRef Clave As String, ByRef Mensaje As String)
    Protected Delegate Sub RefreshingHandler()
    Protected Delegate Sub ConfirmedHandler()
    Protected Delegate Sub ValidationRequestedHandler(ByVal Codigo As String, ByVal Valor As String, ByRef Mensaje As String, ByRef Valido As Boolean)
    Protected Delegate Sub ValidationCompletedHandler(ByVal Codigo As String, ByVal Valor As String, ByRef Mensaje As String, ByRef Valido As Boolean)
    Protected Delegate Sub SearchRequestedHandler(ByRef Texto As String, ByRef Encontrado As Boolean)
    Protected Delegate Sub ColorChangingHandler(ByRef Texto As String, ByRef ColorFondo As Color, ByVal Activo As Boolean)
    Protected Delegate Sub EnabledChangingHandler(ByRef Habilitado As Boolean)
    Protected Delegate Sub StateQueriedHandler(ByRef Estado As Boolean, ByRef Mensaje As String)
    Protected Delegate Sub VisibilityChangingHandler(ByVal Visualizar As Boolean, ByRef Cancelar As Boolean)
    Protected Delegate Sub LoadedHandler()

    ''' <summary>
    ''' Because the events are Protected, derived forms can subscribe to them, but VB allows
    ''' RaiseEvent only inside the declaring class, so any raise has to come from code in this
    ''' class.
    ''' </summary>
    Protected Event ValueChanging As ValueChangingHandler
    Protected Event ValueChanged As ValueChangedHandler
    Protected Event CursorMoving As CursorMovingHandler
    Protected Event Opened As OpenedHandler
    Protected Event TextEntering As TextEnteringHandler
    Protected Event FocusChanged As FocusChangedHandler
    Protected Event ControlTextSet As ControlTextSetHandler
    Protected Event Closing As ClosingHandler
    Protected Event CredentialsRequested As CredentialsRequestedHandler
    Protected Event Refreshing As RefreshingHandler
    Protected Event Confirmed As ConfirmedHandler
    Protected Event ValidationRequested As ValidationRequestedHandler
    Protected Event ValidationCompleted As ValidationCompletedHandler
    Protected Event SearchRequested As SearchRequestedHandler
    Protected Event ColorChanging As ColorChangingHandler
    Protected Event EnabledChanging As EnabledChangingHandler
    Protected Event StateQueried As StateQueriedHandler
    Protected Event VisibilityChanging As VisibilityChangingHandler
    Protected Event Loaded As LoadedHandler
#End Region

    Public Property Caption As String = Nothing
    Public Property Subtitle As String = Nothing

    ''' <summary>
    ''' Starts a dialog in its mode for one element, under the title given (its caption). The four
    ''' options are the opener's display choices, which no screen of this program reads.
    ''' </summary>
    Protected Sub InicializarFormulario(ByVal Modo As Integer, ByVal IdElemento As String, ByVal Opcion1 As Boolean, ByVal Opcion2 As Boolean, ByVal Opcion3 As Boolean, ByVal Opcion4 As Boolean, ByVal Titulo As String)
        ' Both are set so that Caption keeps the title apart from Me.Text. Modo, IdElemento and
        ' the four flags are accepted but not read here, so the values passed for them change
        ' nothing.
        Caption = Titulo
        Me.Text = Titulo
    End Sub

    ''' <summary>
    ''' A dialog of the subscription screen is opened from its subscription data; without it there
    ''' is nothing to release, renew or use.
    ''' </summary>
    Protected Shared Sub ComprobarFrmRegistrado(ByVal Datos As SubscriptionData)
        ' Being Shared, it can be called before any instance exists. A non-null argument passes
        ' with no check of its contents.
        If Datos Is Nothing Then Throw New ArgumentNullException(NameOf(Datos))
    End Sub

    ''' <summary>
    ''' The text of a caption in the user's language. Translations are kept by number (Traducs), not
    ''' by text, so a caption given as text stays as written.
    ''' </summary>
    Protected Shared Function ML(ByVal Texto As String) As String
        ' Returns the reference it was given, so Nothing comes back as Nothing and wrapping any
        ' caption in ML leaves its text unchanged.
        Return Texto
    End Function

End Class
