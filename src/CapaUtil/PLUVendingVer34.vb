' Draws a touch-screen product key as a custom-painted user control: a rounded, filled background,
' an image scaled to cover the area above an optional white subtitle band, a price tag in the
' lower right corner, up to three text lines and a border. Data can be set through individual
' properties or copied in one batch from another IPluTPVVisualizacion object by
' EstablecerPropiedadesPLU. Colors in that batch travel as OLE color integers and are converted
' with ColorTranslator. All drawing happens in OnPaint, using only the private fields. The mouse
' overrides toggle a pressed flag that shrinks the drawing and lays a translucent white wash over
' it. ActivarEfectoErrorPack and the TimerAviso tick work as a pair: the first temporarily swaps
' the price text and tag color, and the second restores them.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

'---------------------------------------------------------------------------
' User Control que permite la visualización de un botón con imagen
' declarada como Fondo.
'---------------------------------------------------------------------------
<DefaultEvent("Click")> _
Public Class PLUVendingVer34
    Inherits UserControl
    Implements IPluTPVVisualizacion

#Region "Atributos"

    ''' <summary>
    ''' True from mouse down until mouse up or click. OnPaint reads it to shrink the drawing and to
    ''' lay the white wash on top.
    ''' </summary>
    Private mPulsado As Boolean
    ''' <summary>
    ''' The subtitle font is always derived from the control font at 75% of its point size and is
    ''' rebuilt, with the old one disposed, whenever the control font changes.
    ''' </summary>
    Private mFuenteSubtitulo As Font
    ''' <summary>
    ''' Starts as the very same Font instance as the control font. FontPrecio can replace it with a
    ''' different font.
    ''' </summary>
    Private mPrecioFont As Font

    Private mForeColorPrecio As Color



    Private mSombraTamanyo As Integer

    Private mColorBorde As Color
    Private mColorBoton As Color
    Private mColorSubtitulo As Color

    Private mColorGradAngulo As Single

    Private mRadioEsquinas As Integer

    ''' <summary>
    ''' Percentage from 0 to 100 by which the whole drawing shrinks while pressed. A value of 0
    ''' disables the shrink.
    ''' </summary>
    Private mPctReduccionPulsado As Single

    Private mConReflejo As Boolean
    Private mReflejoOpacidad As Single
    Private mReflejoAncho As Single
    Private mReflejoAlto As Single
    Private mReflejoAngulo As Single

    ''' <summary>
    ''' The three text lines are drawn over the image, the subtitle goes in the bottom band and the
    ''' price goes on the tag. The constructor starts every one of them as an empty string.
    ''' </summary>
    Private mTexto1, mTexto2, mTexto3, mSubtitulo, mPrecio As String
    ''' <summary>
    ''' Border thickness in pixels. A value of 0 means no border is drawn, and Borde reads and
    ''' writes this same field as a flag.
    ''' </summary>
    Private mTamanyoBorde As Integer

    ''' <summary>
    ''' The control disposes this image when it is replaced through Imagen or RutaImagen, so callers
    ''' hand over ownership when they assign it.
    ''' </summary>
    Private mImagen As Image
    Private mRutaImagen As String
    ''' <summary>
    ''' Drawn only when mImagen is Nothing. Its setter does not dispose the previous value.
    ''' </summary>
    Private mImagenDefault As Image


    Private _drDatos As DataRow
    ''' <summary>
    ''' When True, OnPaint starts the image rectangle from the image's own pixel size instead of
    ''' from the available area.
    ''' </summary>
    Private _SoyBoton As Boolean

#End Region

#Region "Constantes privadas"

    ' El tamaño mínimo de un botón será 40x40 px
    Private Shared szMinimaForzada As New Size(40, 40)

#End Region

#Region "Constructor"

    ''' <summary>
    ''' Declara las características personales de esta clase
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
        Me.FontHeight = 16

        '' This should be done in the constructor of a custom class
        '' derived from a control that needs double-buffering
        '' (remember that http://www.syncfusion.com controls
        '' have built-in double-buffering support)...

        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        ' These style flags make the control paint everything itself in OnPaint with double
        ' buffering, avoiding flicker on each Refresh. SupportsTransparentBackColor is what allows
        ' the transparent BackColor set below.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        ' Goes through the MinimumSize override, so the minimum size can never fall below 40x40.
        Me.MinimumSize = szMinimaForzada
        Me.BackColor = Color.Transparent


        'Inicializamos las propiedades
        Me.mColorBoton = Color.FromArgb(192, 192, 255)

        ' Barro las propiedades heredadas de creación
        Me.AutoScaleMode = AutoScaleMode.None
        ' Setting Font raises OnFontChanged, which already builds mFuenteSubtitulo. The next lines
        ' dispose that font and build it again, so with a 16 pt control font the subtitle font is
        ' 12 pt.
        Me.Font = New Font(Font.FontFamily, 16.0!, FontStyle.Bold)
        If mFuenteSubtitulo IsNot Nothing Then mFuenteSubtitulo.Dispose()
        mFuenteSubtitulo = New Font(Font.FontFamily, _
                                    CSng(0.75 * Me.Font.SizeInPoints), _
                                    Font.Style)
        ' The price font shares the control font object. ForeColor is copied into the price and
        ' subtitle colors, so all text starts in the same color.
        mPrecioFont = Me.Font
        mForeColorPrecio = Me.ForeColor
        mColorSubtitulo = Me.ForeColor

        ' Default size is 180x196 px. The 16 px corner radius also insets the text area by 8 px on
        ' each side in OnPaint.
        Me.Width = 180
        Me.Height = 196
        Me.mRadioEsquinas = 16
        Me.mSombraTamanyo = 0
        Me.mTamanyoBorde = 1
        Me.mTexto1 = ""
        Me.mTexto2 = ""
        Me.mTexto3 = ""
        Me.mPrecio = ""
        Me.mSubtitulo = ""
        Me.mImagen = Nothing
        Me.mPulsado = False
        Me.mRutaImagen = ""

        Me.mColorGradAngulo = 105

        Me.mConReflejo = False
        Me.mReflejoOpacidad = 0.5!
        Me.mReflejoAncho = 5
        Me.mReflejoAlto = 0.333!
        Me.mReflejoAngulo = 135

        ' With 0, pressing does not shrink the button; only the white wash marks the press.
        Me.mPctReduccionPulsado = 0.0
    End Sub

#End Region

    ''' <summary>
    ''' Starts from the defaults of the parameterless constructor and then overwrites them from the
    ''' given object.
    ''' </summary>
    Public Sub New(iPlu As IPluTPVVisualizacion)

        ' Esta llamada es exigida por Windows Form Designer.
        Me.New()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.EstablecerPropiedadesPLU(iPlu)

    End Sub

    ''' <summary>
    ''' Rellenará las propiedades con las existentes en Plu
    ''' </summary>
    ''' <param name="iPlu">Objeto con los datos del botón</param>
    ''' <remarks></remarks>
    Public Sub EstablecerPropiedadesPLU(iPlu As IPluTPVVisualizacion) Implements IPluTPVVisualizacion.EstablecerPropiedadesPLU

        ' Layout stays suspended while many values change. The texts go straight into fields
        ' without repainting, while each OLE color property repaints on assignment.
        Me.SuspendLayout()
        Me.mTexto1 = iPlu.LinGraf1
        Me.mTexto2 = iPlu.LinGraf2
        Me.mTexto3 = iPlu.LinGraf3

        Me.ColorLetraPrecioOLE = iPlu.ColorLetraPrecioOLE
        Me.ColorFondoOLE = iPlu.ColorFondoOLE
        Me.ColorLetraOLE = iPlu.ColorLetraOLE
        Me.ColorSubtituloOLE = iPlu.ColorSubtituloOLE
        Me.ColorBordeOLE = iPlu.ColorBordeOLE
        Me.mTamanyoBorde = iPlu.TamanyoBorde


        Me.mSubtitulo = iPlu.Descripcion
        Me.mPrecio = iPlu.Precio
        ' The image path is assigned before the check below. A non-empty path therefore loads its
        ' own image and iPlu.Imagen is ignored; the object's image is taken only when the path is
        ' empty.
        Me.RutaImagen = iPlu.RutaImagen

        Me._drDatos = iPlu.drDatos


        If Me.RutaImagen.Length = 0 Then
            ' Goes through the Imagen setter, which disposes the image held so far when it is a
            ' different instance.
            Me.Imagen = iPlu.Imagen
        End If

        Me.SoyBoton = iPlu.SoyBoton

        Me.ResumeLayout()


    End Sub

    ''' <summary>
    ''' Sets all three lines with a single synchronous repaint, whereas the LinGraf setters repaint
    ''' once per changed line.
    ''' </summary>
    Public Sub SetTextos(ByVal Texto1 As String, ByVal Texto2 As String, ByVal Texto3 As String)

        mTexto1 = Texto1
        mTexto2 = Texto2
        mTexto3 = Texto3
        Me.Refresh()

    End Sub

    ' Declaración de la fuente del precio
    <System.ComponentModel.Category("Mireto"), _
 System.ComponentModel.Description("Fuente del precio"), _
 Bindable(True, BindingDirection.OneWay)> _
    Public Property FontPrecio() As Font
        Get
            Return Me.mPrecioFont
        End Get
        Set(ByVal Value As Font)
            mPrecioFont = Value
            Me.Refresh()
        End Set
    End Property

    ' Declaración color del precio
    <Category("Mireto"), _
    Description("Color de la letra del precio")> _
    Public Property ForeColorPrecio() As Color
        Get
            Return Me.mForeColorPrecio
        End Get
        Set(ByVal Value As Color)
            mForeColorPrecio = Value
            Me.Refresh()
        End Set
    End Property


    ''' <summary>
    ''' Any requested minimum is raised on each axis to at least 40x40; for example, 30x60 becomes
    ''' 40x60. The value is passed to the base only when it differs from the current minimum.
    ''' </summary>
    Public Overrides Property MinimumSize() As Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(ByVal value As Size)
            ' Los botones no pueden ser más pequeños de 40x40 px
            value.Height = System.Math.Max(value.Height, szMinimaForzada.Height)
            value.Width = System.Math.Max(value.Width, szMinimaForzada.Width)

            If value <> MinimumSize Then
                MyBase.MinimumSize = value
            End If
        End Set
    End Property

    <Category("Mireto"), _
    Description("Tamaño de la Sombra")> _
    Public Property SombraTamanyo() As Integer

        Get
            Return Me.mSombraTamanyo
        End Get
        Set(ByVal Value As Integer)

            ' The setter repaints only inside the designer, so at run time the new value appears
            ' on the next repaint. Most appearance setters below follow the same rule.
            Me.mSombraTamanyo = Value
            If Me.DesignMode Then
                Me.Refresh()
            End If

        End Set
    End Property

    ''' <summary>
    ''' Establece el color del borde, si es que tiene Border=true
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), _
    Description("Color del borde")> _
    Public Property ColorBorde() As Color

        Get
            Return Me.mColorBorde
        End Get
        Set(ByVal Value As Color)

            If Value <> Me.mColorBorde Then

                Me.mColorBorde = Value
                If Me.DesignMode Then
                    Me.Refresh()
                End If

            End If

        End Set
    End Property

    <Category("Mireto"), _
    Description("Color del boton")> _
    Public Property FondoColor() As Color
        Get

            Return Me.mColorBoton

        End Get
        Set(ByVal Value As Color)

            If Value <> Me.mColorBoton Then
                ' Pasamos el color si es distinto
                Me.mColorBoton = Value

                If Me.DesignMode Then
                    Me.Refresh()
                End If


            End If

        End Set
    End Property

    <Category("Mireto"), _
    Description("Color de letra del subtítulo")> _
    Public Property ColorSubtitulo() As Color
        Get

            Return Me.mColorSubtitulo

        End Get
        Set(ByVal Value As Color)

            If Value <> Me.mColorSubtitulo Then
                ' Pasamos el color si es distinto
                Me.mColorSubtitulo = Value

                If Me.DesignMode Then
                    Me.Refresh()
                End If


            End If

        End Set
    End Property
    ''' <summary>
    ''' Especifica el valor del ángulo de degradado del color del botón
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Mireto"), _
         Description("Ángulo del gradiente del color del botón (0 de derecha a izquierda, 90 de " + _
                               "arriba a abajo, etc.)")> _
    Public Property ColorGradienteAngulo() As Single
        Get
            Return Me.mColorGradAngulo
        End Get
        Set(ByVal value As Single)
            Me.mColorGradAngulo = value
            If Me.DesignMode Then Me.Refresh()
        End Set
    End Property

    <Category("Mireto"), _
     Description("Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.")> _
    Public Property RadioEsquinas() As Integer
        Get
            Return Me.mRadioEsquinas
        End Get
        Set(ByVal value As Integer)
            Me.mRadioEsquinas = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), _
     Description("Porcentaje de reducción de tamaño del botón al pulsarlo. 0 es que no se hunde.")> _
    Public Property PctReduccionPulsado() As Single
        Get
            Return Me.mPctReduccionPulsado
        End Get
        Set(ByVal value As Single)

            ' The value is clamped to the range 0 to 100, so 150 becomes 100 and -5 becomes 0.
            value = Math.Max(0.0!, Math.Min(100.0!, value))
            Me.mPctReduccionPulsado = value
            If Me.DesignMode Then Me.Refresh()

        End Set
    End Property

    <Category("Mireto"), _
         Description("Si el botón tiene un reflejo o no")> _
    Public Property Reflejo() As Boolean
        Get
            Return Me.mConReflejo
        End Get
        Set(ByVal value As Boolean)

            If value <> mConReflejo Then
                mConReflejo = value
                If Me.DesignMode Then
                    Me.Refresh()
                End If
            End If
        End Set
    End Property

    <Category("Mireto"), _
     Description("Opacidad del reflejo: 0 transparente (sin reflejo), 1 opaco total. Por defecto es 0.5.")> _
    Public Property ReflejoOpacidad() As Single
        Get
            Return Me.mReflejoOpacidad
        End Get
        Set(ByVal value As Single)
            ' The absolute value is taken before clamping, so -0.3 becomes 0.3 rather than 0, and
            ' anything above 1 becomes 1.
            value = Math.Max(0.0!, Math.Min(Math.Abs(value), 1.0!))

            If value <> Me.mReflejoOpacidad Then
                Me.mReflejoOpacidad = value
                If Me.DesignMode Then
                    Me.Refresh()
                End If
            End If
        End Set
    End Property


    <Category("Mireto"), _
     Description("Ancho del reflejo del botón, en unidades de ancho del botón " + _
     "(o sea, un 2 significa que el reflejo es el DOBLE de ancho)")> _
    Public Property ReflejoAncho() As Single
        Get
            Return Me.mReflejoAncho
        End Get
        Set(ByVal value As Single)
            Me.mReflejoAncho = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), _
     Description("Alto del reflejo del botón. 0.5 es que el reflejo llega hasta " + _
     "la mitad de la altura, 1 llega hasta abajo, etc.")> _
    Public Property ReflejoAlto() As Single
        Get
            Return Me.mReflejoAlto
        End Get
        Set(ByVal value As Single)
            Me.mReflejoAlto = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), _
     Description("Ángulo del reflejo (0 la luz entra por la derecha, 90 entra por arriba, etc.)")> _
    Public Property ReflejoAngulo() As Single
        Get
            Return Me.mReflejoAngulo
        End Get
        Set(ByVal value As Single)
            Me.mReflejoAngulo = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property

