Imports System.Threading
Imports CapaUtil
Imports Infragistics.Win
Imports Perifericos
Imports System.Timers
Imports CapaDatos

Partial Public Class FormTimerController
    Implements IDisposable

    Public Const TimerPeriod As Integer = 28

#Region "UI"
    Private ownerForm As Form
    ''' <summary>
    ''' IsActive stays true while the timer is running, paused or pending, and turns false only when
    ''' all three flags are clear.
    ''' </summary>
    Public ReadOnly Property IsActive As Boolean
        Get
            Return isRunning OrElse isPaused OrElse isPending
        End Get
    End Property

#End Region

    Private WithEvents refreshTimer As System.Windows.Forms.Timer
    Private isRunning As Boolean
    Private isPaused As Boolean
    Private isPending As Boolean

    ''' <summary>
    ''' Closes Pantalla (the order is cancelled) when it is left untouched for Milisegundos; 0
    ''' leaves it without a limit.
    ''' </summary>
    Public Sub New(ByVal Pantalla As Form, ByVal Milisegundos As Integer)
        ownerForm = Pantalla
        refreshTimer = New System.Windows.Forms.Timer
        If Milisegundos > 0 Then
            refreshTimer.Interval = Milisegundos
            refreshTimer.Start()
            isRunning = True
        End If
    End Sub

    ''' <summary>
    ''' The timer waits while a payment or a card read runs out of sight of the order screen.
    ''' </summary>
    Public Sub CancelarComandoOculto()
        If Not isRunning Then Return
        refreshTimer.Stop()
        isPaused = True
    End Sub

    ''' <summary>
    ''' The timer starts counting again from zero.
    ''' </summary>
    Public Sub ActualizarComandoOculto()
        If Not isRunning Then Return
        isPaused = False
        refreshTimer.Stop()
        refreshTimer.Start()
    End Sub

    Private Sub refreshTimer_Tick(sender As Object, e As EventArgs) Handles refreshTimer.Tick
        refreshTimer.Stop()
        isRunning = False
        If ownerForm IsNot Nothing AndAlso Not ownerForm.IsDisposed Then ownerForm.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        isRunning = False
        isPaused = False
        isPending = False
        If refreshTimer IsNot Nothing Then refreshTimer.Dispose()
    End Sub

End Class

Partial Public Class TimeoutMonitor
    Implements IDisposable

    Private elapsedSeconds As Decimal

    Private isCounting As Boolean

    Private languageCode As String

    Private state As MonitorState

    ''' <summary>
    ''' Idle is explicitly 0, which is also the default value of an unassigned MonitorState field
    ''' such as state.
    ''' </summary>
    Public Enum MonitorState
        Idle = 0
        Starting = 1
        Running = 2
        Stopped = 3
    End Enum
    Private isWarningShown As Boolean

    Private isClosingNotified As Boolean

    Private remainingTime As TimeSpan


    Private WithEvents countdownTimer As Timers.Timer

    Private connectionWarningVisible As Boolean

    Private connectionWarningShownToday As Boolean

    Private terminal As VendingTerminal

    Private warningText As String
    Private isDisposed As Boolean
    Private terminalCode As Decimal
    Private workDate As Date
    Private workShift As Integer

    ''' <summary>
    ''' The opening of the terminal on Fecha: the working date and shift are those of the
    ''' terminal's cash day when it has one (CashClosing), else Fecha and shift 1. A failure to read
    ''' it is kept in MensajeError.
    ''' </summary>
    Public Sub New(ByVal Fecha As Date, ByVal CodigoTerminal As Decimal, ByVal Owner As VendingTerminal)
        terminal = Owner
        terminalCode = CodigoTerminal
        workDate = Fecha
        workShift = 1
        warningText = ""
        Try
            Dim CajaFecha As Date
            Dim CajaTurno As Integer
            If CapaDatosProcesos.CashClosing.LeerUltimaCaja(CInt(CodigoTerminal), CajaFecha, CajaTurno) Then
                workDate = CajaFecha
                workShift = CajaTurno
            End If
        Catch ex As Exception
            warningText = ex.Message
        End Try
    End Sub

    Public Function MensajeError() As String
        Return warningText
    End Function

    Public Function IdMaquinaTpv() As Decimal
        Return terminalCode
    End Function

    Public Function IdCursoTrabajo() As Integer
        Return workShift
    End Function

    Public Function FechaTrabajo() As Date
        Return workDate
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If isDisposed Then Return
        isDisposed = True
        If countdownTimer IsNot Nothing Then countdownTimer.Dispose()
    End Sub

End Class
