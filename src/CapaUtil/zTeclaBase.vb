' Draws a clickable keypad key as a WinForms control, in a classic bevelled style or a flat style,
' square or round, with text lines, a glyph or character for its key function, and an alternative
' label. Most property setters store the value and call RedibujarControl, which raises a flag and
' invalidates the control. OnPaint then rebuilds the rectangles and paths through
' RecalculaEstilos, fits the fonts, and hands off to one Dibujo painter, which ends in
' PonerGraficoYTexto. Shared Estilo fields seed the look of keys created outside design mode. The
' mouse handlers toggle the pressed state and raise ClickIzq or ClickDer, and a timer makes the
' text blink.
Imports System.ComponentModel

<DefaultProperty("Funcion")> _
Partial Public Class zTeclaBase
    Inherits Control

#Region "Declaraciones"

    '+ Constantes
    Public Const DefaultNuevoTamanyoSombra As Integer = 0
    ''' <summary>
    ''' Defaults for the flat Nuevo style: no shadow, no curved gradient and a 90-degree gradient
    ''' angle. AplicarConfiguracionVisual writes the same shadow, curve and angle as literals when
    ''' it switches a key to Nuevo, so changing a constant here does not change that method.
    ''' </summary>
    Public Const DefaultNuevoEfectoCurvado As Boolean = False
    Public Const DefaultNuevoAngulo As Integer = 90
    ''' <summary>
    ''' Defaults for the classic style: a 4 px radius, a 3 px outer border, a 2 px inner border, a 2
    ''' px shadow and a 40-degree angle. ResetRadio, ResetBordeInterno and ResetTamanyoSombra read
    ''' these constants. AplicarConfiguracionVisual and ResetAnguloGradiente repeat the numbers as
    ''' literals instead.
    ''' </summary>
    Public Const DefaultClasicoRadio As Integer = 4
    Public Const DefaultClasicoTamanyoBordeExterno As Integer = 3
    Public Const DefaultClasicoTamanyoBordeInterno As Integer = 2
    Public Const DefaultClasicoTamanyoSombra As Integer = 2
    Public Const DefaultClasicoAngulo As Integer = 40

    '----------------

    '+ Enumeraciones
    Public Enum EstilosVisualesTecla As Integer
        ''' <summary>
        ''' Clasico paints the bevel with a shadow and opposed gradients. Nuevo paints a flat shape
        ''' with an optional outline. OnPaint sends any value other than Nuevo to the classic
        ''' painters.
        ''' </summary>
        Clasico = 0
        Nuevo = 1
    End Enum

    '----------------

    '+ Variables privadas
    ' Rectángulos que serán utilizados para calcular los caminos gráficos
    Private ReCtrl As Rectangle
    ''' <summary>
    ''' ReCtrl is the whole client area and ReExt is the key body without the shadow. ReBisel is
    ''' inset by the outer border and ReInt by the outer plus the inner border. ReTxt, ReTxt2 and
    ''' ReTxtAlt hold the first text line, the second line and the alternative label. The Calculos
    ''' routines rebuild all of them.
    ''' </summary>
    Private ReExt As Rectangle
    Private ReBisel As Rectangle
    Private ReInt As Rectangle
    Private ReTxt As Rectangle
    Private ReTxt2 As Rectangle
    Private ReTxtAlt As Rectangle
    ' Caminos gráficos que contornean los diferentes estilos de tecla
    Private GpCtrl As System.Drawing.Drawing2D.GraphicsPath
    ''' <summary>
    ''' Paths built from the rectangles above by zClsGraf.PathRectanguloRedondeado. RecalculaEstilos
    ''' disposes them before each rebuild. Only CalculosEstiloRedondo builds GpCtrl and GpExt, so
    ''' for square and empty keys those two stay Nothing.
    ''' </summary>
    Private GpExt As System.Drawing.Drawing2D.GraphicsPath
    Private GpBisel As System.Drawing.Drawing2D.GraphicsPath
    Private GpInt As System.Drawing.Drawing2D.GraphicsPath
    ' Variables y constantes para optimizar las fuentes gráficas
    Private RecalcularFuente As Boolean = False
    ''' <summary>
    ''' Every Calculos routine raises RecalcularFuente and RecalcularFuenteAlt, and the fitting
    ''' routines clear them, so a font is refitted only after a geometry change. FuenteGraf and
    ''' FuenteGrafAlt draw the function character and its alternative. They start at 48 px and 24 px
    ''' and are replaced by fitted copies.
    ''' </summary>
    Private RecalcularFuenteAlt As Boolean = False
    Private FuenteGraf As New Font("Arial", 48, FontStyle.Regular, GraphicsUnit.Pixel)
    Private FuenteGrafAlt As New Font("Arial", 24, FontStyle.Regular, GraphicsUnit.Pixel)

    ' Flag que regula el redibujado del control
    Private mRecalcularEstilo As Boolean

    '-----------------

    '+ Colores predefinidios para el estilo de dibujo clásico
    Public Shared DefaultClasicoColorRestyling As Color = Color.FromArgb(195, 185, 165)
    ''' <summary>
    ''' DefaultClasicoColorRestyling is read by DefectoEstiloColorRestylingFondo each time that
    ''' function runs. Reassigning this shared field therefore changes the design-time base colour
    ''' and the value that ShouldSerializeColorBaseRestyling compares against.
    ''' </summary>
    Public Shared DefaultNuevoColorRestyling As Color = Color.FromArgb(57, 118, 249)
    Public Shared DefaultClasicoColorBorde As Color = Color.FromArgb(95, 91, 82)


    '+ Colores y apariencia predefinidos aplicados globalmente en el esquema de colores
    Public Shared EstiloColorRestylingTexto As Color = DefectoEstiloColorRestylingTexto
    ''' <summary>
    ''' Shared appearance that the Reset routines copy into a key outside design mode: text colour,
    ''' base colour, visual style, border colour, radius and outer border. The fields start from the
    ''' Defecto functions. Because each key keeps its own copy, a later change reaches only keys
    ''' created or reset afterwards.
    ''' </summary>
    Public Shared EstiloColorRestylingFondo As Color = DefectoEstiloColorRestylingFondo
    Public Shared EstiloNuevoApariencia As EstilosVisualesTecla = DefectoEstiloNuevoApariencia
    Public Shared EstiloNuevoColorBorde As Color = DefectoEstiloNuevoColorBorde
    Public Shared EstiloNuevoRadio As Integer = DefectoEstiloNuevoRadio
    Public Shared EstiloNuevoTamanyoBorde As Integer = DefectoEstiloNuevoTamanyoBorde


    '-----------------




#End Region

#Region "Propiedades"

    ''' <summary>
    ''' The Defecto functions return fixed defaults. They are used in design mode and by the
    ''' ShouldSerialize checks, so the designer writes a property only when it differs from these
    ''' values, not from the shared Estilo fields.
    ''' </summary>
    Public Shared Function DefectoEstiloColorRestylingTexto() As Color
        Return Color.FromArgb(33, 33, 33)
    End Function
    Public Shared Function DefectoEstiloColorRestylingFondo() As Color
        Return DefaultClasicoColorRestyling
    End Function
    ''' <summary>
    ''' Clasico is the design-time default style, and EstiloNuevoApariencia starts from it, so keys
    ''' are classic unless the shared field is changed.
    ''' </summary>
    Public Shared Function DefectoEstiloNuevoApariencia() As EstilosVisualesTecla
        Return EstilosVisualesTecla.Clasico
    End Function
    Public Shared Function DefectoEstiloNuevoColorBorde() As Color
        Return Color.Black
    End Function
    ''' <summary>
    ''' The Nuevo radius default of 10 is a percentage of the shorter side, not pixels.
    ''' </summary>
    Public Shared Function DefectoEstiloNuevoRadio() As Integer
        Return 10
    End Function
    Public Shared Function DefectoEstiloNuevoTamanyoBorde() As Integer
        Return 1
    End Function