#Region "Propiedades de texto"

    ' Declaración de línea 1
    <Category("Mireto"), _
    Description("Línea 1 del texto que aparece encima del botón"), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property LinGraf1() As String Implements IPluTPVVisualizacion.LinGraf1
        Get
            Return Me.mTexto1
        End Get
        Set(ByVal Value As String)
            ' The line repaints immediately, at run time too, but only when the text actually
            ' changes. The same holds for the other text properties.
            If Me.mTexto1 <> Value Then
                Me.mTexto1 = Value
                Me.Refresh()
            End If
        End Set
    End Property

    ' Declaración de línea 2
    <Category("Mireto"), _
    Description("Línea 2 del texto que aparece encima del botón"), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property LinGraf2() As String Implements IPluTPVVisualizacion.LinGraf2
        Get
            Return Me.mTexto2
        End Get
        Set(ByVal Value As String)
            If Me.mTexto2 <> Value Then
                Me.mTexto2 = Value
                Me.Refresh()
            End If
        End Set
    End Property

    ' Declaración de línea 3
    <Category("Mireto"), _
    Description("Línea 3 del texto que aparece encima del botón"), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property LinGraf3() As String Implements IPluTPVVisualizacion.LinGraf3
        Get
            Return Me.mTexto3
        End Get
        Set(ByVal Value As String)
            If Me.mTexto3 <> Value Then
                Me.mTexto3 = Value
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), _
    Description("Subtítulo. Descripción de debajo del PLU."), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property Descripcion() As String Implements IPluTPVVisualizacion.Descripcion
        Get
            Return Me.mSubtitulo
        End Get
        Set(ByVal Value As String)
            If Me.mSubtitulo <> Value Then
                Me.mSubtitulo = Value
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), _
   Description("Precio del artículo"), _
   Bindable(True, BindingDirection.OneWay)> _
   Public Property Precio() As String Implements IPluTPVVisualizacion.Precio

        Get
            Return Me.mPrecio

        End Get
        Set(ByVal value As String)
            If Me.mPrecio <> value Then
                Me.mPrecio = value
                Me.Refresh()
            End If
        End Set
    End Property


