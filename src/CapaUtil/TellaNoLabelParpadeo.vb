''' <summary>
''' Label that blinks by alternating between two pairs of fore and back colors on a
''' System.Timers.Timer, whose interval defaults to 500 ms. Setting Activo to True saves the current
''' colors, hooks Elapsed and starts the timer; setting it to False stops the timer, unhooks the
''' handler and restores the saved colors. Each Elapsed tick runs on a thread-pool thread: it stops
''' the timer, marshals CambiaColor to the UI thread through the delegate d and Invoke, then
''' restarts the timer, so ticks never overlap. Dispose stops the timer and clears both the timer
''' and d, which ends the cycle.
''' </summary>
<System.ComponentModel.DefaultProperty("Estado")> _
Public Class TellaNoLabelParpadeo
    Inherits Label


    ''' <summary>
    ''' Double, matching Timers.Timer.Interval. At 500 ms the colors switch every half second, so
    ''' one full blink cycle takes one second.
    ''' </summary>
    Private mIntervalo As Double = 500 ' Intervalo del temporizador, en milisegundos
    Private Cronometro As Timers.Timer
    Private mBackColor1 As System.Drawing.Color = System.Drawing.Color.Blue
    Private mForeColor1 As System.Drawing.Color = System.Drawing.Color.White
    Private mBackColor2 As System.Drawing.Color = System.Drawing.Color.Yellow
    Private mForeColor2 As System.Drawing.Color = System.Drawing.Color.Red
    Private mBackColorOld As System.Drawing.Color
    Private mForeColorOld As System.Drawing.Color
    Private mFlipFlop As Boolean = False
    Private mActivo As Boolean = False

    Sub New()
        MyBase.New()
        ' Cronometro is always Nothing at this point, so the timer is always created here. It is
        ' not started until Activo is set.
        If Cronometro Is Nothing Then
            ' Aún no se ha creado el TIMER, se crea en este momento.
            Me.Cronometro = New Timers.Timer(mIntervalo)
        End If
    End Sub

    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Devuelve o establece si el parpadeo del label está activo.")> _
    Public Property Activo() As Boolean
        Get
            Return Me.mActivo
        End Get
        Set(ByVal Value As Boolean)
            ' Assigning the current state does nothing. This keeps a second True from saving blink
            ' colors as the originals.
            If Value <> Me.mActivo Then
                If Value Then
                    ' activación del timer
                    Me.mBackColorOld = MyBase.BackColor
                    Me.mForeColorOld = MyBase.ForeColor
                    If Me.Cronometro IsNot Nothing Then
                        AddHandler Me.Cronometro.Elapsed, AddressOf Cronometro_Elapsed
                        Me.Cronometro.Interval = Me.mIntervalo
                        Me.Cronometro.Start()
                    End If
                Else
                    ' Destrucción del timer
                    If Me.Cronometro IsNot Nothing Then
                        Me.Cronometro.Stop()
                        ' The handler is removed on every deactivation, so a later activation
                        ' attaches it exactly once.
                        RemoveHandler Me.Cronometro.Elapsed, AddressOf Cronometro_Elapsed
                    End If
                    ' The original colors are restored whichever color pair is showing when
                    ' blinking stops.
                    MyBase.BackColor = Me.mBackColorOld
                    MyBase.ForeColor = Me.mForeColorOld
                End If
                Me.mActivo = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Intervalo, en milisegundos, del parpadeo del label.")> _
    Public Property Intervalo() As Double
        Get
            Return mIntervalo
        End Get
        Set(ByVal Value As Double)
            If Value <> Me.mIntervalo Then
                mIntervalo = Value
                If Me.Cronometro IsNot Nothing Then
                    ' A changed interval applies immediately, even while the timer is running.
                    Me.Cronometro.Interval = Value
                End If
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Color de fondo del label cuando el intermitente está apagado.")> _
    Public Property BackColor1() As System.Drawing.Color
        Get
            Return Me.mBackColor1
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' Color changes are not applied immediately. CambiaColor reads them on its next
            ' toggle.
            If Value <> Me.mBackColor1 Then
                Me.mBackColor1 = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Color de la letra del label cuando el intermitente está apagado.")> _
    Public Property ForeColor1() As System.Drawing.Color
        Get
            Return Me.mForeColor1
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If Value <> Me.mForeColor1 Then
                Me.mForeColor1 = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Color de fondo del label cuando el intermitente está encendido.")> _
    Public Property BackColor2() As System.Drawing.Color
        Get
            Return Me.mBackColor2
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If Value <> Me.mBackColor2 Then
                Me.mBackColor2 = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Color de la letra del label cuando el intermitente está encendido.")> _
    Public Property ForeColor2() As System.Drawing.Color
        Get
            Return Me.mForeColor2
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If Value <> Me.mForeColor2 Then
                Me.mForeColor2 = Value
            End If
        End Set
    End Property

    Public Delegate Sub CambiaColorCallback()
    ''' <summary>
    ''' Delegate used with Invoke to run CambiaColor on the UI thread. It is set to Nothing on
    ''' dispose, so a late tick skips the toggle.
    ''' </summary>
    Dim d As New CambiaColorCallback(AddressOf CambiaColor)


    ''' <summary>
    ''' Inverts mFlipFlop and applies the matching pair: False becomes True and shows pair 2, True
    ''' becomes False and shows pair 1. mFlipFlop is not reset on deactivation, so after an odd
    ''' number of toggles the next activation starts with pair 1.
    ''' </summary>
    Public Sub CambiaColor()
        'heredado
        Me.mFlipFlop = Not Me.mFlipFlop
        If Me.mFlipFlop Then
            MyBase.ForeColor = Me.mForeColor2
            MyBase.BackColor = Me.mBackColor2
        Else
            MyBase.ForeColor = Me.mForeColor1
            MyBase.BackColor = Me.mBackColor1
        End If
    End Sub

    Private Sub Cronometro_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)

        Try
            ' Stopping first keeps a slow Invoke from letting Elapsed events pile up. The timer
            ' restarts at the end of the handler.
            If Cronometro IsNot Nothing Then Cronometro.Stop()
        Catch ex As Exception
        End Try
        Try
            ' Instrucciones que implementan el efecto intermitente,
            ' modificando el estado “FlipFlop” y el color activo del label.
            Application.DoEvents()


            ' A hidden label, or one without a window handle, skips the toggle, but the timer
            ' keeps running.
            If Not disposedValue Then

                If Me.Visible AndAlso d IsNot Nothing Then
                    If Me.IsHandleCreated Then
                        ' Invoke blocks the timer thread until the UI thread has finished
                        ' CambiaColor.
                        Me.Invoke(d)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
        Try
            ' After dispose Cronometro is Nothing, so the timer is not restarted and the cycle
            ' stops.
            If Cronometro IsNot Nothing Then Cronometro.Start()
        Catch ex As Exception
        End Try
    End Sub

#Region "Recursos"
#Region "IDiposable"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ' Métodos de IDisposable
    ' Visual Basic agrega un código en Finalize() para implementar la interfaz Dispose.
    ' No lo cambie.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Resources are released only on an explicit Dispose, and only once. MyBase.Dispose is
        ' called every time.
        If disposing Then
            If Not disposedValue Then
                disposedValue = True

                zLiberarRecursos()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub zLiberarRecursos()
        If Cronometro IsNot Nothing Then
            Try
                Cronometro.Stop()
                ' Clearing the field makes any Elapsed handler still running skip both its
                ' toggle-free stop and its restart.
                Cronometro = Nothing
            Catch ex As Exception
            End Try
        End If

        d = Nothing
    End Sub

#End Region
#End Region
End Class
