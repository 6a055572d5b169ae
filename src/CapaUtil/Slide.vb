''' <summary>
''' A control that scrolls one text at a time from right to left and cycles through a list of texts.
''' EstablecerTextos loads the queue and shows the first text. Velocidad sets the timer rate and
''' starts or stops scrolling. Each timer tick moves the drawing position left and swaps in the next
''' queued text once the current one has fully left. The text width, cached whenever the text or
''' font changes, decides that moment.
''' </summary>
Public Class Slide

#Region "Declarations"

    Inherits Control

    Public Sub New()
        'Note you can use different set of styles too.
        InitializeComponent()

        SetStyle(ControlStyles.ResizeRedraw Or _
        ControlStyles.OptimizedDoubleBuffer, True)

        components.Add(Me.mTmrScroll)


        mPosicion = 0
        mPixelesXPaso = 10
        sb = New SolidBrush(ForeColor)

        'Initialize Scroll Timer
        mTmrScroll.Interval = 2
        ' Scrolling stays off until Velocidad is set above zero.
        mTmrScroll.Enabled = False

        mColaCircular = New Queue(Of String)

        'Set Minimum size for demostrations.
        MinimumSize = New Size(100, 150)
    End Sub


    Private WithEvents mTmrScroll As New Timer()

    Private mPosicion As Integer
    Private mPixelesXPaso As Integer

    Private mVelocidad As Integer
    Private sb As SolidBrush
    Private wTexto As Single

    Private mColaCircular As Queue(Of String)

#End Region

#Region "Public Interface"

    ''' <summary>
    ''' The first text is shown at once and also stays at the head of the queue, so with {"A","B"}
    ''' the order is A, A, B, A, B. Null or empty input hides the control and stops the timer, and
    ''' nothing here makes it visible again.
    ''' </summary>
    Public Sub EstablecerTextos(ByVal textos() As String)

        mColaCircular.Clear()

        If textos Is Nothing OrElse textos.Length < 1 Then
            Visible = False
            mTmrScroll.Enabled = False
            Return
        End If


        For i As Integer = 0 To textos.Length - 1
            mColaCircular.Enqueue(textos(i))
        Next

        Me.Text = textos(0)

    End Sub

    Public Sub EstablecerTextos(ByVal textos As List(Of String))
        EstablecerTextos(textos.ToArray())
    End Sub

    Public Property Velocidad() As Integer
        Get
            Return mVelocidad
        End Get
        Set(ByVal value As Integer)
            mVelocidad = Math.Max(value, 0)
            If mVelocidad = 0 Then
                mPosicion = 0
            Else
                ' The interval is 1000 divided by Velocidad: Velocidad 50 gives 20 ms, which at 10
                ' pixels per tick is 500 pixels per second.
                mTmrScroll.Interval = CInt((1 / mVelocidad) * 1000)

                ' Restarting at the right edge makes the text slide in from off-screen.
                mPosicion = Width
            End If

            mTmrScroll.Enabled = (mVelocidad > 0)
            Invalidate()

        End Set
    End Property

#End Region

#Region "Overridden Methods"

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        'Draw at computed Position
        e.Graphics.DrawString(Text, Font, sb, mPosicion, 0)

    End Sub

    Protected Overrides Sub OnForeColorChanged(ByVal e As System.EventArgs)

        MyBase.OnForeColorChanged(e)

        'Change vector values
        If sb Is Nothing Then
            sb = New SolidBrush(ForeColor)
        Else
            SuspendLayout()
            sb.Color = ForeColor
            ResumeLayout()
        End If


    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        MyBase.OnTextChanged(e)
        'Calculo la Long. Total del Texto
        Dim g As Graphics = Me.CreateGraphics
        wTexto = g.MeasureString(Text, Font).Width
        g.Dispose()
    End Sub

    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)
        'Calculo la Long. Total del Texto
        Dim g As Graphics = Me.CreateGraphics
        wTexto = g.MeasureString(Text, Font).Width
        g.Dispose()
    End Sub
#End Region

#Region "Event Handlers"


    Private Sub mTmrScroll_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mTmrScroll.Tick
        ' The timer is paused during the step and restarted at the end, so a slow synchronous
        ' Refresh cannot overlap the next tick.
        mTmrScroll.Stop()
        SuspendLayout()
        ' Multiple Computations
        mPosicion -= mPixelesXPaso 'in pixels.

        ' This is true once the text's right end passes the left edge: wTexto 120 and mPosicion
        ' -130 give -10.
        If wTexto + mPosicion < 0 Then
            mPosicion = Width
            If mColaCircular.Count > 0 Then
                Text = mColaCircular.Dequeue()
                ' Putting the shown text back at the tail keeps the queue circular.
                mColaCircular.Enqueue(Text)
            Else
                'No more text to show
                If Not Me.DesignMode Then
                    Visible = False
                    mTmrScroll.Enabled = False
                    ResumeLayout()
                    Return
                End If
            End If
        End If
        ResumeLayout()
        Refresh()
        mTmrScroll.Start()
    End Sub

    Private Sub Slide_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        If sb IsNot Nothing Then
            sb.Dispose()
        End If
    End Sub

#End Region

End Class