#End Region

#Region "Propiedades OLE"

    <Category("Mireto"), _
    Description("Color fondo del boton"), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorFondoOLE() As Int32 Implements IPluTPVVisualizacion.ColorFondoOLE
        Get
            ' The getter converts the button color to an OLE integer. The setter goes through
            ' FondoColor and then refreshes unconditionally, so a change shows at run time even
            ' though FondoColor alone refreshes only in the designer.
            ColorFondoOLE = ColorTranslator.ToOle(Me.mColorBoton)
        End Get
        Set(ByVal Value As Int32)
            FondoColor = ColorTranslator.FromOle(Value)
            Me.Refresh()
        End Set
    End Property

    <Category("Mireto"), _
    Description("Color Letra"), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorLetraOLE() As Int32 Implements IPluTPVVisualizacion.ColorLetraOLE
        Get
            ' This reads the control's ForeColor, which is the brush color used for the three text
            ' lines.
            ColorLetraOLE = ColorTranslator.ToOle(Me.ForeColor)
        End Get
        Set(ByVal Value As Int32)
            Me.ForeColor = ColorTranslator.FromOle(Value)
            Me.Refresh()
        End Set
    End Property

    <Category("Mireto"), _
       Description("Color de la letra del precio"), _
       Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorLetraPrecioOLE() As Int32 Implements IPluTPVVisualizacion.ColorLetraPrecioOLE
        Get
            ColorLetraPrecioOLE = ColorTranslator.ToOle(Me.mForeColorPrecio)
        End Get
        Set(ByVal Value As Int32)
            ' ForeColorPrecio already refreshes, so this assignment repaints twice.
            ForeColorPrecio = ColorTranslator.FromOle(Value)
            Me.Refresh()
        End Set
    End Property


    <Category("Mireto"), _
    Description("Color texto subtítulo"), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorSubtituloOLE() As Int32 Implements IPluTPVVisualizacion.ColorSubtituloOLE
        Get
            ColorSubtituloOLE = ColorTranslator.ToOle(Me.mColorSubtitulo)
        End Get
        Set(ByVal Value As Int32)
            ColorSubtitulo = ColorTranslator.FromOle(Value)
            Me.Refresh()
        End Set
    End Property

    <Category("Mireto"), _
    Description("Color del borde"), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorBordeOLE() As Int32 Implements IPluTPVVisualizacion.ColorBordeOLE
        Get
            ColorBordeOLE = ColorTranslator.ToOle(ColorBorde)

        End Get
        Set(ByVal Value As Int32)

            ColorBorde = ColorTranslator.FromOle(Value)
            Me.Refresh()

        End Set
    End Property

