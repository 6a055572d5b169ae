' Declares the fields, protected delegate signatures and protected events of a form class, with no
' logic of its own. Most delegates take ByRef parameters, so a handler can write values back that
' the code raising the event reads once RaiseEvent returns. Two events use Shadows to hide
' inherited members with different signatures.
Imports CapaRecursos
Imports CapaUtil.zClsAplicacion
Imports System.Timers

Partial Public Class ExtendedServicesForm

#Region "Variables"

    ''' <summary>
    ''' Declared WithEvents so methods with a Handles clause on this field receive its events once
    ''' an instance is assigned.
    ''' </summary>
    Private WithEvents _focusTracker As CapaUtil.zClsFoco
    Private _numericValue As Integer
    Private _firstFlag As Boolean
    Private _secondFlag As Boolean
    ''' <summary>
    ''' System.Timers.Timer raises Elapsed on a thread-pool thread unless SynchronizingObject is
    ''' set, so handlers touching controls must marshal to the UI thread.
    ''' </summary>
    Private WithEvents _timer As System.Timers.Timer

    Dim _counter As Integer

    ''' <summary>
    ''' Protected, so derived forms can read and set these directly.
    ''' </summary>
    Protected _isReady As Boolean
    Protected _titleText As String
    Protected _subtitleText As String
    Protected _footerText As String
    Protected _deviceType As TipoDispositivo
    Protected _isTouchEnabled As Boolean

#End Region

#Region "Delegates"

    Protected Delegate Sub ValidatingTextHandler(ByRef pa As String, ByRef pb As String)
    Protected Delegate Sub TextCommittedHandler(ByRef pa As String, ByRef pb As String)
    Protected Delegate Sub CounterUpdateHandler(ByRef pa As Integer)
    Protected Delegate Sub ReadyHandler()
    Protected Delegate Sub TextHandler(ByRef pa As String)
    Protected Delegate Sub FocusChangedHandler(pa As CapaUtil.zClsFoco)
    Protected Delegate Sub TextInputHandler(pa As Control, pb As String)
    Protected Delegate Sub CancelHandler()
    ''' <summary>
    ''' Every parameter is ByRef, so handlers return a Boolean result and three strings to the
    ''' raiser.
    ''' </summary>
    Protected Delegate Sub AuthorizationHandler(ByRef pa As Boolean, ByRef pb As String, ByRef pc As String, ByRef pd As String)
    Protected Delegate Sub CloseHandler()
    Protected Delegate Sub SearchHandler(pa As String, pb As String, ByRef pc As String, ByRef pd As Boolean)
    Protected Delegate Sub LookupHandler(pa As String, pb As String, ByRef pc As String, ByRef pd As Boolean)
    Protected Delegate Sub EnabledHandler(ByRef pa As Boolean)
    Protected Delegate Sub ValidationHandler(ByRef pa As Boolean, ByRef pb As String)
    ''' <summary>
    ''' The first argument is input only; the second is ByRef for the handler's answer.
    ''' </summary>
    Protected Delegate Sub ToggleHandler(pa As Boolean, ByRef pb As Boolean)
    Protected Delegate Sub ResetHandler()

#End Region

#Region "Events"

    Protected Event ValidatingText As ValidatingTextHandler
    Protected Event TextCommitted As TextCommittedHandler
    Protected Event CounterUpdated As CounterUpdateHandler
    Protected Event ReadyRaised As ReadyHandler
    ''' <summary>
    ''' Shadows hides the inherited TextChanged for references typed as this class; base-typed
    ''' references still see the inherited event.
    ''' </summary>
    Protected Shadows Event TextChanged As TextHandler
    Protected Event FocusChanged As FocusChangedHandler
    Protected Event TextInput As TextInputHandler
    Protected Event CancelRequested As CancelHandler
    Protected Event AuthorizationRequested As AuthorizationHandler
    Protected Event CloseRequested As CloseHandler
    Protected Event SearchRequested As SearchHandler
    Protected Event LookupRequested As LookupHandler
    Protected Shadows Event EnabledChanged As EnabledHandler
    Protected Event ValidationRequested As ValidationHandler
    Protected Event ToggleRequested As ToggleHandler
    Protected Event ResetRequested As ResetHandler

#End Region

#Region "Properties"

    Public Property StatusText() As String

    Public Property MessageText() As String

#End Region

    Private _firstText As String
    Private _secondText As String
    ''' <summary>
    ''' Both arrays stay Nothing until assigned.
    ''' </summary>
    Private _firstBuffer() As Byte
    Private _secondBuffer() As Byte


End Class
