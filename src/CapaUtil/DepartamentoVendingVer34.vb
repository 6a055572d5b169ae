Option Infer Off

Imports CapaRecursos

<System.ComponentModel.DefaultEvent("Click")> Partial Public Class DepartamentoVendingVer34
    Implements IDepartamentoTPVVisualizacion

    ''' <summary>
    ''' True while the button is drawn pressed: lighter colour and, if PctReduccionPulsado &gt; 0,
    ''' shrunk toward the centre.
    ''' </summary>
    Private mSeleccionado As Boolean
    Private mSombraTamanyo As Integer
    Private mColorBorde As System.Drawing.Color
    Private mColorBoton As System.Drawing.Color
    Private mColorGradAngulo As Single
    Private mRadioEsquinas As Integer
    Private mPctReduccionPulsado As Single
    Private mConReflejo As Boolean
    Private mReflejoOpacidad As Single
    Private mReflejoAncho As Single
    Private mReflejoAlto As Single
    Private mReflejoAngulo As Single
    Private mTexto As String
    Private mImagen As System.Drawing.Image
    Private mTamanyoBorde As Integer
    Private mRutaImagen As String
    Private mImagenDefault As System.Drawing.Image

    ''' <summary>
    ''' Sets the defaults: silver fill, red border of size 2, corner diameter 16, no shrink when
    ''' pressed, and a 12-point font.
    ''' </summary>
    Public Sub New()
        ' Necesario para el diseñador.
        InitializeComponent()

        '////////// Propiedades inicializadas para el control:
        Me.Font = New Font(Font.FontFamily, 12)
        ' All drawing happens in OnPaint, off a buffer, so the background is not erased separately
        ' and the control does not flicker.
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        ' SupportsTransparentBackColor must be set before BackColor becomes Color.Transparent
        ' below. Without it, setting that colour throws.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.MinimumSize = szMinimaForzada
        ' AutoScaleMode is set to None again after InitializeComponent, so sizes are never scaled
        ' by font or DPI.
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.None

        Me.BackColor = Color.Transparent
        mTexto = ""
        mColorBoton = Color.Silver

        mColorGradAngulo = 45
        mSombraTamanyo = 0
        mRadioEsquinas = 16  'Valor por defecto a pelo del diametro de una esquina
        mConReflejo = False
        mReflejoOpacidad = 0.333
        mReflejoAncho = 4.0
        mReflejoAlto = 0.5
        mReflejoAngulo = 45
        mPctReduccionPulsado = 0
        mTamanyoBorde = 2
        mColorBorde = Color.Red

    End Sub
    ''' <summary>
    ''' Copies the display settings from another department display. Text, image and border size go
    ''' straight into the fields without a repaint. The border colour setter repaints, and
    ''' ResumeLayout closes the layout suspension.
    ''' </summary>
    Public Sub EstablecerPropiedades(ByVal iDep As IDepartamentoTPVVisualizacion) Implements IDepartamentoTPVVisualizacion.EstablecerPropiedades
        SuspendLayout()

        Me.ColorFondoOLE = iDep.ColorFondoOLE
        Me.ColorLetraOLE = iDep.ColorLetraOLE
        mTexto = iDep.Descripcion
        Me.mImagen = iDep.Imagen
        Me.ColorBordeOLE = iDep.ColorBordeOLE
        ' The size is stored as given. OnPaint turns any positive value into 1.
        Me.mTamanyoBorde = iDep.TamanyoBorde

        Me.drDatos = iDep.drDatos
        Me.SoyBoton = iDep.SoyBoton
        ResumeLayout()
    End Sub


    ''' <summary>
    ''' This 40x40 floor is shared by every instance and applies to every value assigned to
    ''' MinimumSize.
    ''' </summary>
    Private Shared szMinimaForzada As Size = New Size(40, 40)
    Public Overrides Property MinimumSize As System.Drawing.Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(value As System.Drawing.Size)
            ' Smaller values are raised to the floor one dimension at a time, so 10x60 becomes
            ' 40x60.
            value.Height = Math.Max(value.Height, szMinimaForzada.Height)
            value.Width = Math.Max(value.Width, szMinimaForzada.Width)
            ' Assigning the same size again does not reach the base control.
            If value <> MinimumSize Then
                MyBase.MinimumSize = value
            End If
        End Set
    End Property

#Region "Acceso las propiedades del botón"
    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Tamaño de la Sombra")>
    Public Property SombraTamanyo() As Integer
        Get
            Return mSombraTamanyo
        End Get
        Set(ByVal Value As Integer)
            mSombraTamanyo = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property
    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Color del borde")>
    Public Property ColorBorde() As System.Drawing.Color
        Get
            Return mColorBorde
        End Get
        Set(ByVal Value As Color)
            If Value <> mColorBorde Then
                mColorBorde = Value
                If Me.DesignMode Then
                    Refresh()
                End If
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Color del botón")>
    Public Property ColorBoton() As System.Drawing.Color
        Get
            Return mColorBoton
        End Get
        Set(ByVal Value As Color)
            If Value <> mColorBoton Then
                mColorBoton = Value
                If Me.DesignMode Then
                    Refresh()
                End If
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Ángulo del gradiente del color del botón (0 de derecha a izquierda, 90 de arriba a abajo, etc.)")>
    Public Property ColorGradienteAngulo() As Single
        Get
            Return mColorGradAngulo
        End Get
        Set(ByVal Value As Single)
            mColorGradAngulo = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.")>
    Public Property RadioEsquinas() As Integer
        Get
            Return mRadioEsquinas
        End Get
        Set(ByVal Value As Integer)
            mRadioEsquinas = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Porcentaje de reducción de tamaño del botón al pulsarlo. 0 es que no se hunde.")>
    Public Property PctReduccionPulsado() As Single
        Get
            Return mPctReduccionPulsado
        End Get
        Set(ByVal Value As Single)
            '//// Validar los rangos del valor:
            Value = Math.Max(0, Math.Min(100, Value))

            ' The value is clamped to 0..100, so 150 is stored as 100 and -5 as 0.
            mPctReduccionPulsado = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Si el botón tiene un reflejo o no")>
    Public Property Reflejo() As Boolean
        Get
            Return mConReflejo
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mConReflejo Then
                mConReflejo = Value
                If Me.DesignMode Then
                    Refresh()
                End If
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Opacidad del reflejo: 0 transparente (sin reflejo), 1 opaco total. Por defecto es 0.5.")>
    Public Property ReflejoOpacidad() As Single
        Get
            Return mReflejoOpacidad
        End Get
        Set(ByVal Value As Single)
            ' The sign is dropped before clamping, so -0.4 becomes 0.4 and 3 becomes 1.
            Value = Math.Max(0, Math.Min(Math.Abs(Value), 1))
            If Value <> mReflejoOpacidad Then
                mReflejoOpacidad = Value
                If Me.DesignMode Then
                    Refresh()
                End If
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Ancho del reflejo del botón, en unidades de ancho del botón (o sea, un 2 significa que el reflejo es el DOBLE de ancho)")>
    Public Property ReflejoAncho() As Single
        Get
            Return mReflejoAncho
        End Get
        Set(ByVal Value As Single)
            mReflejoAncho = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Alto del reflejo del botón. 0.5 es que el reflejo llega hasta la mitad de la altura, 1 llega hasta abajo, etc.")>
    Public Property ReflejoAlto() As Single
        Get
            Return mReflejoAlto
        End Get
        Set(ByVal Value As Single)
            mReflejoAlto = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Ángulo del reflejo (0 la luz entra por la derecha, 90 entra por arriba, etc.)")>
    Public Property ReflejoAngulo() As Single
        Get
            Return mReflejoAngulo
        End Get
        Set(ByVal Value As Single)
            mReflejoAngulo = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Texto del botón")>
    Public Property Descripcion() As String Implements IDepartamentoTPVVisualizacion.Descripcion
        Get
            Return mTexto
        End Get
        Set(ByVal Value As String)
            ' Assigning equal text does nothing. Any other value repaints straight away.
            If mTexto = Value Then
                Return
            End If
            mTexto = Value
            Me.Refresh()
        End Set
    End Property
#End Region

    <System.ComponentModel.Category("Mireto"),
    System.ComponentModel.Description("Color Letra"),
    System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    Public Property ColorLetraOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorLetraOLE
        Get
            ' The colour is exchanged as an OLE integer, so a value written with FromOle reads
            ' back through ToOle.
            Return ColorTranslator.ToOle(Me.ForeColor)
        End Get
        Set(ByVal Value As Integer)
            SuspendLayout()
            Me.ForeColor = ColorTranslator.FromOle(Value)
            ResumeLayout()
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
    System.ComponentModel.Description("Color Fondo"),
    System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    Public Property ColorFondoOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorFondoOLE
        Get
            Return ColorTranslator.ToOle(mColorBoton)
        End Get
        Set(ByVal Value As Integer)
            ' The ColorBoton setter repaints only in design mode, so Invalidate is needed for the
            ' change to show at runtime.
            ColorBoton = ColorTranslator.FromOle(Value)
            Invalidate()
        End Set
    End Property

    Public Property drDatos() As System.Data.DataRow Implements IDepartamentoTPVVisualizacion.drDatos
    Public Property MantenerSeleccion() As Boolean

    <System.ComponentModel.Category("Mireto"),
 System.ComponentModel.Description("Color del borde"),
 System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    Public Property ColorBordeOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorBordeOLE
        Get
            Return ColorTranslator.ToOle(ColorBorde)
        End Get
        Set(ByVal Value As Integer)
            ColorBorde = ColorTranslator.FromOle(Value)
            ' The ColorBorde setter repaints only in design mode. This forces the repaint at
            ' runtime as well.
            Refresh()
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
   System.ComponentModel.Description("Grosor del borde del botón (sólo 1 ó 0)")>
    Public Property TamanyoBorde() As Integer Implements IDepartamentoTPVVisualizacion.TamanyoBorde
        Get
            Return mTamanyoBorde
        End Get
        Set(ByVal Value As Integer)
            mTamanyoBorde = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
         System.ComponentModel.Description("Con o sin borde"),
 System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    Public Property Borde() As Boolean
        Get
            Return mTamanyoBorde > 0
        End Get
        Set(ByVal Value As Boolean)
            ' True always stores a size of 1 and False stores 0. Reading the property gives True
            ' for any positive size.
            mTamanyoBorde = If(Value, 1, 0)
            Refresh()
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
    System.ComponentModel.Description("Imagen"),
     System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    Public Property Imagen() As System.Drawing.Image Implements IDepartamentoTPVVisualizacion.Imagen
        Get
            Return mImagen
        End Get
        Set(ByVal Value As System.Drawing.Image)
            mImagen = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Ruta del fichero que contiene la imagen."),
     System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay),
     System.ComponentModel.DefaultValue("")>
    Public Property RutaImagen() As String
        Get
            Return mRutaImagen
        End Get
        Set(ByVal Value As String)
            mRutaImagen = Value
            ' Imagen is replaced by whatever bCargarImagen returns for the path, and this replaces
            ' any image that was set directly.
            mImagen = CapaUtil.zClsGraf.bCargarImagen(mRutaImagen)
            Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Icono por defecto. Se mostrará cuando no se especifica una imagen.")>
    Public Property ImagenDefault() As System.Drawing.Image
        Get
            Return mImagenDefault
        End Get
        Set(ByVal Value As System.Drawing.Image)
            mImagenDefault = Value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    Public Property SoyBoton As Boolean Implements IDepartamentoTPVVisualizacion.SoyBoton

#Region "Eventos"

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        If DesignMode Then
            Refresh()
        End If
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' In keep-selection mode each press toggles the selected state, and OnMouseUp leaves it as
        ' it is. Otherwise the state lasts only while the button is held down.
        If MantenerSeleccion Then
            'Si es modo "mantener la selección" pues conmutaremos la selección:
            mSeleccionado = Not mSeleccionado
        Else
            'Si NO es modo "mantener la selección", pues marcamos como siempre la tecla como pulsada:
            mSeleccionado = True
        End If
        Refresh()
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Only the momentary mode clears the state on release. In keep-selection mode the toggle
        ' from OnMouseDown stays.
        If Not MantenerSeleccion Then
            'Si NO está seleccionado el modo "mantener la selección", pues en el botón del ratón se quita el estado de "pulsado":
            mSeleccionado = False
            Refresh()
        End If
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnForeColorChanged(ByVal e As System.EventArgs)
        MyBase.OnForeColorChanged(e)
        Me.Refresh()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        '//////////// Ajustar la altura y anchura a valores pares. Ello garantiza que una reducción del valor a la mitad
        'de un número PAR NUNCA tendrá decimales, y por ejemplo, si se reduce a la mitad el ancho o el alto para
        'crear un reflejo, no habrá clipping de los píxeles más externos:
        Me.Width = (Me.Width \ 2) * 2
        ' The size is rounded down to even numbers, so 51x33 becomes 50x32 and halving never
        ' leaves a fraction. Changing the size here resizes the control during its own paint; an
        ' already even size is left as it is.
        Me.Height = (Me.Height \ 2) * 2

        '//////////////////// Calcular colores a utilizar (normales o pulsados):
        Dim clrUtilizado As System.Drawing.Color = mColorBoton
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        If mSeleccionado Then
            '### La componente brightness (=luminosidad) siempre será entre 0..1=minima... MAXIMA
            If clrUtilizado.GetBrightness <= 0.9 Then
                ' LightLight barely changes a colour that is already near white. Colours brighter
                ' than 0.9 are darkened first, so the pressed state still looks different.
                clrUtilizado = ControlPaint.LightLight(clrUtilizado)
            Else
                clrUtilizado = ControlPaint.LightLight(ControlPaint.Dark(clrUtilizado))
            End If
        End If

        '//////////// Gestionar la representación de estar pulsado mediante 
        'la reducción del tamaño del botón: Esto se hace con un "transform" porque así se dibuja todo
        'lo que haya subsiguientemente de la misma forma (texto, imagen, marco) en vez de andar cambiando
        'todos esos puntos:
        'Además, hay que desplazar todo el dibujo para que salga en el centro:
        If mSeleccionado AndAlso (mPctReduccionPulsado > 0) Then
            ' PctReduccionPulsado is already clamped to 0..100, so this factor lies in 0..1. For
            ' example, 20 gives 0.8, and 100 gives 0, which shrinks the pressed button to nothing.
            Dim ValorBorde As Single = (100 - mPctReduccionPulsado) / 100

            '////Validamos que de ninguna manera vaya a ser mayor que 1 ni menor que 0:
            ValorBorde = Math.Min(1, Math.Max(0, ValorBorde))

            ' The scale and the translation are both set before any drawing. The fill, image, text
            ' and border therefore all shrink together, and no coordinate below has to change.
            g.ScaleTransform(ValorBorde, ValorBorde)

            'Si la dimensión original n se reduce por un factor p, entonces el desplazamiento que hay que aplicar para que quede centrada
            'es de (n*(1-p)/2, es decir, n*(1-p)/2.
            'la explicación es más compleja, pero viene a ser esto: Ep. si n=50 u p=0.8, la medida final es 50*0.8=40. Es decir, le he quitado 
            '10 píxles. Pues bien, para repartirlos por los dos extremos, la fórmula anterior, aplicada a uno de ellos, da (50*(1-.8))/2=5 píxeles.
            'que al quitarlo tanto por arriba como por abajo (o izquierda a derecha...) hay 10 píxeles eliminados en total.
            Dim ValorDespl As Single = (1 - ValorBorde) / 2
            g.TranslateTransform(Me.ClientSize.Width * ValorDespl, Me.ClientSize.Height * ValorDespl, Drawing2D.MatrixOrder.Append)

        End If


        '//////////// Un RECTANGULO que contendrá todo el botón:
        Dim rcBoton As Rectangle = New Rectangle(0, 0, ClientSize.Width, ClientSize.Height)

        '//////////Rellenar el botón con trama de color.
        Dim pathTmp As Drawing2D.GraphicsPath = UtilGraficos.damePath(rcBoton, mRadioEsquinas)

        '////Siempre dibujamos el botón
        Using rgClip As New Region(pathTmp)
            g.Clip = rgClip
        End Using
        ' Everything drawn after the clip is set, including the image and text, is cut to the
        ' rounded outline.
        Dim brushB As New SolidBrush(clrUtilizado)
        g.FillPath(brushB, pathTmp)
        brushB.Dispose()

        '//////////// Dibuja la imagen.

        ' '//////////// Dibujar la IMAGEN.
        'Estableceremos como rectángulo de posición:
        '--tamaño cuadrado con tamaño la altura del botón.
        '--posición vertical y X para que la IMAGEN esté en el centro.
        '­--posición X para que la imagen esté pegada por la derecha.

        Dim rcDibujo As Rectangle = Rectangle.Empty
        ' Imagen takes priority and ImagenDefault is the fallback. When both are Nothing, no image
        ' is drawn and rcDibujo stays Empty, so the text keeps almost the full width.
        Dim imgDibujada As Image = If(mImagen, mImagenDefault)
        If imgDibujada IsNot Nothing Then
            If Not _SoyBoton Then
                ' In department mode the image is a square as tall as the button, placed against
                ' the right edge. A 300x50 button gives the rectangle (250, 0, 50, 50).
                rcDibujo = New Rectangle(rcBoton.Width - rcBoton.Height, rcBoton.Y, rcBoton.Height, rcBoton.Height)
            Else
                ' In button mode the image is centred. Its height is at most 80% of the button's
                ' height and never more than its own height, and its width follows the image's
                ' proportions. Example: a 100x100 button and a 40x20 image give a height of 20 and
                ' a width of 40, at X=30 and Y=40.
                rcDibujo = New Rectangle(rcBoton.X, rcBoton.Y, 0.8 * rcBoton.Width, 0.8 * rcBoton.Height)
                If imgDibujada.Height < rcDibujo.Height Then
                    rcDibujo.Height = imgDibujada.Height
                End If
                rcDibujo.Width = imgDibujada.Width * rcDibujo.Height / imgDibujada.Height
                rcDibujo.X -= CInt((rcDibujo.Width - rcBoton.Width) / 2)
                rcDibujo.Y -= CInt((rcDibujo.Height - rcBoton.Height) / 2)
            End If

            g.DrawImage(imgDibujada, rcDibujo)
        End If

        ' In button mode only the image is drawn and the text is never drawn.
        If Not String.IsNullOrEmpty(mTexto) AndAlso Not _SoyBoton Then
            Dim rcTexto As Rectangle = rcBoton
            ' The text leaves room for the image plus 6 pixels and starts 4 pixels from the left.
            ' It is centred vertically within a 1-pixel margin at the top and bottom.
            rcTexto.Width = rcTexto.Width - (6 + rcDibujo.Width)
            rcTexto.X = rcTexto.X + 4
            rcTexto.Height = rcTexto.Height - 2
            rcTexto.Y = rcTexto.Y + 1
            Dim StrFormat As StringFormat = New StringFormat()
            StrFormat.Alignment = StringAlignment.Near
            StrFormat.LineAlignment = StringAlignment.Center
            Dim brushS As New SolidBrush(Me.ForeColor)
            g.DrawString(mTexto, Me.Font, brushS, rcTexto, StrFormat)
            brushS.Dispose()
            StrFormat.Dispose()
        End If

        '//////////// Dibuja el borde.
        If (mTamanyoBorde > 0) Then
            ' The pen width is always 1.5 whatever the setting.
            ' The width loses one pixel so the right edge of the stroke falls inside the rounded
            ' clip. The height keeps its full value.
            Dim pathBorde As Drawing2D.GraphicsPath = UtilGraficos.damePath( _
                New Rectangle(0, 0, ClientSize.Width - 1, ClientSize.Height - 0), _
                mRadioEsquinas)
            Dim penBorde As New Pen(mColorBorde, 1.5)
            g.DrawPath(penBorde, pathBorde)

            'Dibujamos una línea de unión del borde superior con el inferior, por si acaso es más bajo que alto:
            If Not mSeleccionado OrElse (mPctReduccionPulsado <= 0) Then
                ' This line joins the two bottom corners, from half a radius in on each side, 2
                ' pixels above the bottom edge. It is skipped while the button is drawn shrunk.
                g.DrawLine(penBorde, _
                           CSng(mRadioEsquinas / 2), CSng(Me.ClientSize.Height - 2), _
                           CSng(Me.ClientSize.Width - 1 - (mRadioEsquinas / 2)), CSng(Me.ClientSize.Height - 2))
            End If

            penBorde.Dispose()
            pathBorde.Dispose()
        End If

        pathTmp.Dispose()

    End Sub



#End Region


End Class