#End Region

    ''' <summary>
    ''' Número de píxeles de grosor del borde del botón. Si es cero, es que no tiene bordes.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Mireto"), _
    Description("Grosor del borde del botón")> _
    Public Property TamanyoBorde() As Integer Implements IPluTPVVisualizacion.TamanyoBorde
        Get
            Return Me.mTamanyoBorde
        End Get
        Set(ByVal value As Integer)
            Me.mTamanyoBorde = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    '''   Especifica el valor lógico de si tiene o no borde
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Mireto"), _
         Description("Con o sin borde"), _
         Bindable(True, BindingDirection.OneWay)> _
    Public Property Borde() As Boolean

        Get
            ' Any thickness above zero reads as True. Setting True always stores 1, so a 3 px
            ' border becomes 1 px, and setting False stores 0.
            Return (mTamanyoBorde > 0)
        End Get
        Set(ByVal value As Boolean)
            mTamanyoBorde = If(value, 1, 0)
            Me.Refresh()
        End Set
    End Property

    <Category("Mireto"), _
    Description("Imagen del PLU")> _
    Public Property Imagen() As Image Implements IPluTPVVisualizacion.Imagen

        Get
            Return Me.mImagen
        End Get
        Set(ByVal Value As Image)

            ' The previous image is disposed unless the same instance is assigned again. Assigning
            ' Nothing clears the image without repainting.
            If Me.mImagen IsNot Nothing AndAlso Me.mImagen IsNot Value Then

                Me.mImagen.Dispose()
                Me.mImagen = Nothing
            End If

            If Value IsNot Nothing Then
                Me.mImagen = Value
                Me.Refresh()
            End If

        End Set
    End Property

    <Category("Mireto"), _
    Description("Ruta de la imagen del PLU"), _
    Bindable(True, BindingDirection.OneWay)> _
    Public Property RutaImagen() As String Implements IPluTPVVisualizacion.RutaImagen

        Get
            Return mRutaImagen
        End Get
        Set(ByVal Value As String)

            ' The new image is loaded before the old one is disposed. The old image is disposed
            ' and replaced even when the same path is assigned again.
            Dim imgNueva As Image = zClsGraf.bCargarImagen(Value)
            If mImagen IsNot Nothing Then mImagen.Dispose()
            mImagen = imgNueva
            mRutaImagen = Value
            Me.Refresh()

        End Set
    End Property

    ''' <summary>
    ''' Recupera o establece el icono por defecto. Se mostrará cuando no se especifica una imagen.
    ''' </summary>
    <Category("Mireto"), _
         Description("Icono por defecto. Se mostrará cuando no se especifica una imagen.")> _
    Public Property ImagenDefault() As Image
        Get
            Return Me.mImagenDefault
        End Get
        Set(ByVal value As Image)
            Me.mImagenDefault = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property



    Public Property drDatos As DataRow Implements IPluTPVVisualizacion.drDatos
        Get
            Return _drDatos
        End Get
        Set(ByVal value As DataRow)
            _drDatos = value
        End Set
    End Property

    Public Property SoyBoton As Boolean Implements IPluTPVVisualizacion.SoyBoton
        Get
            Return _SoyBoton
        End Get
        Set(ByVal value As Boolean)
            _SoyBoton = value
        End Set
    End Property

