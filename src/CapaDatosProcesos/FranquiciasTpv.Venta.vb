' Holds the idle-time settings of a sale screen: a tick, a warning and an expiry, each with its
' own switch, counters, limit, callback and event. The properties here store and return the
' switches and limits in plain fields, with no checks. Because of the import, Timer resolves to
' the Windows Forms timer, which raises Tick on the UI thread.
Imports System.Windows.Forms

Public Class InactivityMonitor

    ''' <summary>
    ''' Declared WithEvents, so Handles clauses can bind to its Tick event.
    ''' </summary>
    Private WithEvents IdleTimer As Timer
    Private tickElapsed As Decimal = 0
    Private tickCount As Integer = 0
    Private Const TickInterval As Integer = 3 '0.3 SEGUNDOS
    Public Event Tick As TickHandler

    Private tickCallback As TickHandler

    ''' <summary>
    ''' The warning and the expiry start switched on, with limits of 0 until a caller sets them.
    ''' </summary>
    Private warningEnabled As Boolean = True
    Private warningCount As Integer = 0
    Private warningRaised As Boolean = False
    Private warningLimit As Integer = 0
    Private Const WarningInterval As Integer = 5 '0.5 SEGUNDOS
    Public Event Warning As WarningHandler

    Private warningCallback As WarningHandler

    Private expiredEnabled As Boolean = True
    Private expiredCount As Integer = 0
    Private expiredRaised As Boolean = False
    Private expiredLimit As Integer = 0
    Private expiredCallback As ExpiredHandler
    Public Event Expired As ExpiredHandler

    Private monitorEnabled As Boolean = True
    Private idleCount As Integer = 0
    Private idle As Boolean

    Public ReadOnly Property IsIdle() As Boolean
        Get

        End Get
    End Property

    Public Property IsEnabled() As Boolean
        Get

        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Sub New()


    End Sub

    Public ReadOnly Property IsActive() As Boolean
        Get

        End Get
    End Property

    ''' <summary>
    ''' The waiting-screen notice: on, and the idle seconds before it.
    ''' </summary>
    Public Property WarningOn As Boolean
        Get
            Return warningEnabled
        End Get
        Set(ByVal value As Boolean)
            warningEnabled = value
        End Set
    End Property

    ''' <summary>
    ''' Any integer is accepted, including 0 and negative values.
    ''' </summary>
    Public Property WarningSeconds As Integer
        Get
            Return warningLimit
        End Get
        Set(ByVal value As Integer)
            warningLimit = value
        End Set
    End Property

    ''' <summary>
    ''' The automatic lock: on, and the idle seconds before it.
    ''' </summary>
    Public Property ExpiredOn As Boolean
        Get
            Return expiredEnabled
        End Get
        Set(ByVal value As Boolean)
            expiredEnabled = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, with no check against WarningSeconds.
    ''' </summary>
    Public Property ExpiredSeconds As Integer
        Get
            Return expiredLimit
        End Get
        Set(ByVal value As Integer)
            expiredLimit = value
        End Set
    End Property

    ''' <summary>
    ''' The seconds the display's courtesy message stays before the next tick.
    ''' </summary>
    Public Property TickSeconds As Decimal
        Get
            ' Stored as a Decimal, so fractions of a second are kept.
            Return tickElapsed
        End Get
        Set(ByVal value As Decimal)
            tickElapsed = value
        End Set
    End Property

    ''' <summary>
    ''' The three handler types take no arguments, so listeners learn only that the moment came.
    ''' </summary>
    Public Delegate Sub TickHandler()
    Public Delegate Sub WarningHandler()
    Public Delegate Sub ExpiredHandler()

End Class
