' Declares a form, based on CapaUtil.FormBaseVisualConPie, that exposes protected events typed by
' its own delegates and holds per-instance state for steps, processing, cancellation, a timer,
' credentials, connection and key material.
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaRecursos
Imports CapaUtil

Public Class OnlineUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

    Protected Delegate Sub ControlTextEventHandler(control As Control, textoProceso As String)
    ''' <summary>
    ''' The ByRef Boolean lets each handler write a value back for the raiser to read after
    ''' RaiseEvent returns.
    ''' </summary>
    Protected Delegate Sub BoolRefEventHandler(haciaAdelanteSiNo As Boolean, ByRef [sin] As Boolean)
    Protected Delegate Sub SimpleEventHandler()

    Protected Event TextSubmitted As ControlTextEventHandler
    Protected Event ValidationRequested As BoolRefEventHandler
    Protected Event ActionRequested As SimpleEventHandler
    Private WithEvents focusManager As zClsFoco
    Private currentStep As Integer
    Private isProcessing As Boolean
    Private isCancelled As Boolean
    ''' <summary>
    ''' Elapsed from System.Timers.Timer runs on a thread-pool thread unless SynchronizingObject is
    ''' set.
    ''' </summary>
    Private WithEvents refreshTimer As System.Timers.Timer
    Private timeoutSeconds As Integer
    Private userName As String
    Private userPassword As String
    Private isConnected As Boolean
    Private encryptionKey() As Byte
    Private encryptionIV() As Byte
    Private currentState As ScreenState

End Class