#Region "Métodos"

    '---------------------------------------------------------------------------
    ' Al apretar el botón, cambiamos el valor del pulsado y lo repintamos
    '---------------------------------------------------------------------------
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The base call comes first, so MouseDown subscribers run before the pressed look is
        ' painted.
        MyBase.OnMouseDown(e)
        Me.mPulsado = True
        Me.Refresh()
    End Sub

    '---------------------------------------------------------------------------
    ' Al soltar el botón, lo contario que el onMouseDown.
    '---------------------------------------------------------------------------
    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The flag is cleared and the control repainted before the base call, so MouseUp
        ' subscribers already see the released look.
        Me.mPulsado = False
        Me.Refresh()
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        ' The pressed flag is also cleared here, so the button is drawn released before any Click
        ' handler runs.
        Me.mPulsado = False
        Me.Refresh()
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
        MyBase.OnFontChanged(e)
        '---------------------------------------------------------------------------
        ' Cuando cambiamos la fuente inicializamos el subtítulo
        '---------------------------------------------------------------------------
        If Me.mFuenteSubtitulo IsNot Nothing Then Me.mFuenteSubtitulo.Dispose()
        ' The subtitle font follows the main font at 75%, with the same family and style; for
        ' example, 20 pt gives 15 pt.
        Me.mFuenteSubtitulo = New Font(Font.FontFamily, _
                                    CSng(0.75 * Me.Font.SizeInPoints), _
                                    Font.Style)
    End Sub

    '-------------------------------------------------------------------------------------------------
    ' Sobrescribimos el Pintado del control
    '-------------------------------------------------------------------------------------------------

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)

        MyBase.OnPaint(e)
        Dim grafico As Graphics = e.Graphics

        grafico.SmoothingMode = SmoothingMode.None 'para que se vea cuadrado

        Dim cfSubtitulo As New StringFormat

        Dim colorFondoReal = Me.mColorBoton

        'Si el boton se esta pulsando
        If Me.mPulsado AndAlso Me.mPctReduccionPulsado > 0 Then

            ' The pressed look scales the drawing and offsets it. With 10%, porcensize is 0.9 and
            ' distancia is 0.05, so on a 180 px wide control the offset is 9 px. Every later
            ' drawing call inherits this transform.
            Dim porcensize As Single = (100 - Me.mPctReduccionPulsado) / 100
            grafico.ScaleTransform(porcensize, porcensize)

            Dim distancia As Single = (1 - porcensize) / 2

            grafico.TranslateTransform(Me.ClientSize.Width * distancia, Me.ClientSize.Height * distancia)

        End If

        ' The rounded path built from the full client rectangle serves twice: first as the clip
        ' for everything drawn afterwards, then as the shape of the filled background.
        Dim rcTotal As Rectangle = New Rectangle(0, 0, ClientSize.Width, ClientSize.Height)
        Dim path As GraphicsPath = UtilGraficos.damePath(rcTotal, mRadioEsquinas)
        Using rgnClip As New Region(path)
            grafico.Clip = rgnClip
        End Using

        Using brushFondo As New SolidBrush(colorFondoReal)
            grafico.FillPath(brushFondo, path)
        End Using

        ' Once the clip and fill are done, this path is no longer needed. The border later builds
        ' its own inset path.
        path.Dispose()

        '-------------------------------------------------------------
        ' Calculamos las dimensiones del subtítulo si es que hay
        '-------------------------------------------------------------
        Dim rcSubtit As Rectangle = System.Drawing.Rectangle.Empty

        If Not String.IsNullOrEmpty(Me.mSubtitulo) Then

            ' The subtitle band sits at the bottom, spans the full width and is twice the subtitle
            ' font height. Without a subtitle, rcSubtit stays empty with height 0, so the image
            ' area covers the whole control.
            Dim altoSubtit = mFuenteSubtitulo.Height * 2
            rcSubtit = New Rectangle(rcTotal.X, rcTotal.Bottom - altoSubtit, rcTotal.Width, altoSubtit)

        End If

        '---------------------------------------------------------------------
        ' Calculamos el rectángulo donde pintar la imagen
        '---------------------------------------------------------------------
        Dim rcImagen As Rectangle = New Rectangle(rcTotal.X, rcTotal.Y, _
                                                  rcTotal.Width, rcTotal.Height - rcSubtit.Height)

        ' ImagenDefault is used only when no image is set, and nothing is drawn when both are
        ' Nothing.
        Dim imagenDibujar As Image = If(Me.mImagen, Me.mImagenDefault)
        If imagenDibujar IsNot Nothing Then
            Dim rcImg As New Rectangle(rcImagen.X, rcImagen.Y, rcImagen.Width, rcImagen.Height)
            If Me._SoyBoton Then
                ' The starting size is taken from the image itself, but the centering below is
                ' still measured against the full image area.
                rcImg = New Rectangle(rcImagen.X, rcImagen.Y, imagenDibujar.Width, imagenDibujar.Height)
            End If


            ' The image is scaled to cover the box. When the image is relatively wider, the height
            ' is kept and the width grows; otherwise the width is kept and the height grows. For
            ' example, with a 180x196 box and a 200x100 image, 2 > 0.92, so the width becomes
            ' 200*196/100 = 392 and X becomes -(392-180)/2 = -106. The overflow is split evenly on
            ' both sides and falls outside the rounded clip.
            Dim ratioImagen = imagenDibujar.Width / imagenDibujar.Height
            Dim ratioRC = rcImg.Width / rcImg.Height

            ' Ajustamos el tamaño de rcImg al aspect natural de la imagen
            If ratioImagen > ratioRC Then
                rcImg.Height = rcImg.Height
                rcImg.Width = CInt(imagenDibujar.Width * rcImg.Height / imagenDibujar.Height)
            Else
                rcImg.Width = rcImg.Width
                rcImg.Height = CInt(imagenDibujar.Height * rcImg.Width / imagenDibujar.Width)
            End If
            rcImg.X -= CInt((rcImg.Width - rcImagen.Width) / 2)
            rcImg.Y -= CInt((rcImg.Height - rcImagen.Height) / 2)

            rcImg.Width += 2
            rcImg.Height += 2

            grafico.DrawImage(imagenDibujar, rcImg)
        End If

        '-----------------------------------------------------------
        ' Calculamos las dimensiones del precio
        '-----------------------------------------------------------
        Dim rcPrecio As Rectangle = System.Drawing.Rectangle.Empty
        If mPrecio.Length > 0 Then
            'Calculamos las dimensiones
            Dim sPrecio As Size = grafico.MeasureString("XXX.XX €", mPrecioFont).ToSize
            rcPrecio = New Rectangle(rcImagen.Right - sPrecio.Width, rcImagen.Bottom - sPrecio.Height + 1, sPrecio.Width, sPrecio.Height)

            'Establecemos el gradiente y pintamos el PluTactil
            Using brushPrecio As New Drawing2D.LinearGradientBrush(rcPrecio, _
                                                            Color.FromArgb(255, mBackColorPrecio), Color.FromArgb(96, mBackColorPrecio), 135.0!)
                ' The gradient runs from opaque mBackColorPrecio to alpha 96 at 135 degrees.
                ' mBackColorPrecio is white normally and red while the warning is shown.
                grafico.FillRectangle(brushPrecio, rcPrecio)
            End Using

            'Pintamos el precio
            cfSubtitulo.Alignment = StringAlignment.Far
            ' The price text is right-aligned and vertically centered inside the tag.
            cfSubtitulo.LineAlignment = StringAlignment.Center

            Using brushPrecioTexto As New SolidBrush(mForeColorPrecio)
                grafico.DrawString(mPrecio, mPrecioFont, brushPrecioTexto, rcPrecio, cfSubtitulo)
            End Using


        End If

        If Not String.IsNullOrEmpty(Me.mTexto1) OrElse _
           Not String.IsNullOrEmpty(Me.mTexto2) OrElse _
           Not String.IsNullOrEmpty(Me.mTexto3) Then

            ' The text area is the image area minus the tag height, which is 0 when there is no
            ' price. It is then shrunk by half the corner radius, so a radius of 16 takes 8 px off
            ' each side.
            Dim rcTexto As Rectangle = New Rectangle(rcImagen.X, rcImagen.Y, rcImagen.Width, rcImagen.Height - rcPrecio.Height)
            rcTexto.Inflate(-Me.mRadioEsquinas \ 2, -Me.mRadioEsquinas \ 2)

            Dim brushTexto As New SolidBrush(Me.ForeColor)

            'primera linea
            cfSubtitulo.Alignment = StringAlignment.Center
            ' All three lines share one rectangle and differ only in vertical alignment: top,
            ' center and bottom. Long lines can therefore overlap each other.
            cfSubtitulo.LineAlignment = StringAlignment.Near
            grafico.DrawString(Me.mTexto1, Me.Font, brushTexto, rcTexto, cfSubtitulo)

            'segunda linea
            cfSubtitulo.LineAlignment = StringAlignment.Center
            grafico.DrawString(Me.mTexto2, Me.Font, brushTexto, rcTexto, cfSubtitulo)

            'tercera linea
            cfSubtitulo.LineAlignment = StringAlignment.Far
            grafico.DrawString(Me.mTexto3, Me.Font, brushTexto, rcTexto, cfSubtitulo)

            brushTexto.Dispose()

        End If

        '---------------------------------------------------------------------
        ' Pintamos el subtitulo
        '---------------------------------------------------------------------

        If Not String.IsNullOrEmpty(Me.mSubtitulo) Then
            Using brushBanda As New SolidBrush(Color.White)
                grafico.FillRectangle(brushBanda, rcSubtit)
            End Using

            ' A fresh StringFormat is created for the subtitle, with the earlier one disposed
            ' first. The Dispose at the end of the method then releases this new one.
            cfSubtitulo.Dispose()
            cfSubtitulo = New StringFormat()
            cfSubtitulo.Alignment = StringAlignment.Center
            cfSubtitulo.LineAlignment = StringAlignment.Center
            Using brushSubtitulo As New SolidBrush(mColorSubtitulo)
                grafico.DrawString(Me.mSubtitulo, mFuenteSubtitulo, brushSubtitulo, rcSubtit, cfSubtitulo)
            End Using
        End If

        '-------------------------------------------------------------------------------------------------
        ' Si se está pulsando, aclararlo.
        '-------------------------------------------------------------------------------------------------
        If Me.mPulsado Then
            ' The pressed wash is half-transparent white (alpha 128) over the whole client
            ' rectangle. It is drawn after everything except the border, so the border keeps its
            ' color.
            Using brushPulsado As New SolidBrush(Color.FromArgb(128, Color.White))
                grafico.FillRectangle(brushPulsado, rcTotal)
            End Using
        End If

        '-------------------------------------------------------------------------------------------------
        ' Pintamos el borde del boton
        '-------------------------------------------------------------------------------------------------
        If Me.mTamanyoBorde > 0 Then
            ' The border path is inset by half the pen width because a pen strokes centered on its
            ' path. With thickness 4, the offset is 2 px and the size is reduced by 4, so the
            ' stroke covers exactly the outer 4 px.
            Dim pathBorde As GraphicsPath = UtilGraficos.damePath(New Rectangle(rcTotal.X + CInt(Me.mTamanyoBorde / 2), _
                                                                                rcTotal.Y + CInt(Me.mTamanyoBorde / 2), _
                                                                                rcTotal.Width - Me.mTamanyoBorde, _
                                                                                rcTotal.Height - Me.mTamanyoBorde), _
                                                                   Me.mRadioEsquinas)
            Using penBorde As New Pen(mColorBorde, Me.mTamanyoBorde)
                grafico.DrawPath(penBorde, pathBorde)
            End Using
            pathBorde.Dispose()
        End If

        ' Ya que hemos creado el StringFormat, hay que liberarlo
        ' para no comernos la memoria.
        cfSubtitulo.Dispose()

    End Sub

