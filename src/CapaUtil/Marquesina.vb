Option Strict On
Option Explicit On 

Imports System.ComponentModel


''' <summary>
''' Clase que impementa una marquesina. 
''' Cambios posteriores a la versión de pruebas:
''' 
''' Se ha quitado el evento MarquesinaFinalizada porque no se utilizaba y su manejo complicaba mayormente el control. 
'''    - Se anula en este control el efecto de recorrido circular en caso de que efectivamente no se quiera mostrar más textos. 
'''    - Si no se podía mostrar el último mensaje en ese caso, en la próxima llamada del timer, se controlaba el evento MarquesinaFinalizada y se volvía 
'''    a iniciar. De esta forma se reestablecía el ciclo.
'''    
'''A efectos de rendimiento, se ha simplificado el bucle principal, unificando en uno solo todas las sentencias  condicionales y haciendo uso del stoping de drawing.
''' </summary>
''' <remarks></remarks>
Public Class Marquesina
    Inherits System.Windows.Forms.Control

    'Aquí ponemos la variables necesarias
    Private mPosicion As Integer        'Se guarda la posición
    Private mPixelesXPaso As Integer    'Número de píxeles que se saltan en cada paso
    Private mVelocidad As Integer       'Relación de "velocidad"
    Private sb As SolidBrush
    Private wTexto As Single
    Private mColaCircular As Queue(Of String)
    Private mIniciado As Boolean = False
    Public Sub New()
        MyBase.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer, True)

        InitializeComponent()

        ' Setting flags to True does not clear other flags, so SupportsTransparentBackColor from
        ' the first call stays on.
        MyBase.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)

        mPosicion = 0
        mPixelesXPaso = 5
        'Suponemos 50 pasos por segundo
        sb = New SolidBrush(ForeColor)
        ' This only holds until Velocidad sets the real interval. The timer stays off until
        ' Iniciar.
        mTmrScroll.Interval = 2
        mTmrScroll.Enabled = False
        mColaCircular = New Queue(Of String)
        Me.MinimumSize = New Size(100, 10)
    End Sub
    ''' <summary>
    ''' A marquee placed at the foot of a container, with the look of a model marquee.
    ''' </summary>
    Public Sub New(ByVal pContenedor As Control, ByVal pModelo As Marquesina)
        Me.New()
        If pModelo IsNot Nothing Then
            Font = pModelo.Font : ForeColor = pModelo.ForeColor : BackColor = pModelo.BackColor
        End If
        Dock = DockStyle.Bottom
        pContenedor.Controls.Add(Me)
    End Sub
    Public Sub Iniciar()
        mIniciado = True
        Invalidate()
        ' Scrolls only when the control is enabled and the speed is positive. At speed 0 the text
        ' stays still.
        mTmrScroll.Enabled = (Me.Enabled And mVelocidad > 0)
    End Sub
    Public Sub EstablecerTextos(ByVal textos As String())
        mColaCircular.Clear()
        ' Nothing or an empty array clears the ticker and disables the control, which also stops
        ' the timer once it has started.
        If textos Is Nothing OrElse textos.Length < 1 Then
            Text = ""
            Enabled = False
            mTmrScroll.Enabled = False
        Else
            For i As Integer = 0 To textos.Length - 1
                mColaCircular.Enqueue(textos(i))
            Next
            ' textos(0) is shown now and is also first in the queue, so the first rotation shows
            ' it once more before textos(1).
            Text = textos(0)
        End If
    End Sub
    Public Sub EstablecerTextos(ByVal textos As List(Of String))
        EstablecerTextos(textos.ToArray)
    End Sub
    <Bindable(True)> _
    Public Property Velocidad As Integer
        Get
            Return mVelocidad
        End Get
        Set(ByVal value As Integer)
            ' Negative speeds count as 0, which parks the text at the left edge.
            mVelocidad = Math.Max(value, 0)
            If mVelocidad = 0 Then
                mPosicion = 0
            Else
                ' The interval is 400/Velocidad ms. Velocidad 8 gives 50 ms, or 20 steps a second
                ' at 5 px each, so 100 px a second. A new speed restarts the text from the right
                ' edge.
                mTmrScroll.Interval = CInt(1 / mVelocidad * 400) 'El Interval se deberá poner en milisegundos
                mPosicion = Width
            End If
            ' Before Iniciar the timer is left alone.
            If mIniciado Then
                mTmrScroll.Enabled = (Enabled And mVelocidad > 0)
                Invalidate()
            End If
        End Set
    End Property
    <Bindable(True)> _
    Public Property ColorFondoWin32() As Integer
        Get
            Return ColorTranslator.ToWin32(BackColor)
        End Get
        Set(ByVal Value As Integer)
            BackColor = ColorTranslator.FromWin32(Value)
        End Set
    End Property
    <Bindable(True)> _
    Public Property ColorLetraWin32() As Integer
        Get
            Return ColorTranslator.ToWin32(ForeColor)
        End Get
        Set(ByVal Value As Integer)
            ForeColor = ColorTranslator.FromWin32(Value)
        End Set
    End Property
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.DrawString(Me.Text, Me.Font, Me.sb, mPosicion, 0)
    End Sub
    'Si les llegamos a cambiar alguna propiedad sobre la ejecución de la marquesita, forzamos
    'un repintado del control.
    Protected Overrides Sub OnForeColorChanged(ByVal e As System.EventArgs)
        MyBase.OnForeColorChanged(e)
        ' The brush is reused and only its color changes.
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
        ' Cada vez que cambie el texto debemos medirlo en el gráfico.
        Dim g As Graphics = CreateGraphics()
        ' The tick uses this width to tell when the text has fully left the left edge.
        wTexto = g.MeasureString([Text], Font).Width
        g.Dispose()
    End Sub
    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)
        Dim g As Graphics = CreateGraphics()
        wTexto = g.MeasureString([Text], Font).Width
        g.Dispose()
    End Sub
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        '
        ' Calculamos el tamaño de fuente adecuado según las dimensiones del control
        '
        SuspendLayout()
        ' The font height is 80% of the client height in pixels, so 30 px gives 24 px. Setting
        ' Font raises OnFontChanged, which measures the text again.
        Font = New Font(Font.FontFamily, CSng(Math.Floor(ClientSize.Height * 0.8)), Font.Style, GraphicsUnit.Pixel)
        ResumeLayout()
    End Sub
    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        MyBase.OnEnabledChanged(e)
        If mIniciado Then
            mTmrScroll.Enabled = (Me.Enabled And mVelocidad > 0)
            If Not mTmrScroll.Enabled Then
                ' While disabled the text sits still at the left edge. When enabled again it
                ' starts from the right.
                mPosicion = 0
            Else
                mPosicion = Width
            End If
            Invalidate()
        End If
    End Sub
    Private Sub mTmrScroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mTmrScroll.Tick
        ' The timer is stopped during the step and started again after it, unless the control was
        ' hidden, so the interval counts from the end of each step.
        mTmrScroll.[Stop]()
        SuspendLayout()
        'Restamos para deplazar el dibujado
        mPosicion -= mPixelesXPaso
        ' Once the whole text is past the left edge, it restarts from the right with the next
        ' text. That text goes back to the end of the queue, so the list repeats.
        If wTexto + mPosicion < 0 Then
            mPosicion = Me.Width
            If mColaCircular.Count > 0 Then
                Me.Text = mColaCircular.Dequeue
                mColaCircular.Enqueue(Me.Text)
            ElseIf Not Me.DesignMode Then
                Visible = False
                mTmrScroll.Enabled = False
                ResumeLayout()
                Return
            End If
        End If
        ResumeLayout()
        mTmrScroll.Start()
        Invalidate()
    End Sub
End Class