#Region "Parpadeo"
    ' Timer para controlar el parpadeo del texto
    Private WithEvents Intermitente As Timers.Timer
    ''' <summary>
    ''' Flips on every timer tick. True means the text is hidden (alpha 0) and False means it is
    ''' shown (alpha 255).
    ''' </summary>
    Private mFlipFlop As Boolean = False

    ''' <summary>
    ''' Turning blinking on starts the timer. Turning it off stops the timer and restores full
    ''' alpha, so the text is not left hidden. SynchronizingObject = Me makes System.Timers.Timer
    ''' raise Elapsed on the control's UI thread, which lets the handler set ColorTexto directly.
    ''' </summary>
    <Category("MiretoIntermintente")> _
    <Description("Devuelve o establece si el parpadeo del texto de la tecla está activo.")> _
    Public Property ActivarParpadeo() As Boolean
        Get
            Return mIntermitenteActivo
        End Get
        Set(ByVal value As Boolean)
            If value <> mIntermitenteActivo Then
                mIntermitenteActivo = value
                ' The timer is created lazily with the current Intervalo. The Intervalo setter has
                ' the same guard, so whichever property is set first creates it.
                If Intermitente Is Nothing Then Intermitente = New Timers.Timer(mIntervalo) With {.SynchronizingObject = Me}
                If mIntermitenteActivo Then
                    Intermitente.Start()
                Else
                    Intermitente.Stop()
                    ' Only the alpha is restored and the RGB is kept. Going through the ColorTexto
                    ' setter triggers a redraw if the alpha had been 0.
                    ColorTexto = Color.FromArgb(255, ColorTexto)
                End If
            End If
        End Set
    End Property
    Private mIntermitenteActivo As Boolean
    ''' <summary>
    ''' Clears only the field and neither creates nor stops a timer. The constructor runs it before
    ''' any timer exists.
    ''' </summary>
    Protected Sub ResetActivarParpadeo()
        mIntermitenteActivo = False
    End Sub
    ''' <summary>
    ''' The designer looks up ShouldSerializeX and ResetX by name for property X. This pair writes
    ''' ActivarParpadeo only when blinking is on.
    ''' </summary>
    Protected Function ShouldSerializeActivarParpadeo() As Boolean
        If (mIntermitenteActivo = False) Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("MiretoIntermintente")> _
    <Description("Intervalo, en milisegundos, del parpadeo del texto.")> _
    Public Property Intervalo() As Double
        Get
            Return mIntervalo
        End Get
        Set(ByVal value As Double)
            ' The value is in milliseconds. The value is compared first, so assigning the current
            ' value does not create a timer. System.Timers.Timer throws ArgumentException for an
            ' interval of zero or less.
            If value <> mIntervalo Then
                mIntervalo = value
                If Intermitente Is Nothing Then Intermitente = New Timers.Timer(mIntervalo) With {.SynchronizingObject = Me}
                Intermitente.Interval = value
            End If
        End Set
    End Property
    Private mIntervalo As Double
    ''' <summary>
    ''' Writes only the field, so a timer created later starts at 500 ms. The constructor calls this
    ''' before anything can create the timer.
    ''' </summary>
    Protected Sub ResetIntervalo()
        mIntervalo = 500
    End Sub
    Protected Function ShouldSerializeIntervalo() As Boolean
        If (mIntervalo = 500) Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub Intermitente_Elapsed(sender As Object, e As Timers.ElapsedEventArgs) Handles Intermitente.Elapsed
        ' Each tick swaps the text alpha between 0 and 255 and keeps its RGB. One full on/off
        ' cycle takes two intervals: with the default 500 ms, the text is hidden 500 ms and shown
        ' 500 ms.
        ' A tick already queued when the blink was stopped must not hide the text again.
        If Not mIntermitenteActivo Then Exit Sub
        ' The alpha goes through the ColorTexto setter, so each tick costs a RedibujarControl call
        ' and a full repaint with geometry rebuild.
        mFlipFlop = Not mFlipFlop
        Dim Alpha As Integer = 0
        If mFlipFlop = False Then Alpha = 255
        ColorTexto = Color.FromArgb(Alpha, ColorTexto)
    End Sub
#End Region

    ''' <summary>
    ''' Sets the paint styles, then seeds every field through its Reset routine. Order matters in
    ''' one place: ResetEstiloVisualTecla must run before ResetRadio, because ResetRadio picks a
    ''' pixel or percentage default from the style already stored.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' AllPaintingInWmPaint with OptimizedDoubleBuffer paints in one buffered pass. Opaque
        ' tells WinForms that the control covers its own background, which matches the empty
        ' OnPaintBackground.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.Opaque, True)
        ' A non-selectable control cannot take focus when clicked. TabIndex and TabStop are also
        ' shadowed further down.
        SetStyle(ControlStyles.Selectable, False)
        ResetIntervalo()
        ResetActivarParpadeo()
        ResetTamanyoSombra()
        ResetColorSombra()
        ResetColorBaseRestyling()
        ResetColorBorde()
        ResetTeclaVacia()
        ResetEstiloVisualTecla()
        ResetEfectoCurvado()
        ResetColorExtInicial()
        ResetColorExtFinal()
        ResetColorBiselInicial()
        ResetColorBiselFinal()
        ResetColorIntInicial()
        ResetColorIntFinal()
        ResetAnguloGradiente()
        ResetColorTexto()
        ResetColorFiltro()
        ResetFuncion()
        ResetFuncionAlt()
        ResetFuncionEspecial()
        ResetText()
        ResetText2()
        ResetTextAlt()
        ' Both fonts start as the object MyBase.Font returns. This is why AjustaTamanyoFuente
        ' avoids disposing a replaced mFont.
        ResetFont()
        ResetFontAlt()
        ResetAutoTextSize()
        ResetAutoTextSizeAlt()
        ResetTextoCadenaLimite()
        ResetTextoCadenaLimiteAlt()
        ResetBordeExterno()
        ResetBordeInterno()
        ResetRadio()
        ResetEstadoPulsacion()
        ResetFormaTecla()
        ResetEstiloTecla()
        ResetPulsacionFija()
        ResetIndiceEnContenedor()
        ResetFila()
        ResetColumna()
        ResetPagina()
        ResetAlto()
        ResetAncho()
    End Sub

    ''' <summary>
    ''' Assigning from code redraws. The mouse handlers write mEstadoPulsacion directly and request
    ''' their own redraws.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Estado de la tecla: pulsada/sin pulsar.")> _
    Public Property EstadoPulsacion() As zModTiposTPV.EstadosPulsacion
        Get
            Return mEstadoPulsacion
        End Get
        Set(ByVal value As zModTiposTPV.EstadosPulsacion)
            If value <> mEstadoPulsacion Then
                mEstadoPulsacion = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mEstadoPulsacion As zModTiposTPV.EstadosPulsacion
    Protected Sub ResetEstadoPulsacion()
        mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
    End Sub
    Protected Function ShouldSerializeEstadoPulsacion() As Boolean
        If mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Read only by OnMouseUp and OnMouseLeave. When True, the toggle made by OnMouseDown is kept
    ''' after release, so each press flips the key between Pulsado and Normal.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Mantiene la tecla pulsada después de soltarla.")> _
    Public Property PulsacionFija() As Boolean
        Get
            Return mPulsacionFija
        End Get
        Set(ByVal value As Boolean)
            mPulsacionFija = value
        End Set
    End Property
    Private mPulsacionFija As Boolean
    Protected Sub ResetPulsacionFija()
        mPulsacionFija = False
    End Sub
    Protected Function ShouldSerializePulsacionFija() As Boolean
        If mPulsacionFija = False Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Negative sizes throw. The Calculos routines cut the shadow from the right and bottom of the
    ''' client area: a 100x60 square classic key with shadow 2 gets a 98x58 body.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Tamaño en píxels de la sombra a la derecha y debajo de la tecla.")> _
    Public Property TamanyoSombra() As Integer
        Get
            Return mTamanyoSombra
        End Get
        Set(ByVal value As Integer)
            If value < 0 Then Throw New ArgumentOutOfRangeException("value", "El tamaño de la sombra no puede ser negativo.")
            If value <> mTamanyoSombra Then
                mTamanyoSombra = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mTamanyoSombra As Integer
    Protected Sub ResetTamanyoSombra()
        mTamanyoSombra = DefaultClasicoTamanyoSombra
    End Sub
    Protected Function ShouldSerializeTamanyoSombra() As Boolean
        If mTamanyoSombra = DefaultClasicoTamanyoSombra Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' The classic painters fill the client area, or the rounded client path for round keys, with
    ''' this colour first. The body painted over it leaves the shadow visible only in the strips it
    ''' does not cover.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Color de la sombra de la tecla.")> _
    Public Property ColorSombra() As Color
        Get
            Return mColorSombra
        End Get
        Set(ByVal value As Color)
            If value <> mColorSombra Then
                mColorSombra = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorSombra As Color
    Protected Sub ResetColorSombra()
        mColorSombra = Color.FromArgb(46, 46, 46)
    End Sub
    Protected Function ShouldSerializeColorSombra() As Boolean
        If mColorSombra = Color.FromArgb(46, 46, 46) Then
            Return False
        Else
            Return True
        End If
    End Function

    'DEPRECATED BEGIN
    <Category("Mireto")> _
    <Description("DEPRECATED DESDE EL RESTYLING. Color de la esquina superior izquierda de la tecla.")> _
    Public Property ColorExtInicial() As Color
        Get
            Return mColorExtIni
        End Get
        Set(ByVal value As Color)
            If value <> mColorExtIni Then
                mColorExtIni = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Ext and Bisel colour pairs are read only by DibujoEstiloCuadrado_OLD and
    ''' DibujoEstiloRedondo_OLD. The current classic painters build their gradients from
    ''' ColorBaseRestyling.
    ''' </summary>
    Private mColorExtIni As Color
    Protected Sub ResetColorExtInicial()
        mColorExtIni = Color.FromArgb(255, 249, 229)
    End Sub
    Protected Function ShouldSerializeColorExtInicial() As Boolean
        If mColorExtIni = Color.FromArgb(255, 249, 229) Then
            Return False
        Else
            Return True
        End If
    End Function


    <Category("Mireto")> _
    <Description("DEPRECATED DESDE EL RESTYLING. Color de la esquina inferior derecha de la tecla.")> _
    Public Property ColorExtFinal() As Color
        Get
            Return mColorExtFin
        End Get
        Set(ByVal value As Color)
            If value <> mColorExtFin Then
                mColorExtFin = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorExtFin As Color
    Protected Sub ResetColorExtFinal()
        mColorExtFin = Color.FromArgb(131, 121, 101)
    End Sub
    Protected Function ShouldSerializeColorExtFinal() As Boolean
        If mColorExtFin = Color.FromArgb(131, 121, 101) Then
            Return False
        Else
            Return True
        End If
    End Function


    <Category("Mireto")> _
    <Description("DEPRECATED DESDE EL RESTYLING. Color de la esquina superior izquierda de la hendidura del bisel (la bajada).")> _
    Public Property ColorBiselInicial() As Color
        Get
            Return mColorBisIni
        End Get
        Set(ByVal value As Color)
            If value <> mColorBisIni Then
                mColorBisIni = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorBisIni As Color
    Protected Sub ResetColorBiselInicial()
        mColorBisIni = Color.FromArgb(192, 181, 161)
    End Sub
    Protected Function ShouldSerializeColorBiselInicial() As Boolean
        If mColorBisIni = Color.FromArgb(192, 181, 161) Then
            Return False
        Else
            Return True
        End If
    End Function


    <Category("Mireto")> _
    <Description("DEPRECATED DESDE EL RESTYLING. Color de la esquina superior izquierda de la hendidura del bisel (la bajada).")> _
    Public Property ColorBiselFinal() As Color
        Get
            Return mColorBisFin
        End Get
        Set(ByVal value As Color)
            If value <> mColorBisFin Then
                mColorBisFin = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorBisFin As Color
    Protected Sub ResetColorBiselFinal()
        mColorBisFin = Color.FromArgb(228, 218, 198)
    End Sub
    Protected Function ShouldSerializeColorBiselFinal() As Boolean
        If mColorBisFin = Color.FromArgb(228, 218, 198) Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Unlike the other colour pairs, ColorIntInicial and ColorIntFinal are still read by
    ''' DibujoEstiloRedondoNuevo as the two ends of its gradient.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Color inicial del interior de la tecla. En el estilo visual nuevo se usa como color inicial del degradado.")> _
    Public Property ColorIntInicial() As Color
        Get
            Return mColorIntIni
        End Get
        Set(ByVal value As Color)
            If value <> mColorIntIni Then
                mColorIntIni = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorIntIni As Color
    Protected Sub ResetColorIntInicial()
        mColorIntIni = Color.FromArgb(253, 243, 223)
    End Sub
    Protected Function ShouldSerializeColorIntInicial() As Boolean
        If mColorIntIni = Color.FromArgb(253, 243, 223) Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Color final del interior de la tecla. En el estilo visual nuevo se usa como color final del degradado.")> _
    Public Property ColorIntFinal() As Color
        Get
            Return mColorIntFin
        End Get
        Set(ByVal value As Color)
            If value <> mColorIntFin Then
                mColorIntFin = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorIntFin As Color
    Protected Sub ResetColorIntFinal()
        mColorIntFin = Color.FromArgb(137, 127, 107)
    End Sub
    Protected Function ShouldSerializeColorIntFinal() As Boolean
        If mColorIntFin = Color.FromArgb(137, 127, 107) Then
            Return False
        Else
            Return True
        End If
    End Function
    'DEPRECATED END

    <Category("Mireto")> _
    <Description("Tecla vacía en el editor de la botonera.")> _
    Public Property TeclaVacia() As Boolean
        Get
            Return mTeclaVacia
        End Get
        Set(ByVal value As Boolean)
            mTeclaVacia = value
        End Set
    End Property
    ''' <summary>
    ''' When True, RecalculaEstilos and OnPaint use the plain empty-slot layout and painter,
    ''' whatever FormaTecla and EstiloVisualTecla hold.
    ''' </summary>
    Private mTeclaVacia As Boolean
    Protected Sub ResetTeclaVacia()
        mTeclaVacia = False
    End Sub
    Protected Function ShouldSerializeTeclaVacia() As Boolean
        If mTeclaVacia = False Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Switching style does not convert mRadio. A classic pixel radius of 4 is then read by the
    ''' square Nuevo painter as 4% of the shorter side, while the round layout keeps using it as
    ''' pixels.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Estilo visual con el que se dibuja la teclatecla: viejo 3D o nuevo de la versión 39.")> _
    Public Property EstiloVisualTecla() As EstilosVisualesTecla
        Get
            Return mEstiloVisualTecla
        End Get
        Set(ByVal value As EstilosVisualesTecla)
            If value <> mEstiloVisualTecla Then
                mEstiloVisualTecla = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mEstiloVisualTecla As EstilosVisualesTecla
    Protected Sub ResetEstiloVisualTecla()
        mEstiloVisualTecla = DefectoEstiloNuevoApariencia()
        ' In design mode the key takes the fixed default Clasico. At run time it takes the shared
        ' EstiloNuevoApariencia.
        If DesignMode Then
            mEstiloVisualTecla = DefectoEstiloNuevoApariencia()
        Else
            mEstiloVisualTecla = EstiloNuevoApariencia
        End If
    End Sub
    ''' <summary>
    ''' Compares against the fixed Clasico default, so a Nuevo key is always written by the
    ''' designer.
    ''' </summary>
    Protected Function ShouldSerializeEstiloVisualTecla() As Boolean
        If mEstiloVisualTecla = DefectoEstiloNuevoApariencia() Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Applies a whole appearance by writing fields directly, so only one redraw follows. For
    ''' Clasico every argument except colorExterno is ignored, and fixed classic metrics plus the
    ''' shared Estilo colours are used. For Nuevo, negative radio and bordeExterno become 0, and
    ''' curve, shadow and angle are fixed at False, 0 and 90. Any exception is swallowed.
    ''' </summary>
    Public Sub AplicarConfiguracionVisual(
                                estiloVisual As EstilosVisualesTecla,
                                radio As Integer,
                                bordeExterno As Integer,
                                colorBorde As Color,
                                colorTexto As Color,
                                colorInterior As Color,
                                colorExterno As Color)
        Try
            If (estiloVisual = EstilosVisualesTecla.Clasico) Then
                mEstiloVisualTecla = EstilosVisualesTecla.Clasico
                mRadio = 4
                mTamanyoSombra = 2
                mBordeExterno = 3
                mBordeInterno = 2
                mColorTexto = zTeclaBase.EstiloColorRestylingTexto
                mColorBaseRestyling = zTeclaBase.EstiloColorRestylingFondo
                mAnguloGrad = 40.0
                ' Only R, G and B are copied, so the colour's alpha is dropped and BackColor is
                ' always opaque. WinForms would reject a transparent BackColor on a control
                ' without SupportsTransparentBackColor.
                BackColor = System.Drawing.Color.FromArgb(colorExterno.R, colorExterno.G, colorExterno.B)

                RedibujarControl(True)
                Return
            End If

            If (radio < 0) Then radio = 0
            If (bordeExterno < 0) Then bordeExterno = 0

            ' This path does not cap radio at 50, but the square Nuevo painter clamps the
            ' percentage to 0 to 50 when it draws.
            mRadio = radio
            mBordeExterno = bordeExterno
            mColorBorde = colorBorde
            mColorTexto = colorTexto
            mColorBaseRestyling = colorInterior
            BackColor = System.Drawing.Color.FromArgb(colorExterno.R, colorExterno.G, colorExterno.B)

            mEfectoCurvado = False
            mAnguloGrad = 90.0
            mTamanyoSombra = 0
            mEstiloVisualTecla = EstilosVisualesTecla.Nuevo

            RedibujarControl(True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The classic painters lighten and darken this colour by 64 per channel. The square Nuevo
    ''' painter fills with it, or with a gradient of it shifted by 15 when curved, and the empty key
    ''' fills with it directly.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Color base a partir del cual se pintará la tecla. Sustituye a los colores exterior, de bisel e interior, que ahora están DEPRECATED!")> _
    Public Property ColorBaseRestyling() As Color
        Get
            Return mColorBaseRestyling
        End Get
        Set(ByVal value As Color)
            If value <> mColorBaseRestyling Then
                mColorBaseRestyling = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorBaseRestyling As Color
    Protected Sub ResetColorBaseRestyling()
        ' Same split as the other style-driven resets: design mode uses the Defecto value, which
        ' the ShouldSerialize check treats as unchanged, and running code uses the shared Estilo
        ' field.
        If DesignMode Then
            mColorBaseRestyling = DefectoEstiloColorRestylingFondo()
        Else
            mColorBaseRestyling = EstiloColorRestylingFondo
        End If
    End Sub
    Protected Function ShouldSerializeColorBaseRestyling() As Boolean
        If mColorBaseRestyling = DefectoEstiloColorRestylingFondo() Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Drawn only by the Nuevo painters, as a pen of width BordeExterno around the body, and only
    ''' when BordeExterno is above 0.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Color del borde de la tecla en el estilo visual nuevo.")> _
    Public Property ColorBorde() As Color
        Get
            Return mColorBorde
        End Get
        Set(ByVal value As Color)
            If value <> mColorBorde Then
                mColorBorde = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorBorde As Color
    Protected Sub ResetColorBorde()
        If DesignMode Then
            mColorBorde = DefectoEstiloNuevoColorBorde()
        Else
            mColorBorde = EstiloNuevoColorBorde
        End If
    End Sub
    Protected Function ShouldSerializeColorBorde() As Boolean
        If mColorBorde = DefectoEstiloNuevoColorBorde() Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Read only by DibujoEstiloCuadradoNuevo. True fills with a gradient at AnguloGradiente
    ''' between the two ColorClareado variants of ColorBaseRestyling, and False fills solid. The
    ''' setter stores the value without calling RedibujarControl.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Con degradado para un falso efecto 3D curvado suave de la tecla con estilo nuevo.")> _
    Public Property EfectoCurvado() As Boolean
        Get
            Return mEfectoCurvado
        End Get
        Set(ByVal value As Boolean)
            mEfectoCurvado = value
        End Set
    End Property
    Private mEfectoCurvado As Boolean
    Protected Sub ResetEfectoCurvado()
        mEfectoCurvado = DefaultNuevoEfectoCurvado
    End Sub
    Protected Function ShouldSerializeEfectoCurvado() As Boolean
        If mEfectoCurvado = DefaultNuevoEfectoCurvado Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Painted over the body after the fill, so its alpha sets how strongly it tints. The default
    ''' Transparent has alpha 0 and leaves the key unchanged, and the Nuevo painters skip the fill
    ''' when alpha is 0.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Color del filtro que recubrirá la tecla para darle otro tono. Es necesario pasarle un alpha.")> _
    Public Property ColorFiltro() As Color
        Get
            Return mColorFiltro
        End Get
        Set(ByVal value As Color)
            If value <> mColorFiltro Then
                mColorFiltro = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorFiltro As Color
    Protected Sub ResetColorFiltro()
        mColorFiltro = Color.Transparent
    End Sub
    Protected Function ShouldSerializeColorFiltro() As Boolean
        If mColorFiltro = Color.Transparent Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Dirección de los gradientes de colores. Ángulo expresado en grados en sentido horario desde el eje X.")> _
    Public Property AnguloGradiente() As Single
        Get
            Return mAnguloGrad
        End Get
        Set(ByVal value As Single)
            ' Mod keeps the sign of the dividend: 400 is stored as 40 and -30 stays -30. The
            ' comparison uses the reduced value, so setting 400 while 40 is stored does nothing.
            value = value Mod 360.0
            If value <> mAnguloGrad Then
                mAnguloGrad = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mAnguloGrad As Single
    Protected Sub ResetAnguloGradiente()
        mAnguloGrad = 40.0
    End Sub
    Protected Function ShouldSerializeAnguloGradiente() As Boolean
        If mAnguloGrad = 40.0 Then
            Return False
        Else
            Return True
        End If
    End Function


    <Category("Mireto")> _
    <Description("Texto de la tecla.")> _
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            ' The base Control stores the text. The override only adds a redraw when the value
            ' actually changes.
            If value <> MyBase.Text Then
                MyBase.Text = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Protected Sub ResetText()
        MyBase.Text = ""
    End Sub
    Protected Function ShouldSerializeText() As Boolean
        If MyBase.Text = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' A non-empty second line makes the Calculos routines split the text area into an upper ReTxt
    ''' and a lower ReTxt2. An empty one lets ReTxt cover the whole body.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Texto de la segunda línea de la tecla.")> _
    <Bindable(True)> _
    Public Property Text2() As String
        Get
            Return mText2
        End Get
        Set(ByVal value As String)
            If value <> mText2 Then
                mText2 = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mText2 As String
    Protected Sub ResetText2()
        mText2 = ""
    End Sub
    Protected Function ShouldSerializeText2() As Boolean
        If mText2 = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Drawn at the top-left of ReTxtAlt with FontAlt, in the text colour. The Calculos routines
    ''' set ReTxtAlt to the bevel rectangle only when this text is non-empty or the key is not
    ''' text-only.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Contenido de la línea de texto de la función alternativa.")> _
    Public Property TextAlt() As String
        Get
            Return mTextAlt
        End Get
        Set(ByVal value As String)
            If value <> mTextAlt Then
                mTextAlt = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mTextAlt As String
    Protected Sub ResetTextAlt()
        mTextAlt = ""
    End Sub
    Protected Function ShouldSerializeTextAlt() As Boolean
        If mTextAlt = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Kept in its own field and returned by the getter. When AutoTextSize is on,
    ''' AjustaTamanyoFuente replaces mFont with a fitted pixel-size copy, and that copy is what this
    ''' property then returns. The setter compares references, so an equal but separate Font object
    ''' still redraws.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Fuente utilizada para mostrar el texto de la tecla.")> _
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return mFont
        End Get
        Set(ByVal value As System.Drawing.Font)
            If Not value Is mFont Then
                mFont = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mFont As Font
    Protected Sub ResetFont()
        mFont = MyBase.Font
    End Sub
    Protected Function ShouldSerializeFont() As Boolean
        If mFont.Equals(MyBase.Font) Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Fuente utilizada para mostrar el texto de la función alternativa de la tecla.")> _
    Public Property FontAlt() As System.Drawing.Font
        Get
            Return mFontAlt
        End Get
        Set(ByVal value As System.Drawing.Font)
            If Not value Is mFontAlt Then
                mFontAlt = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mFontAlt As Font
    Protected Sub ResetFontAlt()
        mFontAlt = MyBase.Font
    End Sub
    Protected Function ShouldSerializeFontAlt() As Boolean
        If mFontAlt.Equals(MyBase.Font) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' When True, the next paint after a geometry rebuild refits the font until TextoCadenaLimite
    ''' fits in ReTxt. The shown Text plays no part in choosing the size.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Establece si el tamaño de la fuente del texto se ajusta al tamaño de la tecla.")> _
    Public Property AutoTextSize() As Boolean
        Get
            Return mAutoTextSize
        End Get
        Set(ByVal value As Boolean)
            If value <> mAutoTextSize Then
                mAutoTextSize = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mAutoTextSize As Boolean
    Protected Sub ResetAutoTextSize()
        mAutoTextSize = False
    End Sub
    Protected Function ShouldSerializeAutoTextSize() As Boolean
        If mAutoTextSize = False Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Establece si el tamaño de la fuente del texto de la función alternativa se ajusta al tamaño de la tecla.")> _
    Public Property AutoTextSizeAlt() As Boolean
        Get
            Return mAutoTextSizeAlt
        End Get
        Set(ByVal value As Boolean)
            If value <> mAutoTextSizeAlt Then
                mAutoTextSizeAlt = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mAutoTextSizeAlt As Boolean
    Protected Sub ResetAutoTextSizeAlt()
        mAutoTextSizeAlt = False
    End Sub
    Protected Function ShouldSerializeAutoTextSizeAlt() As Boolean
        If mAutoTextSizeAlt = False Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The sample string the fit is measured with, not the text shown. An empty string turns
    ''' fitting off even with AutoTextSize True. Changing it requests a rebuild, which raises the
    ''' refit flags.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Cadena de texto máxima que debe caber entera en el texto de la tecla.")> _
    Public Property TextoCadenaLimite() As String
        Get
            Return mTextoCadenaLimite
        End Get
        Set(ByVal value As String)
            If value <> mTextoCadenaLimite Then
                mTextoCadenaLimite = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mTextoCadenaLimite As String
    Protected Sub ResetTextoCadenaLimite()
        mTextoCadenaLimite = "....."
    End Sub
    Protected Function ShouldSerializeTextoCadenaLimite() As Boolean
        If mTextoCadenaLimite = "....." Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The matching sample for the alternative label, measured against ReTxtAlt. Its default is ten
    ''' dots, against five for the main text.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Cadena de texto máxima que debe caber entera en el texto de la función alternativa de la tecla.")> _
    Public Property TextoCadenaLimiteAlt() As String
        Get
            Return mTextoCadenaLimiteAlt
        End Get
        Set(ByVal value As String)
            If value <> mTextoCadenaLimiteAlt Then
                mTextoCadenaLimiteAlt = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mTextoCadenaLimiteAlt As String
    Protected Sub ResetTextoCadenaLimiteAlt()
        mTextoCadenaLimiteAlt = ".........."
    End Sub
    Protected Function ShouldSerializeTextoCadenaLimiteAlt() As Boolean
        If mTextoCadenaLimiteAlt = ".........." Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Also colours the function glyphs and the programmed-key outline. The blink timer writes its
    ''' alpha, so while blinking the getter may return alpha 0.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Color del texto de la tecla.")> _
    Public Property ColorTexto() As Color
        Get
            Return mColorTexto
        End Get
        Set(ByVal value As Color)
            If value <> mColorTexto Then
                mColorTexto = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorTexto As Color
    Protected Sub ResetColorTexto()
        If DesignMode Then
            mColorTexto = DefectoEstiloColorRestylingTexto()
        Else
            mColorTexto = EstiloColorRestylingTexto
        End If
    End Sub
    Protected Function ShouldSerializeColorTexto() As Boolean
        If mColorTexto = DefectoEstiloColorRestylingTexto() Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' RecalculaEstilos and OnPaint handle only Cuadrada and Redonda, and use the same test to pair
    ''' each layout with its painter.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Forma de la tecla: cuadrada o redonda.")> _
    Public Property FormaTecla() As zModTiposTPV.FormasTecla
        Get
            Return mFormaTecla
        End Get
        Set(ByVal value As zModTiposTPV.FormasTecla)
            If value <> mFormaTecla Then
                mFormaTecla = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mFormaTecla As zModTiposTPV.FormasTecla
    Protected Sub ResetFormaTecla()
        mFormaTecla = zModTiposTPV.FormasTecla.Cuadrada
    End Sub
    Protected Function ShouldSerializeFormaTecla() As Boolean
        If mFormaTecla = zModTiposTPV.FormasTecla.Cuadrada Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Negative values are clamped to 0 rather than throwing, unlike BordeInterno. In the classic
    ''' layouts it is the bevel's inset from the body, and in Nuevo it is the outline pen width.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Tamaño del borde externo de la tecla: ancho de la zona llana entre el borde de la tecla y el bisel.")> _
    Public Property BordeExterno() As Integer
        Get
            Return mBordeExterno
        End Get
        Set(ByVal value As Integer)
            If value < 0 Then value = 0
            If value <> mBordeExterno Then
                mBordeExterno = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mBordeExterno As Integer
    Protected Sub ResetBordeExterno()
        If DesignMode Then
            mBordeExterno = DefectoEstiloNuevoTamanyoBorde()
        Else
            mBordeExterno = EstiloNuevoTamanyoBorde
        End If
    End Sub
    Protected Function ShouldSerializeBordeExterno() As Boolean
        If mBordeExterno = DefectoEstiloNuevoTamanyoBorde() Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The interior sits BordeExterno + BordeInterno inside the body: with 3 and 2 on a 98 px wide
    ''' square body, ReInt runs from 5 to 93.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Tamaño del borde interno de la tecla: profundidad del bisel.")> _
    Public Property BordeInterno() As Integer
        Get
            Return mBordeInterno
        End Get
        Set(ByVal value As Integer)
            If value < 0 Then Throw New ArgumentOutOfRangeException("value", "El tamaño del borde no puede ser negativo.")
            If value <> mBordeInterno Then
                mBordeInterno = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mBordeInterno As Integer
    Protected Sub ResetBordeInterno()
        mBordeInterno = DefaultClasicoTamanyoBordeInterno
    End Sub
    Protected Function ShouldSerializeBordeInterno() As Boolean
        If mBordeInterno = DefaultClasicoTamanyoBordeInterno Then
            Return False
        Else
            Return True
        End If
    End Function


    <Category("Mireto")> _
    <Description("ESTILO CLÁSICO: Radio de curvaturaen píxels. ESTILO NUEVO: Radio de curvatura de las esquinas redondeadas, explesado como un porcentaje respecto a la longitud del lado (0: cuadrado, 50: redonda perfecta).")> _
    Public Property Radio() As Integer
        Get
            Return mRadio
        End Get
        Set(ByVal value As Integer)
            ' Negative values throw. In Nuevo style a value above 50 is not stored, but the
            ' control still redraws. In Clasico any non-negative pixel radius is stored.
            If value < 0 Then Throw New ArgumentOutOfRangeException("value", "El radio de curvatura no puede ser negativo.")
            If value <> mRadio Then
                If (mEstiloVisualTecla = EstilosVisualesTecla.Clasico) Then
                    mRadio = value
                ElseIf (value >= 0 And value <= 50) Then
                    mRadio = value
                End If
                RedibujarControl(True)
            End If
        End Set
    End Property
    ' Radio de curvatura de las esquinas. Se expresa en píxels para el estilo clásico y como
    ' un porcentaje respecto a la longitud del lado para el estilo nuevo.
    Private mRadio As Integer
    ''' <summary>
    ''' Reads mEstiloVisualTecla, so it must run after ResetEstiloVisualTecla, as the constructor
    ''' does.
    ''' </summary>
    Protected Sub ResetRadio()
        If (mEstiloVisualTecla = EstilosVisualesTecla.Clasico) Then
            mRadio = DefaultClasicoRadio
        Else
            If DesignMode Then
                mRadio = DefectoEstiloNuevoRadio()
            Else
                mRadio = EstiloNuevoRadio
            End If
        End If
    End Sub
    ''' <summary>
    ''' Compares against the default of the current style: 4 for Clasico and
    ''' DefectoEstiloNuevoRadio's 10 for Nuevo.
    ''' </summary>
    Protected Function ShouldSerializeRadio() As Boolean
        If mEstiloVisualTecla = EstilosVisualesTecla.Clasico Then
            If mRadio = DefaultClasicoRadio Then
                Return False
            Else
                Return True
            End If
        Else
            If mRadio = DefectoEstiloNuevoRadio() Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' When EstiloTecla is not Texto, PonerGraficoYTexto draws named values such as Enter or Shift
    ''' as glyphs. Values from 33 to 126 are drawn as the character with that code, through
    ''' CadenaDeLaFuncion.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Devuelve o establece la función de la tecla (mesa, cajón, ...).")> _
    Public Property Funcion() As zModTiposTPV.FuncionesTecla
        Get
            Return mFuncion
        End Get
        Set(ByVal value As zModTiposTPV.FuncionesTecla)
            If value <> mFuncion Then
                mFuncion = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mFuncion As zModTiposTPV.FuncionesTecla
    Protected Sub ResetFuncion()
        mFuncion = zModTiposTPV.FuncionesTecla.Vacia
    End Sub
    Protected Function ShouldSerializeFuncion() As Boolean
        If mFuncion = zModTiposTPV.FuncionesTecla.Vacia Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Devuelve o establece la función alternativa de la tecla (comillas, dolar, ampersand, ...).")> _
    Public Property FuncionAlt() As zModTiposTPV.FuncionesTecla
        Get
            Return mFuncionAlt
        End Get
        Set(ByVal value As zModTiposTPV.FuncionesTecla)
            If value <> mFuncionAlt Then
                mFuncionAlt = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mFuncionAlt As zModTiposTPV.FuncionesTecla
    Protected Sub ResetFuncionAlt()
        mFuncionAlt = zModTiposTPV.FuncionesTecla.Vacia
    End Sub
    Protected Function ShouldSerializeFuncionAlt() As Boolean
        If mFuncionAlt = zModTiposTPV.FuncionesTecla.Vacia Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Devuelve o establece la función especial hecha a medida para algún cliente.")> _
    Public Property FuncionEspecial() As zModTiposTPV.UtilidadesEspecialesTecla
        Get
            Return mFuncionEspecial
        End Get
        Set(ByVal value As zModTiposTPV.UtilidadesEspecialesTecla)
            ' The setter stores the value without calling RedibujarControl.
            If value <> mFuncionEspecial Then
                mFuncionEspecial = value
            End If
        End Set
    End Property
    Private mFuncionEspecial As zModTiposTPV.UtilidadesEspecialesTecla
    Protected Sub ResetFuncionEspecial()
        mFuncionEspecial = zModTiposTPV.UtilidadesEspecialesTecla.Ninguna
    End Sub
    Protected Function ShouldSerializeFuncionEspecial() As Boolean
        If mFuncionEspecial = zModTiposTPV.UtilidadesEspecialesTecla.Ninguna Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' ShouldSerializeCodigoEnlace always returns False, so the designer never writes this
    ''' property. There is no Reset, and the field starts at 0.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Devuelve o establece el código de maxipantalla, etc. con la que enlaza un tecla dentro de un contenedor de PLUs.")> _
    Public Property CodigoEnlace() As Integer
        Get
            Return mCodigoEnlace
        End Get
        Set(ByVal value As Integer)
            mCodigoEnlace = value
        End Set
    End Property
    Private mCodigoEnlace As Integer
    Protected Function ShouldSerializeCodigoEnlace() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Texto draws only the text lines, Grafico only the glyph or character, and Ambos both.
    ''' OnPaint also uses this value to choose which fonts to fit. A Grafico key whose function has
    ''' neither a glyph nor a character falls back to showing its text.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Estilo de la tecla: letra / gráfico / ambos.")> _
    Public Property EstiloTecla() As zModTiposTPV.EstilosTecla
        Get
            Return mEstiloTecla
        End Get
        Set(ByVal value As zModTiposTPV.EstilosTecla)
            If value <> mEstiloTecla Then
                mEstiloTecla = value
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mEstiloTecla As zModTiposTPV.EstilosTecla
    Protected Sub ResetEstiloTecla()
        mEstiloTecla = zModTiposTPV.EstilosTecla.Texto
    End Sub
    Protected Function ShouldSerializeEstiloTecla() As Boolean
        If mEstiloTecla = zModTiposTPV.EstilosTecla.Texto Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Starts at -1, which is the value ShouldSerializeIndiceEnContenedor treats as unset.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Index de la tecla cuando ésta forma parte de un conjunto de teclas dentro de un objeto Botonera")> _
    Public Property IndiceEnContenedor() As Integer
        Get
            Return mIndiceContenedor
        End Get
        Set(ByVal value As Integer)
            mIndiceContenedor = value
        End Set
    End Property
    Private mIndiceContenedor As Integer
    Protected Sub ResetIndiceEnContenedor()
        mIndiceContenedor = -1
    End Sub
    Protected Function ShouldSerializeIndiceEnContenedor() As Boolean
        If mIndiceContenedor = -1 Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Fila, Columna, Pagina, Ancho and Alto are plain stored numbers. Nothing here moves, resizes
    ''' or redraws the control when they change.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Fila que ocupa la tecla en la botonera (CAMBIAR LA PROPIEDAD NO CAMBIA LA POSICIÓN DE LA TECLA).")> _
    Public Property Fila() As Integer
        Get
            Return mFila
        End Get
        Set(ByVal value As Integer)
            mFila = value
        End Set
    End Property
    Private mFila As Integer
    Protected Sub ResetFila()
        mFila = 0
    End Sub
    Protected Function ShouldSerializeFila() As Boolean
        If mFila = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Columna que ocupa la tecla en la botonera (CAMBIAR LA PROPIEDAD NO CAMBIA LA POSICIÓN DE LA TECLA).")> _
    Public Property Columna() As Integer
        Get
            Return mColumna
        End Get
        Set(ByVal value As Integer)
            mColumna = value
        End Set
    End Property
    Private mColumna As Integer
    Protected Sub ResetColumna()
        mColumna = 0
    End Sub
    Protected Function ShouldSerializeColumna() As Boolean
        If mColumna = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Página que ocupa la tecla en la botonera (CAMBIAR LA PROPIEDAD NO CAMBIA LA POSICIÓN DE LA TECLA).")> _
    Public Property Pagina() As Integer
        Get
            Return mPagina
        End Get
        Set(ByVal value As Integer)
            mPagina = value
        End Set
    End Property
    Private mPagina As Integer
    Protected Sub ResetPagina()
        mPagina = 0
    End Sub
    Protected Function ShouldSerializePagina() As Boolean
        If mPagina = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Ancho que ocupa la tecla en la botonera (CAMBIAR LA PROPIEDAD NO CAMBIA EL TAMAÑO DE LA TECLA).")> _
    Public Property Ancho() As Integer
        Get
            Return mAncho
        End Get
        Set(ByVal value As Integer)
            mAncho = value
        End Set
    End Property
    Private mAncho As Integer
    Protected Sub ResetAncho()
        mAncho = 1
    End Sub
    Protected Function ShouldSerializeAncho() As Boolean
        If mAncho = 1 Then
            Return False
        Else
            Return True
        End If
    End Function

    <Category("Mireto")> _
    <Description("Alto que ocupa la tecla en la botonera (CAMBIAR LA PROPIEDAD NO CAMBIA EL TAMAÑO DE LA TECLA).")> _
    Public Property Alto() As Integer
        Get
            Return mAlto
        End Get
        Set(ByVal value As Integer)
            mAlto = value
        End Set
    End Property
    Private mAlto As Integer
    Protected Sub ResetAlto()
        mAlto = 1
    End Sub
    Protected Function ShouldSerializeAlto() As Boolean
        If mAlto = 1 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Any value above 0 changes drawing: text fonts are underlined, the fit is measured underlined
    ''' too, and an outline is drawn inside ReInt. The outline is rounded in Nuevo style. The setter
    ''' does not redraw.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Obtiene o establece el código de tecla programada asignado a esta tecla")> _
    Public Property CodTeclaProgramada() As Decimal
        Get
            Return mCodTeclaProgramada
        End Get
        Set(ByVal value As Decimal)
            mCodTeclaProgramada = value
        End Set
    End Property
    Private mCodTeclaProgramada As Decimal


    ''' <summary>
    ''' Shadows the base members and hides them from the property grid. Through this type TabIndex
    ''' always reads 0 and TabStop False, and writes are discarded, in line with the non-selectable
    ''' style.
    ''' </summary>
    <Browsable(False)> _
    Public Shadows Property TabIndex() As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property
    <Browsable(False)> _
    Public Shadows Property TabStop() As Boolean
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Applies the case conversion to the key. A Vacia result is never assigned, and the Funcion
    ''' setter redraws only when the value really changes, so letters already in the requested case
    ''' cause no repaint.
    ''' </summary>
    Public Sub CambiarAMayusculas(ByVal Mayus As Boolean)
        Dim Resultado As zModTiposTPV.FuncionesTecla = PasaraMayusculas(mFuncion, Mayus)
        If Resultado <> zModTiposTPV.FuncionesTecla.Vacia Then
            Funcion = Resultado
        End If
    End Sub

    ''' <summary>
    ''' Converts by code arithmetic, relying on letter functions having their ASCII codes. For
    ''' example 'A' (65) with mayus False gives 65 + 97 - 65 = 97, which is 'a'. Ç and Ñ have named
    ''' values and are mapped one by one. Digits, symbols and every other value come back unchanged.
    ''' </summary>
    Private Function PasaraMayusculas(ByVal funcionTecla As zModTiposTPV.FuncionesTecla, ByVal mayus As Boolean) As zModTiposTPV.FuncionesTecla
        If funcionTecla >= Asc("A") And funcionTecla <= Asc("Z") Then  ' A-Z
            If mayus = False Then
                Return CType(funcionTecla + Asc("a") - Asc("A"), zModTiposTPV.FuncionesTecla)
            Else
                Return funcionTecla
            End If
        ElseIf funcionTecla >= Asc("a") And funcionTecla <= Asc("z") Then
            If mayus Then
                Return CType(funcionTecla - Asc("a") + Asc("A"), zModTiposTPV.FuncionesTecla)
            Else
                Return funcionTecla
            End If
        ElseIf funcionTecla = zModTiposTPV.FuncionesTecla.TeclaCTrencadaMay _
                AndAlso mayus = False Then
            Return zModTiposTPV.FuncionesTecla.TeclaCTrencadaMin
        ElseIf funcionTecla = zModTiposTPV.FuncionesTecla.TeclaCTrencadaMin _
                AndAlso mayus = True Then
            Return zModTiposTPV.FuncionesTecla.TeclaCTrencadaMay
        ElseIf funcionTecla = zModTiposTPV.FuncionesTecla.TeclaEnyeMay _
                AndAlso mayus = False Then
            Return zModTiposTPV.FuncionesTecla.TeclaEnyeMin
        ElseIf funcionTecla = zModTiposTPV.FuncionesTecla.TeclaEnyeMin _
                AndAlso mayus = True Then
            Return zModTiposTPV.FuncionesTecla.TeclaEnyeMay
        Else
            Return funcionTecla
        End If
    End Function

    ''' <summary>
    ''' Same conversion without changing the key, for callers that only need the converted value.
    ''' </summary>
    Public Function FuncionEnMayusculas(ByVal Mayus As Boolean) As zModTiposTPV.FuncionesTecla
        Return PasaraMayusculas(mFuncion, Mayus)
    End Function

#End Region

#Region "Métodos privados"

    ''' <summary>
    ''' Only records the request and invalidates. The rebuild happens in the next OnPaint, so
    ''' several property changes before a paint cost one rebuild. Passing False would cancel a
    ''' pending rebuild, since the flag is overwritten, not combined.
    ''' </summary>
    Private Sub RedibujarControl(ByVal Recalcular As Boolean)
        mRecalcularEstilo = Recalcular
        Invalidate()
    End Sub
    ''' <summary>
    ''' Every rectangle depends on Width and Height, so a resize flags the geometry for rebuild.
    ''' </summary>
    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        RedibujarControl(True)
    End Sub
    ''' <summary>
    ''' Order per paint: rebuild the geometry if flagged, fit the fonts, then dispatch on
    ''' TeclaVacia, visual style and shape. The rebuild runs outside the Try. Any exception during
    ''' fitting or drawing is swallowed, leaving whatever was painted so far.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        If mRecalcularEstilo = True Then
            ' Hay que recalcular los objetos gráficos y otras calculaciones
            mRecalcularEstilo = False
            RecalculaEstilos()
        End If
        ' Ajusta los tamaños de fuente
        Try
            ' Both flags are captured before any fitting, because fitting the graphic fonts clears
            ' them. Restoring the copies lets the text fonts be fitted from the same geometry
            ' change.
            Dim RecalcularTexto As Boolean = RecalcularFuente
            Dim RecalcularTextoAlt As Boolean = RecalcularFuenteAlt
            ' Graphic fonts matter unless the key is text-only, and text fonts matter unless it is
            ' graphic-only. An Ambos key with both AutoTextSize flags on fits all four fonts.
            If mEstiloTecla <> zModTiposTPV.EstilosTecla.Texto Then
                If mAutoTextSize = True Then
                    AjustaTamanyoFuente(pe, FuenteGraf)
                End If
                If mAutoTextSizeAlt = True Then
                    AjustaTamanyoFuenteAlt(pe, FuenteGrafAlt)
                End If
            End If
            If mEstiloTecla <> zModTiposTPV.EstilosTecla.Grafico Then
                If mAutoTextSize = True Then
                    RecalcularFuente = RecalcularTexto
                    AjustaTamanyoFuente(pe, mFont)
                End If
                If mAutoTextSizeAlt = True Then
                    RecalcularFuenteAlt = RecalcularTextoAlt
                    AjustaTamanyoFuenteAlt(pe, mFontAlt)
                End If
            End If
            ' TeclaVacia overrides style and shape, matching RecalculaEstilos, which built the
            ' empty-slot geometry by the same test.
            If mTeclaVacia = True Then
                DibujoEstiloCuadrado_Vacia(pe)
            Else
                Select Case mEstiloVisualTecla
                    Case EstilosVisualesTecla.Nuevo
                        Select Case mFormaTecla
                            Case zModTiposTPV.FormasTecla.Cuadrada
                                DibujoEstiloCuadradoNuevo(pe)
                            Case zModTiposTPV.FormasTecla.Redonda
                                DibujoEstiloRedondoNuevo(pe)
                        End Select
                    Case Else
                        Select Case mFormaTecla
                            Case zModTiposTPV.FormasTecla.Cuadrada
                                DibujoEstiloCuadrado(pe)
                            Case zModTiposTPV.FormasTecla.Redonda
                                DibujoEstiloRedondo(pe)
                        End Select
                End Select
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Left empty so no separate background pass runs. Every painter first covers the full client
    ''' area itself: with Clear, a shadow fill, a parent-colour fill or the body fill.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(pevent As PaintEventArgs)
    End Sub

    ''' <summary>
    ''' A press released on the key with the left (ClickIzq) or the right (ClickDer) button.
    ''' </summary>
    Public Event ClickIzq(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ClickDer(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' True from a mouse-down on this key until the matching release or leave. It makes the release
    ''' side undo the toggle once, and raise a click only for presses that began here.
    ''' </summary>
    Private TeclaEnProcesoPulsacion As Boolean
    ''' <summary>
    ''' Any button toggles the state at once. Update forces a synchronous paint, so the pressed look
    ''' is on screen before MouseDown handlers run.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        TeclaEnProcesoPulsacion = True
        If mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
            mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        Else
            mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado
        End If
        RedibujarControl(True)
        Update()
        MyBase.OnMouseDown(e)
    End Sub

    ''' <summary>
    ''' Without PulsacionFija the mouse-down toggle is undone, which gives a momentary press. With
    ''' it the toggle stays until the next press. The base MouseUp handlers run before ClickIzq or
    ''' ClickDer.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        If TeclaEnProcesoPulsacion Then
            TeclaEnProcesoPulsacion = False
            If mPulsacionFija = False Then
                If mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                    mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
                Else
                    mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado
                End If
                RedibujarControl(True)
                Update()
            End If
            MyBase.OnMouseUp(e)
            ' Only the left and right buttons raise events. Other buttons end the press silently.
            If e.Button = MouseButtons.Left Then
                RaiseEvent ClickIzq(Me, EventArgs.Empty)
            ElseIf e.Button = MouseButtons.Right Then
                RaiseEvent ClickDer(Me, EventArgs.Empty)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving mid-press ends the press without a click, and the toggle is undone unless
    ''' PulsacionFija is set. The repaint waits for the normal paint cycle, since Update is not
    ''' called here.
    ''' </summary>
    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        If TeclaEnProcesoPulsacion Then
            TeclaEnProcesoPulsacion = False
            If mPulsacionFija = False Then
                If mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                    mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
                Else
                    mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado
                End If
                RedibujarControl(True)
            End If
        End If
        MyBase.OnMouseLeave(e)
    End Sub

    ''' <summary>
    ''' Adds to each channel with a cap at 255 and keeps alpha: (200, 100, 50) lightened by 64 gives
    ''' (255, 164, 114).
    ''' </summary>
    Private Shared Function ColorAclarado(ByVal colorBase As Color, ByVal cantidad As Integer) As Color
        Return Color.FromArgb(colorBase.A, _
           Math.Min(255, colorBase.R + cantidad), _
           Math.Min(255, colorBase.G + cantidad), _
           Math.Min(255, colorBase.B + cantidad))
    End Function
    ''' <summary>
    ''' Subtracts from each channel with a floor at 0 and keeps alpha: (200, 100, 50) darkened by 64
    ''' gives (136, 36, 0).
    ''' </summary>
    Private Shared Function ColorOscurecido(ByVal colorBase As Color, ByVal cantidad As Integer) As Color
        Return Color.FromArgb(colorBase.A, _
           Math.Max(0, colorBase.R - cantidad), _
           Math.Max(0, colorBase.G - cantidad), _
           Math.Max(0, colorBase.B - cantidad))
    End Function

    ''' <summary>
    ''' Classic square layout. The body sits at the top-left with the shadow strip to its right and
    ''' below, and the bevel and interior are inset from the body on all four sides. The body is
    ''' held at least BordeExterno wide and tall.
    ''' </summary>
    Private Sub CalculosEstiloCuadrado()
        ' Borde externo 
        Dim CtrlSinSombraW As Integer = Width - mTamanyoSombra
        Dim CtrlSinSombraH As Integer = Height - mTamanyoSombra
        If CtrlSinSombraW < mBordeExterno Then CtrlSinSombraW = mBordeExterno
        If CtrlSinSombraH < mBordeExterno Then CtrlSinSombraH = mBordeExterno
        ' Control 
        ReCtrl = Rectangle.FromLTRB(0, 0, Width, Height)
        ReExt = Rectangle.FromLTRB(0, 0, CtrlSinSombraW, CtrlSinSombraH)
        ' Bisel 
        ReBisel = Rectangle.FromLTRB( _
             ReExt.Left + mBordeExterno, _
             ReExt.Top + mBordeExterno, _
             ReExt.Right - mBordeExterno, _
             ReExt.Bottom - mBordeExterno)
        ' mRadio is used as a pixel radius here, whatever the visual style.
        GpBisel = zClsGraf.PathRectanguloRedondeado(ReBisel, mRadio)
        ' Interior 
        Dim Sz As Integer = mBordeExterno + mBordeInterno
        ReInt = Rectangle.FromLTRB( _
             ReExt.Left + Sz, ReExt.Top + Sz, _
             ReExt.Right - Sz, ReExt.Bottom - Sz)
        GpInt = zClsGraf.PathRectanguloRedondeado(ReInt, mRadio)
        ' Contenedor del texto 
        If mText2 = "" Then
            ReTxt = ReExt
        Else
            ' CInt rounds halves to even: a 59 px body gives CInt(29.5) = 30 rows to ReTxt and the
            ' remaining 29 to ReTxt2. A 58 px body splits 29 and 29.
            ReTxt = Rectangle.FromLTRB(ReExt.Left, ReExt.Top, ReExt.Right, ReExt.Top + CInt(ReExt.Height / 2))
            ReTxt2 = Rectangle.FromLTRB(ReTxt.Left, ReTxt.Bottom, ReTxt.Right, ReExt.Bottom)
        End If
        ' Contenedor del texto de la función alternativa
        If mTextAlt <> "" OrElse mEstiloTecla <> zModTiposTPV.EstilosTecla.Texto Then
            ' The alternative label uses the whole bevel rectangle as its box and is drawn at its
            ' top-left corner.
            ReTxtAlt = ReBisel
        End If
        ' Provocar recálculo de fuentes
        RecalcularFuente = True
        RecalcularFuenteAlt = True
    End Sub
    ''' <summary>
    ''' Empty-slot layout: the whole client area, no shadow and no radius, with ReBisel and ReInt 1
    ''' and 2 px in, so painting the two paths leaves a 1 px ring. ReTxt spans the control, and
    ''' ReTxt2 and ReTxtAlt are not assigned here.
    ''' </summary>
    Private Sub CalculosEstiloCuadrado_Vacia()
        ReCtrl = Rectangle.FromLTRB(0, 0, Width, Height)
        ReExt = Rectangle.FromLTRB(0, 0, Width, Height)
        ReBisel = Rectangle.FromLTRB(ReExt.Left + 1, ReExt.Top + 1, ReExt.Right - 1, ReExt.Bottom - 1)
        GpBisel = zClsGraf.PathRectanguloRedondeado(ReBisel, 0)
        ReInt = Rectangle.FromLTRB(ReExt.Left + 2, ReExt.Top + 2, ReExt.Right - 2, ReExt.Bottom - 2)
        GpInt = zClsGraf.PathRectanguloRedondeado(ReInt, 0)
        ReTxt = ReExt
        RecalcularFuente = True
        RecalcularFuenteAlt = True
    End Sub

    ''' <summary>
    ''' Classic square painter. Both gradients run between ColorBaseRestyling plus and minus 64 per
    ''' channel: the default (195, 185, 165) gives (255, 249, 229) and (131, 121, 101). The bevel
    ''' brush points the opposite way to the body. Pressing adds 180 degrees to both, which swaps
    ''' light and dark.
    ''' </summary>
    Private Sub DibujoEstiloCuadrado(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' tones de los colores
        Dim iRGB_R As Integer = mColorBaseRestyling.R
        Dim iRGB_G As Integer = mColorBaseRestyling.G
        Dim iRGB_B As Integer = mColorBaseRestyling.B
        Dim iAclrOscr As Integer = 64
        Dim lgb_ext_init As Color = Color.FromArgb(Math.Min(255, iRGB_R + iAclrOscr), Math.Min(255, iRGB_G + iAclrOscr), Math.Min(255, iRGB_B + iAclrOscr))
        Dim lgb_ext_end As Color = Color.FromArgb(Math.Max(0, iRGB_R - iAclrOscr), Math.Max(0, iRGB_G - iAclrOscr), Math.Max(0, iRGB_B - iAclrOscr))

        Dim Angulo As Single = mAnguloGrad
        If mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then Angulo = mAnguloGrad + 180.0
        Dim lgb_ext As New System.Drawing.Drawing2D.LinearGradientBrush(ReExt, lgb_ext_init, lgb_ext_end, Angulo)
        Dim lgb_bis As New System.Drawing.Drawing2D.LinearGradientBrush(ReExt, lgb_ext_init, lgb_ext_end, Angulo + 180)

        ' Pintar sombra 
        Dim sbmbr As New SolidBrush(mColorSombra)
        ' The client area is filled first in the shadow colour. The body painted next covers all
        ' but the right and bottom strips, TamanyoSombra pixels wide.
        pe.Graphics.FillRectangle(sbmbr, ReCtrl)
        sbmbr.Dispose()

        ' Pintar exterior 
        pe.Graphics.FillRectangle(lgb_ext, ReExt)

        ' Pintar bisel 
        pe.Graphics.SetClip(GpBisel)
        ' Filling ReExt while clipped to the bevel path lays the gradient over the whole body, so
        ' the bevel's colours line up with the body's positions.
        pe.Graphics.FillRectangle(lgb_bis, ReExt)
        lgb_bis.Dispose()

        ' Pintar interior 
        pe.Graphics.SetClip(GpInt)
        ' The interior reuses the body brush clipped to GpInt, so it matches the outer ring, and
        ' only the bevel between them shows the reversed gradient.
        pe.Graphics.FillRectangle(lgb_ext, ReExt)
        lgb_ext.Dispose()

        ' Pintar filtro 
        Dim sbfltr As New SolidBrush(mColorFiltro)
        ' The clip is widened back to the body for the filter and stays there while
        ' PonerGraficoYTexto draws. Text reaching into the shadow strip is cut off.
        pe.Graphics.SetClip(ReExt)
        pe.Graphics.FillRectangle(sbfltr, ReExt)
        sbfltr.Dispose()

        PonerGraficoYTexto(pe)
    End Sub
    ''' <summary>
    ''' Fills the body with the base colour, the bevel path in black, then the interior path in the
    ''' base colour again. This leaves a 1 px black frame, and the usual content is drawn on top.
    ''' </summary>
    Private Sub DibujoEstiloCuadrado_Vacia(ByVal pe As System.Windows.Forms.PaintEventArgs)
        Using brochaBase As New SolidBrush(mColorBaseRestyling), brochaBorde As New SolidBrush(Color.Black)
            pe.Graphics.FillRectangle(brochaBase, ReExt)
            pe.Graphics.FillPath(brochaBorde, GpBisel)
            pe.Graphics.FillPath(brochaBase, GpInt)
        End Using

        PonerGraficoYTexto(pe)
    End Sub

    ''' <summary>
    ''' Flat square painter. Fill, pressed shade and filter go inside a path inset 1 px from the
    ''' body. Text is drawn after the clip is reset, and the outline is stroked last so it sits over
    ''' any text that reaches it.
    ''' </summary>
    Private Sub DibujoEstiloCuadradoNuevo(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' Color derivado para degradado
        Dim iniColor As Color = zClsGraf.ColorClareado(mColorBaseRestyling, 15)
        Dim endColor As Color = zClsGraf.ColorClareado(mColorBaseRestyling, -15)
        ' Clears to the control's own BackColor, which AplicarConfiguracionVisual sets from
        ' colorExterno. That colour shows in the corners outside the rounded body.
        pe.Graphics.Clear(BackColor)
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        pe.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
        Dim tmpTam As Integer = Math.Min(50, Math.Max(0, mRadio))
        ' The radius percentage becomes pixels of the shorter body side: mRadio 10 on a 98x58 body
        ' gives CInt(58 * 10 / 100) = 6 px. The path built from the inset rect reuses the same
        ' pixel radius.
        tmpTam = CInt(Math.Min(ReExt.Width, ReExt.Height) * tmpTam / 100.0)
        Using gpExterior As Drawing2D.GraphicsPath = zClsGraf.PathRectanguloRedondeado(ReExt, tmpTam)
            Dim rect As Rectangle = ReExt
            rect.Inflate(-1, -1)
            Using gpInterior As Drawing2D.GraphicsPath = zClsGraf.PathRectanguloRedondeado(rect, tmpTam)
                pe.Graphics.SetClip(gpExterior)
                If (mEfectoCurvado) Then
                    Using brochaDegradado As New Drawing2D.LinearGradientBrush(rect, iniColor, endColor, mAnguloGrad)
                        pe.Graphics.FillPath(brochaDegradado, gpInterior)
                    End Using
                Else
                    Using brocha As New SolidBrush(mColorBaseRestyling)
                        pe.Graphics.FillPath(brocha, gpInterior)
                    End Using
                End If
                ' Pressing is shown by a black overlay at alpha 45, not by reversing a gradient.
                If (mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado) Then
                    Using mbrocha As New SolidBrush(Color.FromArgb(45, Color.Black))
                        pe.Graphics.FillPath(mbrocha, gpInterior)
                    End Using
                End If
                If (mColorFiltro.A > 0) Then
                    Using brocha As New SolidBrush(mColorFiltro)
                        pe.Graphics.FillPath(brocha, gpInterior)
                    End Using
                End If
                ' The clip is reset before the text, so text is not limited to the rounded shape.
                pe.Graphics.ResetClip()
                PonerGraficoYTexto(pe)
                If (mBordeExterno > 0) Then
                    ' GDI+ centres the pen on the path by default, so a width of 3 reaches about
                    ' 1.5 px to each side of the inset outline.
                    Using boli As New Pen(mColorBorde, mBordeExterno)
                        pe.Graphics.DrawPath(boli, gpInterior)
                    End Using
                End If
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Classic square painter that uses the separate Ext, Bisel and Int colour pairs instead of one
    ''' base colour. Each layer has its own gradient over its own rectangle, all at the same angle.
    ''' </summary>
    Private Sub DibujoEstiloCuadrado_OLD(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' Pintar sombra 
        Dim sbmbr As New SolidBrush(mColorSombra)
        pe.Graphics.FillRectangle(sbmbr, ReCtrl)
        sbmbr.Dispose()

        ' Pintar exterior 
        Dim Angulo As Single = mAnguloGrad
        If mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then Angulo = mAnguloGrad + 180.0
        Dim lgb_ext As New System.Drawing.Drawing2D.LinearGradientBrush(ReExt, mColorExtIni, mColorExtFin, Angulo)
        pe.Graphics.FillRectangle(lgb_ext, ReExt)
        lgb_ext.Dispose()

        ' Pintar bisel 
        Dim lgb_bis As New System.Drawing.Drawing2D.LinearGradientBrush(ReBisel, mColorBisIni, mColorBisFin, Angulo)
        pe.Graphics.FillPath(lgb_bis, GpBisel)
        lgb_bis.Dispose()

        ' Pintar interior 
        Dim lgb_int As New System.Drawing.Drawing2D.LinearGradientBrush(ReInt, mColorIntIni, mColorIntFin, Angulo)
        pe.Graphics.FillPath(lgb_int, GpInt)
        lgb_int.Dispose()

        ' Pintar filtro 
        Dim sbfltr As New SolidBrush(mColorFiltro)
        pe.Graphics.FillRectangle(sbfltr, ReExt)
        sbfltr.Dispose()

        PonerGraficoYTexto(pe)
    End Sub

    ''' <summary>
    ''' Round layout. Unlike the square one, GpCtrl spans the client area for the shadow, and ReExt
    ''' is inset by TamanyoSombra at its top-left, while ReBisel and ReInt are measured from the
    ''' client origin. For a 100x100 control with shadow 2 and borders 3 and 2, ReExt runs 2 to 98,
    ''' ReBisel 3 to 95 and ReInt 5 to 93.
    ''' </summary>
    Private Sub CalculosEstiloRedondo()
        ' Borde externo 
        Dim CtrlSinSombraW As Integer = Width - mTamanyoSombra
        Dim CtrlSinSombraH As Integer = Height - mTamanyoSombra
        If CtrlSinSombraW < mBordeExterno Then CtrlSinSombraW = mBordeExterno
        If CtrlSinSombraH < mBordeExterno Then CtrlSinSombraH = mBordeExterno
        ' Control 
        ReCtrl = Rectangle.FromLTRB(0, 0, Width, Height)
        ' mRadio is a pixel radius for all four round paths.
        GpCtrl = zClsGraf.PathRectanguloRedondeado(ReCtrl, mRadio)
        ReExt = Rectangle.FromLTRB( _
             mTamanyoSombra, mTamanyoSombra, _
             CtrlSinSombraW, CtrlSinSombraH)
        GpExt = zClsGraf.PathRectanguloRedondeado(ReExt, mRadio)
        ' Bisel 
        ReBisel = Rectangle.FromLTRB( _
             mBordeExterno, mBordeExterno, _
             CtrlSinSombraW - mBordeExterno, _
             CtrlSinSombraH - mBordeExterno)
        GpBisel = zClsGraf.PathRectanguloRedondeado(ReBisel, mRadio)
        ' Interior 
        Dim Sz As Integer = mBordeExterno + mBordeInterno
        ReInt = Rectangle.FromLTRB( _
             Sz, Sz, _
             CtrlSinSombraW - Sz, _
             CtrlSinSombraH - Sz)
        GpInt = zClsGraf.PathRectanguloRedondeado(ReInt, mRadio)

        ' Contenedor del texto 
        If mText2 = "" Then
            ReTxt = ReExt
        Else
            ReTxt = Rectangle.FromLTRB(ReExt.Left, ReExt.Top, ReExt.Right, ReExt.Top + CInt(ReExt.Height / 2))
            ReTxt2 = Rectangle.FromLTRB(ReTxt.Left, ReTxt.Bottom, ReTxt.Right, ReExt.Bottom)
        End If
        ' Contenedor del texto de la función alternativa
        If mTextAlt <> "" OrElse mEstiloTecla <> zModTiposTPV.EstilosTecla.Texto Then
            ReTxtAlt = ReBisel
        End If

        ' Provocar recálculo de fuentes
        RecalcularFuente = True
        RecalcularFuenteAlt = True
    End Sub
    ''' <summary>
    ''' Classic round painter. In order it paints the parent colour, the rounded shadow, the body,
    ''' the bevel with the reversed gradient, the interior with the body gradient and the filter
    ''' over the body. It uses the same plus and minus 64 colour derivation as the square painter.
    ''' Parent must be set, because its BackColor fills the corners.
    ''' </summary>
    Private Sub DibujoEstiloRedondo(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' tones para los colores
        Dim iR As Integer = mColorBaseRestyling.R
        Dim iG As Integer = mColorBaseRestyling.G
        Dim iB As Integer = mColorBaseRestyling.B
        Dim iAO As Integer = 64

        Dim iniColor As Color = Color.FromArgb(Math.Min(255, iR + iAO), Math.Min(255, iG + iAO), Math.Min(255, iB + iAO))
        Dim endColor As Color = Color.FromArgb(Math.Max(0, iR - iAO), Math.Max(0, iG - iAO), Math.Max(0, iB - iAO))
        Dim Angulo As Single = mAnguloGrad
        If mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then Angulo = mAnguloGrad + 180.0
        Dim BrochaExt As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(ReExt, iniColor, endColor, Angulo)
        Dim BrochaBiselInv As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(ReExt, iniColor, endColor, Angulo + 180)

        ' Pintar contenedor 
        Using brochaContenedor As New System.Drawing.SolidBrush(Parent.BackColor)
            pe.Graphics.FillRectangle(brochaContenedor, ReCtrl)
        End Using

        ' Pintar sombra 
        Using brochaSombra As New System.Drawing.SolidBrush(mColorSombra)
            pe.Graphics.FillPath(brochaSombra, GpCtrl)
        End Using

        ' Pintar exterior 
        pe.Graphics.FillPath(BrochaExt, GpExt)

        ' Pintar bisel 
        pe.Graphics.SetClip(GpBisel)
        pe.Graphics.FillPath(BrochaBiselInv, GpBisel)
        BrochaBiselInv.Dispose()

        ' Pintar interior 
        pe.Graphics.SetClip(GpInt)
        pe.Graphics.FillRectangle(BrochaExt, ReExt)
        BrochaExt.Dispose()

        ' Pintar filtro 
        Dim BrochaFiltro As New System.Drawing.SolidBrush(mColorFiltro)
        ' The ReExt clip set here is still in force when the text and glyph are drawn.
        pe.Graphics.SetClip(ReExt)
        pe.Graphics.FillPath(BrochaFiltro, GpExt)
        BrochaFiltro.Dispose()

        PonerGraficoYTexto(pe)
    End Sub

    ''' <summary>
    ''' Flat round painter. It fills the GpExt path with a gradient from ColorIntInicial to
    ''' ColorIntFinal at AnguloGradiente and does not use ColorBaseRestyling. Corners are cleared to
    ''' the parent's BackColor, or to the control's own when there is no parent.
    ''' </summary>
    Private Sub DibujoEstiloRedondoNuevo(ByVal pe As System.Windows.Forms.PaintEventArgs)
        Dim c As Color = Me.BackColor
        If (Not Parent Is Nothing) Then c = Parent.BackColor
        pe.Graphics.Clear(c)

        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        pe.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
        pe.Graphics.SetClip(GpExt)

        Using brochaDegradado As New Drawing2D.LinearGradientBrush(ReExt, mColorIntIni, mColorIntFin, mAnguloGrad)
            pe.Graphics.FillPath(brochaDegradado, GpExt)
        End Using
        If (mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado) Then
            Using mbrocha As New SolidBrush(Color.FromArgb(45, Color.Black))
                pe.Graphics.FillPath(mbrocha, GpExt)
            End Using
        End If
        If (mColorFiltro.A > 0) Then
            Using brocha As New SolidBrush(mColorFiltro)
                pe.Graphics.FillPath(brocha, GpExt)
            End Using
        End If
        pe.Graphics.ResetClip()
        PonerGraficoYTexto(pe)
        ' As in the square Nuevo painter, the outline is stroked after the text, here on GpExt
        ' with its pixel radius.
        If (mBordeExterno > 0) Then
            Using boli As New Pen(mColorBorde, mBordeExterno)
                pe.Graphics.DrawPath(boli, GpExt)
            End Using
        End If
    End Sub


    ''' <summary>
    ''' Classic round painter that uses the separate colour pairs for body, bevel and interior, with
    ''' one gradient angle shared by all of them.
    ''' </summary>
    Private Sub DibujoEstiloRedondo_OLD(ByVal pe As System.Windows.Forms.PaintEventArgs)
        Dim Angulo As Single = mAnguloGrad
        If mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then Angulo = mAnguloGrad + 180.0

        ' Pintar contenedor 
        pe.Graphics.FillRectangle(New System.Drawing.SolidBrush(Parent.BackColor), ReCtrl)

        ' Pintar sombra 
        pe.Graphics.FillPath(New System.Drawing.SolidBrush(mColorSombra), GpCtrl)

        ' Pintar exterior 
        Dim BrochaExt As New Drawing2D.LinearGradientBrush(ReExt, mColorExtIni, mColorExtFin, Angulo)
        pe.Graphics.FillPath(BrochaExt, GpExt)

        ' Pintar bisel 
        Dim BrochaBisel As New Drawing2D.LinearGradientBrush(ReBisel, mColorBisIni, mColorBisFin, Angulo)
        pe.Graphics.FillPath(BrochaBisel, GpBisel)

        ' Pintar interior 
        Dim BrochaInt As New Drawing2D.LinearGradientBrush(ReInt, mColorIntIni, mColorIntFin, Angulo)
        pe.Graphics.FillPath(BrochaInt, GpInt)

        ' Pintar filtro 
        Dim BrochaFiltro As New System.Drawing.SolidBrush(mColorFiltro)
        pe.Graphics.FillPath(BrochaFiltro, GpExt)

        PonerGraficoYTexto(pe)
    End Sub

    ''' <summary>
    ''' Disposes all four paths, then rebuilds only those the chosen layout needs. The rest stay
    ''' Nothing, which is why only the round painters touch GpCtrl and GpExt. The empty-slot and
    ''' shape tests mirror OnPaint's, so the geometry always matches the painter that runs.
    ''' </summary>
    Protected Sub RecalculaEstilos()
        LiberarCamino(GpCtrl)
        LiberarCamino(GpExt)
        LiberarCamino(GpBisel)
        LiberarCamino(GpInt)
        If (mTeclaVacia) Then
            CalculosEstiloCuadrado_Vacia()
        Else
            Select Case mFormaTecla
                Case zModTiposTPV.FormasTecla.Cuadrada
                    CalculosEstiloCuadrado()
                Case zModTiposTPV.FormasTecla.Redonda
                    CalculosEstiloRedondo()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' ByRef so the caller's field itself ends up Nothing after disposal, and a disposed path is
    ''' never drawn again.
    ''' </summary>
    Private Shared Sub LiberarCamino(ByRef camino As System.Drawing.Drawing2D.GraphicsPath)
        If camino IsNot Nothing Then camino.Dispose()
        camino = Nothing
    End Sub

    ''' <summary>
    ''' Shrinks the font 1 px at a time, starting from a pixel size equal to ReTxt's width, until
    ''' TextoCadenaLimite fits in ReTxt or the size reaches 1. The result replaces Fuente through
    ''' ByRef. For example, a 90x29 box starts at 90 px and steps down to 89, 88 and so on until the
    ''' sample measures at most 90 by 29.
    ''' </summary>
    Private Sub AjustaTamanyoFuente(ByVal pe As System.Windows.Forms.PaintEventArgs, ByRef Fuente As Font)
        ' RecalcularFuente is shared by every call to this routine and cleared on the first one.
        ' OnPaint sets it again before fitting mFont, so with style Ambos both FuenteGraf and
        ' mFont are refitted after a geometry change.
        If mTextoCadenaLimite <> "" AndAlso RecalcularFuente Then
            RecalcularFuente = False
            pe.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
            Dim Extensiones As SizeF
            Dim FuenteVerificada As Font
            Dim Estilo As FontStyle = Fuente.Style
            ' The fit is measured with the underline that EscribirTextoEscrito adds when
            ' CodTeclaProgramada is above 0.
            If mCodTeclaProgramada > 0 Then
                Estilo = Estilo Or FontStyle.Underline
            End If
            ' Math.Max keeps the starting size at 1 or more, since Font rejects sizes of 0 or
            ' less.
            FuenteVerificada = New Font(Fuente.FontFamily, Math.Max(1, ReTxt.Size.Width), Estilo, GraphicsUnit.Pixel)
            Extensiones = pe.Graphics.MeasureString(mTextoCadenaLimite, FuenteVerificada)

            ' The loop stops at size 1 even if the sample still does not fit. Here Or and And
            ' evaluate both sides, and the result is the same as with OrElse and AndAlso.
            While (Extensiones.Width > ReTxt.Size.Width Or Extensiones.Height > ReTxt.Size.Height) And (FuenteVerificada.Size > 1)
                Dim FuenteAnterior As Font = FuenteVerificada
                ' Fix drops the fraction, so each step lands on a whole pixel size.
                FuenteVerificada = New Font(FuenteVerificada.FontFamily, Fix(FuenteVerificada.Size - 1), FuenteVerificada.Style, GraphicsUnit.Pixel)
                FuenteAnterior.Dispose()
                Extensiones = pe.Graphics.MeasureString(mTextoCadenaLimite, FuenteVerificada)
            End While
            ' Only FuenteGraf, which this control owns, is disposed on replacement. An incoming
            ' mFont can be the same object as MyBase.Font after ResetFont.
            If Fuente Is FuenteGraf Then Fuente.Dispose()
            Fuente = FuenteVerificada
        End If
    End Sub

    ''' <summary>
    ''' Same shrinking fit for the alternative label inside ReTxtAlt, using the Alt flag and sample
    ''' string. TamReal holds the current size and is floored at 1, and no underline is added.
    ''' </summary>
    Private Sub AjustaTamanyoFuenteAlt(ByVal pe As System.Windows.Forms.PaintEventArgs, ByRef Fuente As Font)
        If mTextoCadenaLimiteAlt <> "" AndAlso RecalcularFuenteAlt Then
            RecalcularFuenteAlt = False
            pe.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
            Dim Extensiones As SizeF
            Dim FuenteVerificada As Font
            Dim TamReal As Single = ReTxtAlt.Size.Width
            If TamReal < 1 Then TamReal = 1
            FuenteVerificada = New Font(Fuente.FontFamily, TamReal, Fuente.Style, GraphicsUnit.Pixel)
            Extensiones = pe.Graphics.MeasureString(mTextoCadenaLimiteAlt, FuenteVerificada)

            While (Extensiones.Width > ReTxtAlt.Size.Width Or Extensiones.Height > ReTxtAlt.Size.Height) And (TamReal > 1)
                TamReal = Fix(FuenteVerificada.Size - 1)
                If TamReal < 1 Then TamReal = 1
                Dim FuenteAnterior As Font = FuenteVerificada
                FuenteVerificada = New Font(FuenteVerificada.FontFamily, TamReal, FuenteVerificada.Style, GraphicsUnit.Pixel)
                FuenteAnterior.Dispose()
                Extensiones = pe.Graphics.MeasureString(mTextoCadenaLimiteAlt, FuenteVerificada)
            End While
            If Fuente Is FuenteGrafAlt Then Fuente.Dispose()
            Fuente = FuenteVerificada
        End If
    End Sub

    ''' <summary>
    ''' Draws the content after the body. For non-Texto styles, named functions get a vector glyph
    ''' inside ReInt and other functions their character through EscribirTextoDibujado. Unless the
    ''' style is Grafico, the Text, Text2 and TextAlt lines follow. The local estilo lets a key with
    ''' neither glyph nor character show its text without changing EstiloTecla.
    ''' </summary>
    Private Sub PonerGraficoYTexto(ByRef pe As System.Windows.Forms.PaintEventArgs)
        Dim estilo As zModTiposTPV.EstilosTecla = mEstiloTecla
        If estilo <> zModTiposTPV.EstilosTecla.Texto Then
            Select Case mFuncion
                Case zModTiposTPV.FuncionesTecla.BS ' DEL
                    ' Backspace and the paging keys share the triangle glyph at different scales
                    ' and turns: 180 degrees points left, 0 right, 270 up and 90 down.
                    DibujarTriangulo(pe, ReInt, 0.4, 180)
                Case zModTiposTPV.FuncionesTecla.Enter
                    DibujarEnter(pe, ReInt)
                Case zModTiposTPV.FuncionesTecla.Shift
                    DibujarShift(pe, ReInt)
                Case zModTiposTPV.FuncionesTecla.InicioHor
                    DibujarFin(pe, ReInt, 0.4, 180)
                Case zModTiposTPV.FuncionesTecla.AnteriorHor
                    DibujarTriangulo(pe, ReInt, 0.35, 180)
                Case zModTiposTPV.FuncionesTecla.SiguienteHor
                    DibujarTriangulo(pe, ReInt, 0.35, 0)
                Case zModTiposTPV.FuncionesTecla.FinHor
                    DibujarFin(pe, ReInt, 0.4, 0)
                Case zModTiposTPV.FuncionesTecla.InicioVer
                    DibujarFin(pe, ReInt, 0.4, 270)
                Case zModTiposTPV.FuncionesTecla.AnteriorVer
                    DibujarTriangulo(pe, ReInt, 0.4, 270)
                Case zModTiposTPV.FuncionesTecla.SiguienteVer
                    DibujarTriangulo(pe, ReInt, 0.4, 90)
                Case zModTiposTPV.FuncionesTecla.FinVer
                    DibujarFin(pe, ReInt, 0.4, 90)
                Case zModTiposTPV.FuncionesTecla.CursorRight
                    DibujarCursorDerecha(pe, ReInt)
                Case zModTiposTPV.FuncionesTecla.CursorLeft
                    DibujarCursorIzquierda(pe, ReInt)
                Case zModTiposTPV.FuncionesTecla.CursorUp
                    DibujarCursorArriba(pe, ReInt)
                Case zModTiposTPV.FuncionesTecla.CursorDown
                    DibujarCursorAbajo(pe, ReInt)
                Case Else
                    Dim Cadena As String = CadenaDeLaFuncion(mFuncion)
                    Dim CadenaAlt As String = CadenaDeLaFuncion(mFuncionAlt)
                    ' Or evaluates both sides. A non-empty main or alternative character is enough
                    ' to draw.
                    If Cadena <> "" Or CadenaAlt <> "" Then
                        EscribirTextoDibujado(pe, Cadena, CadenaAlt)
                    Else
                        estilo = zModTiposTPV.EstilosTecla.Ambos
                    End If
            End Select
        End If
        If estilo <> zModTiposTPV.EstilosTecla.Grafico Then
            EscribirTextoEscrito(pe, mFont, mFontAlt, MyBase.Text, mText2, mTextAlt)
        End If
    End Sub


    ''' <summary>
    ''' Draws the text lines centred and unwrapped, then the programmed-key outline, then the
    ''' alternative label at the top-left of ReTxtAlt. The colour is lightened by 30 when pressed
    ''' and set to alpha 128 when disabled. The Pen's Brush fills the text in the same colour the
    ''' Pen uses for the outline.
    ''' </summary>
    Private Sub EscribirTextoEscrito(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Fuente As Font, ByVal FuenteAlt As Font, ByVal Linea1 As String, ByVal Linea2 As String, ByVal LineaAlt As String)
        Dim Bol As New Pen(mColorTexto)

        If (mEstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado) Then
            Bol.Color = zClsGraf.ColorClareado(mColorTexto, 30)
        Else
            Bol.Color = mColorTexto
        End If
        If Not Me.Enabled Then Bol.Color = Color.FromArgb(128, Bol.Color)
        If mCodTeclaProgramada > 0 Then
            ' Fuente is ByVal, so the underlined copy replaces it only inside this call, and it is
            ' disposed at the end.
            Fuente = New Font(Fuente, Fuente.Style Or FontStyle.Underline)
        End If
        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        sf.FormatFlags = StringFormatFlags.NoWrap
        pe.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
        ' The line box extends 8 px past each side of ReTxt, giving centred text 16 px more width
        ' than the text rectangle.
        Dim rc As New Rectangle(ReTxt.X - 8, ReTxt.Y, ReTxt.Width + 16, ReTxt.Height)
        pe.Graphics.DrawString(Linea1, Fuente, Bol.Brush, rc, sf)
        If Linea2 <> "" Then
            ' The second line keeps the widened horizontal range but uses ReTxt2's vertical band.
            rc.Y = ReTxt2.Y
            rc.Height = ReTxt2.Height
            pe.Graphics.DrawString(Linea2, Fuente, Bol.Brush, rc, sf)
        End If

        If (mCodTeclaProgramada > 0) Then
            If (mEstiloVisualTecla = EstilosVisualesTecla.Nuevo) Then
                ' The outline is inset by half the pen width, at least 1 px, so a stroke centred
                ' on the path stays inside ReInt. Its corner radius follows the same percentage
                ' rule as the square Nuevo body.
                Dim margen As Integer = Math.Max(1, Math.Ceiling(Bol.Width / 2.0))
                Dim rect As Rectangle = ReInt
                rect.Inflate(-margen, -margen)
                If (rect.Width > 0 AndAlso rect.Height > 0) Then
                    Dim tmpTam As Integer = Math.Min(50, Math.Max(0, mRadio))
                    tmpTam = CInt(Math.Min(rect.Width, rect.Height) * tmpTam / 100.0)
                    Using gp As Drawing2D.GraphicsPath = zClsGraf.PathRectanguloRedondeado(rect, tmpTam)
                        pe.Graphics.DrawPath(Bol, gp)
                    End Using
                End If
            Else
                ' The classic style outlines ReInt as a plain rectangle, without a radius.
                pe.Graphics.DrawRectangle(Bol, ReInt)
            End If
        End If


        If LineaAlt <> "" Then
            ' Switching both alignments to Near places the alternative label at the top-left
            ' corner of ReTxtAlt.
            sf.LineAlignment = StringAlignment.Near
            sf.Alignment = StringAlignment.Near
            pe.Graphics.DrawString(LineaAlt, FuenteAlt, Bol.Brush, ReTxtAlt, sf)
        End If
        sf.Dispose()
        Bol.Dispose()
        ' The same test as above guarantees that an underlined copy exists to dispose.
        If mCodTeclaProgramada > 0 Then Fuente.Dispose()
    End Sub

    ''' <summary>
    ''' Maps a function value to the character drawn on the key. Tecla00 gives "00", values 33 to
    ''' 126 give the ASCII character with that code, the four accented letters give their glyphs,
    ''' and anything else gives an empty string, meaning nothing to draw. Select Case takes the
    ''' first matching branch, so Tecla00 is tested before the range.
    ''' </summary>
    Private Function CadenaDeLaFuncion(ByVal func As zModTiposTPV.FuncionesTecla) As String
        Select Case func
            Case zModTiposTPV.FuncionesTecla.Tecla00
                Return "00"
            Case Asc("!") To Asc("~")
                Return Chr(func)
            Case zModTiposTPV.FuncionesTecla.TeclaCTrencadaMay
                Return "Ç"
            Case zModTiposTPV.FuncionesTecla.TeclaCTrencadaMin
                Return "ç"
            Case zModTiposTPV.FuncionesTecla.TeclaEnyeMay
                Return "Ñ"
            Case zModTiposTPV.FuncionesTecla.TeclaEnyeMin
                Return "ñ"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Draws the function character with FuenteGraf and no second line. The fits here do nothing
    ''' when OnPaint's fitting has already cleared the flags.
    ''' </summary>
    Private Sub EscribirTextoDibujado(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal cadena As String, ByVal cadenaAlt As String)
        ' Ajusta los tamaños de fuente 
        If mAutoTextSize = True Then AjustaTamanyoFuente(pe, FuenteGraf)
        If mAutoTextSizeAlt = True Then AjustaTamanyoFuenteAlt(pe, FuenteGrafAlt)

        ' Poner el texto 
        EscribirTextoEscrito(pe, FuenteGraf, FuenteGrafAlt, cadena, "", cadenaAlt)
    End Sub

    ''' <summary>
    ''' Builds a right-pointing triangle on the centred square of rect, then scales it by escala and
    ''' turns it by angulo degrees about the centre. A 90x50 rect has diff 40, so it loses 20 px on
    ''' each side to become 50x50, and with escala 0.4 the triangle spans 20 px.
    ''' </summary>
    Private Sub DibujarTriangulo(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal rect As Rectangle, ByVal escala As Single, ByVal angulo As Single)
        Dim diff As Single = rect.Width - rect.Height
        If diff > 0 Then
            rect.Inflate(-CInt(diff / 2.0), 0)
        ElseIf diff < 0 Then
            rect.Inflate(0, -CInt(diff / 2.0))
        End If
        Dim p1 As New Point(rect.Left, rect.Top)
        Dim p2 As New Point(rect.Right, CInt(rect.Top + rect.Height / 2.0))
        Dim p3 As New Point(rect.Left, rect.Bottom)
        Dim triangulo() As Point = {p1, p2, p3}
        Dim gp As New System.Drawing.Drawing2D.GraphicsPath
        gp.AddPolygon(triangulo)
        Dim mx As New Drawing2D.Matrix
        Dim cenX As Single = CSng(rect.X + rect.Width / 2.0)
        Dim cenY As Single = CSng(rect.Y + rect.Height / 2.0)
        ' Matrix calls prepend by default, so each point is moved to the centre as origin,
        ' rotated, scaled, and moved back. Both the turn and the scaling therefore happen about
        ' the centre.
        mx.Translate(cenX, cenY)
        mx.Scale(escala, escala)
        mx.Rotate(angulo)
        mx.Translate(-cenX, -cenY)
        gp.Transform(mx)
        Dim colorDibujo As Color = mColorTexto
        If Not Me.Enabled Then colorDibujo = Color.FromArgb(128, mColorTexto)
        ' The smoothing mode is saved and restored, so the glyph's antialiasing does not carry
        ' into later drawing.
        Dim TextRendering As Drawing2D.SmoothingMode = pe.Graphics.SmoothingMode
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Using brochaDibujo As New SolidBrush(colorDibujo)
            pe.Graphics.FillPath(brochaDibujo, gp)
        End Using
        pe.Graphics.SmoothingMode = TextRendering
    End Sub

    ''' <summary>
    ''' Glyph for InicioHor, FinHor, InicioVer and FinVer. A polygon through the triangle's points
    ''' and a bar at x = Medio is scaled and turned about the centre as in DibujarTriangulo. Unlike
    ''' that routine, the rect is not squared first.
    ''' </summary>
    Private Sub DibujarFin(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal rect As Rectangle, ByVal escala As Single, ByVal angulo As Single)
        Dim Medio As Integer = CInt(rect.Width * 4 / 3.0)
        Dim p1 As New Point(rect.Left, rect.Top)
        Dim p2 As New Point(rect.Right, CInt(rect.Top + rect.Height / 2.0))
        Dim p3 As New Point(rect.Right, rect.Top)
        Dim p4 As New Point(Medio, rect.Top)
        Dim p5 As New Point(Medio, rect.Bottom)
        Dim p6 As New Point(rect.Right, rect.Bottom)
        Dim p7 As New Point(rect.Right, CInt(rect.Top + rect.Height / 2.0))
        Dim p8 As New Point(rect.Left, rect.Bottom)
        Dim triangulo() As Point = {p1, p2, p3, p4, p5, p6, p7, p8}
        Dim gp As New System.Drawing.Drawing2D.GraphicsPath
        gp.AddPolygon(triangulo)
        Dim mx As New Drawing2D.Matrix
        Dim cenX As Single = CSng(rect.X + rect.Width * 0.5)
        Dim cenY As Single = CSng(rect.Y + rect.Height / 2.0)
        mx.Translate(cenX, cenY)
        mx.Scale(escala, escala)
        mx.Rotate(angulo)
        mx.Translate(-cenX, -cenY)
        gp.Transform(mx)
        Dim colorDibujo As Color = mColorTexto
        If Not Me.Enabled Then colorDibujo = Color.FromArgb(128, mColorTexto)
        Dim TextRendering As Drawing2D.SmoothingMode = pe.Graphics.SmoothingMode
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Using brochaDibujo As New SolidBrush(colorDibujo)
            pe.Graphics.FillPath(brochaDibujo, gp)
        End Using
        pe.Graphics.SmoothingMode = TextRendering
    End Sub

    ''' <summary>
    ''' Shrinks the rect by 20% of its size on each side, nudges it left and up, then strokes an L
    ''' down the right edge and along the bottom. A 100x100 ReInt becomes 60x60 at offset 20 and
    ''' moves 6 px left and 4 px up, and the pen is 60 * 0.2 * 1.25 = 15 px wide.
    ''' </summary>
    Private Sub DibujarEnter(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Rect As Rectangle)
        ' Constantes de acondicionamiento de la flechita 
        Dim ParteLibre As Single = 0.2           ' Cuanta parte del rectángulo está vacía por la izquierda
        Rect.Inflate(-(Rect.Width * ParteLibre), -(Rect.Height * ParteLibre))
        Rect.X = Rect.X - CInt(ParteLibre * Rect.Width / 2)
        Rect.Y = Rect.Y - CInt(ParteLibre * Rect.Height / 3)
        Dim colorDibujo As Color = mColorTexto
        If Not Me.Enabled Then colorDibujo = Color.FromArgb(128, mColorTexto)
        Dim Bol As New Pen(colorDibujo, Rect.Width * ParteLibre * 1.25)
        Bol.Alignment = Drawing2D.PenAlignment.Inset
        ' ArrowAnchor on the end cap puts the arrowhead at the last point of the path, the left
        ' end of the bottom line.
        Bol.EndCap = Drawing2D.LineCap.ArrowAnchor

        Dim Gp As New Drawing2D.GraphicsPath
        Gp.AddLine(Rect.X + Rect.Width, Rect.Y, _
                   Rect.X + Rect.Width, Rect.Y + Rect.Height)
        Gp.AddLine(Rect.X + Rect.Width, Rect.Y + Rect.Height, _
                   Rect.X, Rect.Y + Rect.Height)

        Dim TextRendering As Drawing2D.SmoothingMode = pe.Graphics.SmoothingMode
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        pe.Graphics.DrawPath(Bol, Gp)
    End Sub

    ''' <summary>
    ''' Same shrink and pen as DibujarEnter, shifted left by a tenth of the shrunk width. The single
    ''' horizontal line runs right to left, so the arrowhead lands on the left.
    ''' </summary>
    Private Sub DibujarCursorIzquierda(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Rect As Rectangle)
        ' Constantes de acondicionamiento de la flechita 
        Dim ParteLibre As Single = 0.2           ' Cuanta parte del rectángulo está vacía por la izquierda
        Rect.Inflate(-(Rect.Width * ParteLibre), -(Rect.Height * ParteLibre))
        Rect.X = Rect.X - CInt(ParteLibre * Rect.Width / 2)
        Dim colorDibujo As Color = mColorTexto
        If Not Me.Enabled Then colorDibujo = Color.FromArgb(128, mColorTexto)
        Dim Bol As New Pen(colorDibujo, Rect.Width * ParteLibre * 1.25)
        Bol.Alignment = Drawing2D.PenAlignment.Inset
        Bol.EndCap = Drawing2D.LineCap.ArrowAnchor

        Dim Gp As New Drawing2D.GraphicsPath
        Gp.AddLine(Rect.X + Rect.Width, Rect.Y + CInt(Rect.Height / 2.0), _
                   Rect.X, Rect.Y + CInt(Rect.Height / 2.0))

        Dim TextRendering As Drawing2D.SmoothingMode = pe.Graphics.SmoothingMode
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        pe.Graphics.DrawPath(Bol, Gp)
    End Sub
    ''' <summary>
    ''' Mirror of the left cursor: the box shifts right and the line runs left to right, so the
    ''' arrowhead is on the right.
    ''' </summary>
    Private Sub DibujarCursorDerecha(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Rect As Rectangle)
        ' Constantes de acondicionamiento de la flechita 
        Dim ParteLibre As Single = 0.2           ' Cuanta parte del rectángulo está vacía por la izquierda
        Rect.Inflate(-(Rect.Width * ParteLibre), -(Rect.Height * ParteLibre))
        Rect.X = Rect.X + CInt(ParteLibre * Rect.Width / 2)
        Dim colorDibujo As Color = mColorTexto
        If Not Me.Enabled Then colorDibujo = Color.FromArgb(128, mColorTexto)
        Dim Bol As New Pen(colorDibujo, Rect.Width * ParteLibre * 1.25)
        Bol.Alignment = Drawing2D.PenAlignment.Inset
        Bol.EndCap = Drawing2D.LineCap.ArrowAnchor

        Dim Gp As New Drawing2D.GraphicsPath
        Gp.AddLine(Rect.X, Rect.Y + CInt(Rect.Height / 2.0), _
                   Rect.X + Rect.Width, Rect.Y + CInt(Rect.Height / 2.0))

        Dim TextRendering As Drawing2D.SmoothingMode = pe.Graphics.SmoothingMode
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        pe.Graphics.DrawPath(Bol, Gp)
    End Sub
    ''' <summary>
    ''' The box shifts up and the vertical line runs bottom to top, so the arrowhead points up.
    ''' </summary>
    Private Sub DibujarCursorArriba(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Rect As Rectangle)
        ' Constantes de acondicionamiento de la flechita 
        Dim ParteLibre As Single = 0.2           ' Cuanta parte del rectángulo está vacía por la izquierda
        Rect.Inflate(-(Rect.Width * ParteLibre), -(Rect.Height * ParteLibre))
        Rect.Y = Rect.Y - CInt(ParteLibre * Rect.Height / 2)
        Dim colorDibujo As Color = mColorTexto
        If Not Me.Enabled Then colorDibujo = Color.FromArgb(128, mColorTexto)
        Dim Bol As New Pen(colorDibujo, Rect.Width * ParteLibre * 1.25)
        Bol.Alignment = Drawing2D.PenAlignment.Inset
        Bol.EndCap = Drawing2D.LineCap.ArrowAnchor

        Dim Gp As New Drawing2D.GraphicsPath
        Gp.AddLine(Rect.X + CInt(Rect.Width / 2.0), Rect.Y + Rect.Height, _
                   Rect.X + CInt(Rect.Width / 2.0), Rect.Y)

        Dim TextRendering As Drawing2D.SmoothingMode = pe.Graphics.SmoothingMode
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        pe.Graphics.DrawPath(Bol, Gp)
    End Sub
    ''' <summary>
    ''' The box shifts down and the line runs top to bottom, so the arrowhead points down.
    ''' </summary>
    Private Sub DibujarCursorAbajo(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Rect As Rectangle)
        ' Constantes de acondicionamiento de la flechita 
        Dim ParteLibre As Single = 0.2           ' Cuanta parte del rectángulo está vacía por la izquierda
        Rect.Inflate(-(Rect.Width * ParteLibre), -(Rect.Height * ParteLibre))
        Rect.Y = Rect.Y + CInt(ParteLibre * Rect.Height / 2)
        Dim colorDibujo As Color = mColorTexto
        If Not Me.Enabled Then colorDibujo = Color.FromArgb(128, mColorTexto)
        Dim Bol As New Pen(colorDibujo, Rect.Width * ParteLibre * 1.25)
        Bol.Alignment = Drawing2D.PenAlignment.Inset
        Bol.EndCap = Drawing2D.LineCap.ArrowAnchor

        Dim Gp As New Drawing2D.GraphicsPath
        Gp.AddLine(Rect.X + CInt(Rect.Width / 2.0), Rect.Y, _
                   Rect.X + CInt(Rect.Width / 2.0), Rect.Y + Rect.Height)

        Dim TextRendering As Drawing2D.SmoothingMode = pe.Graphics.SmoothingMode
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        pe.Graphics.DrawPath(Bol, Gp)
    End Sub

    ''' <summary>
    ''' Same upward arrow as DibujarCursorArriba, but the pen is 0.4 of the shrunk width instead of
    ''' 0.25, giving a heavier arrow.
    ''' </summary>
    Private Sub DibujarShift(ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Rect As Rectangle)
        ' Constantes de acondicionamiento de la flechita 
        Dim ParteLibre As Single = 0.2           ' Cuanta parte del rectángulo está vacía por la izquierda
        Rect.Inflate(-(Rect.Width * ParteLibre), -(Rect.Height * ParteLibre))
        Rect.Y = Rect.Y - CInt(ParteLibre * Rect.Height / 2)
        Dim colorDibujo As Color = mColorTexto
        If Not Me.Enabled Then colorDibujo = Color.FromArgb(128, mColorTexto)
        Dim Bol As New Pen(colorDibujo, Rect.Width * ParteLibre * 2)
        Bol.Alignment = Drawing2D.PenAlignment.Inset
        Bol.EndCap = Drawing2D.LineCap.ArrowAnchor

        Dim Gp As New Drawing2D.GraphicsPath
        Gp.AddLine(Rect.X + CInt(Rect.Width / 2.0), Rect.Y + Rect.Height, _
                   Rect.X + CInt(Rect.Width / 2.0), Rect.Y)

        Dim TextRendering As Drawing2D.SmoothingMode = pe.Graphics.SmoothingMode
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        pe.Graphics.DrawPath(Bol, Gp)
    End Sub

#End Region

#Region "IDisposable Support"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ''' <summary>
    ''' Stops the blink timer and drops its reference, then disposes both graphic fonts and the four
    ''' paths. Each field is set to Nothing, so a second call finds nothing to release. Any
    ''' exception is swallowed.
    ''' </summary>
    Private Sub zLiberarRecursos()
        Try
            If (Not Intermitente Is Nothing) Then
                Intermitente.Enabled = False
                Intermitente.Stop()
                Intermitente = Nothing
            End If
            ' FuenteGraf and FuenteGrafAlt are owned by the control, the same assumption
            ' AjustaTamanyoFuente and AjustaTamanyoFuenteAlt make when they dispose them on
            ' replacement.
            If (Not FuenteGraf Is Nothing) Then
                FuenteGraf.Dispose()
                FuenteGraf = Nothing
            End If
            If (Not FuenteGrafAlt Is Nothing) Then
                FuenteGrafAlt.Dispose()
                FuenteGrafAlt = Nothing
            End If
            If (Not GpCtrl Is Nothing) Then
                GpCtrl.Dispose()
                GpCtrl = Nothing
            End If
            If (Not GpExt Is Nothing) Then
                GpExt.Dispose()
                GpExt = Nothing
            End If
            If (Not GpBisel Is Nothing) Then
                GpBisel.Dispose()
                GpBisel = Nothing
            End If
            If (Not GpInt Is Nothing) Then
                GpInt.Dispose()
                GpInt = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