#End Region


    ''' <summary>
    ''' Base color of the price tag gradient. It is white except while the warning is shown.
    ''' </summary>
    Private mBackColorPrecio As Color = Color.White
    ''' <summary>
    ''' Holds the real price while the warning text replaces it, so the timer tick can put it back.
    ''' </summary>
    Private mPrecioAntesAviso As String = ""
    ''' <summary>
    ''' Replaces the price with "MAX. n" on a red tag for 3 seconds. Afterwards the previous price
    ''' is shown again.
    ''' </summary>
    Public Sub ActivarEfectoErrorPack(unidadesMaximas As Integer)
        Try
            TimerAviso.Interval = 3000
            ' The price is saved only when no warning is running. Repeated calls within the 3 s
            ' therefore keep the original price instead of saving "MAX. n".
            If Not TimerAviso.Enabled Then mPrecioAntesAviso = Me.mPrecio
            ' Switching the timer off and on again restarts the 3000 ms count, so every call
            ' extends the warning. Any exception in the whole sequence is ignored.
            TimerAviso.Enabled = False
            'Mostrar Error
            Me.mPrecio = String.Format("MAX. {0}", unidadesMaximas)
            mBackColorPrecio = Color.Red
            Me.Invalidate()
            TimerAviso.Enabled = True
            ' DoEvents processes pending messages, which lets the invalidated tag repaint before
            ' this method returns.
            Application.DoEvents()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub TimerAviso_Tick(sender As Object, e As EventArgs) Handles TimerAviso.Tick
        ' The timer is stopped on its first tick so it acts as a one-shot. The saved price and the
        ' white tag color then come back on the next repaint.
        TimerAviso.Enabled = False
        Me.mPrecio = mPrecioAntesAviso
        mBackColorPrecio = Color.White
        Me.Invalidate()
    End Sub
End Class
