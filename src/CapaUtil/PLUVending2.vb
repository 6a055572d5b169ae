' A Windows Forms user control that paints a product tile entirely by itself. It draws a subtitle
' strip along the bottom, then either a rounded two-tone gradient button or an image scaled to
' keep its proportions. Over that it draws an optional price box in the lower-right corner, three
' centred text lines and, for the button only, a white gloss overlay. Values arrive through the
' IPluTPVVisualizacion properties or in bulk through EstablecerPropiedadesPLU, are kept in the
' m-prefixed fields and are read back by OnPaint. Mouse handlers toggle a pressed flag that
' shrinks the drawing. ActivarEfectoErrorPack and the TimerAviso tick swap the price for a red
' notice and later restore it.
Imports System.ComponentModel

''' <summary>
''' PLUVending2 es un control cuadrado que puede alojar texto e imágenes
''' </summary>
<DefaultEvent("Click")> _
Partial Public Class PLUVending2
    Inherits UserControl
    Implements IPluTPVVisualizacion

    ''' <summary>
    ''' Shared lower bound of 40x40, applied in the constructor and enforced again by the
    ''' MinimumSize setter.
    ''' </summary>
    Private Shared szMinimaForzada As New Size(40, 40)
    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        Me.FontHeight = 16 'Con 15 el botón de PAGAR quedaba mal
        ' Double buffering with UserPaint lets OnPaint draw the whole surface without flicker.
        ' SupportsTransparentBackColor must be on before BackColor is set to Transparent below, or
        ' that assignment is rejected.
        Me.SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        Me.MinimumSize = szMinimaForzada
        Me.BackColor = Color.Transparent
        mColorBoton = Color.FromArgb(192, 192, 255)

        ' With automatic scaling off, the fixed 16-point bold font set next keeps its size and is
        ' not rescaled by the container.
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.None
        Me.Font = New System.Drawing.Font(Me.Font.FontFamily, 16, FontStyle.Bold)

        ' The subtitle font is 75% of the main font, so 16 points gives 12 points.
        mFuenteSubtitulo = New Font(Me.Font.FontFamily, CSng(0.75 * Me.Font.SizeInPoints), Me.Font.Style)
        ' The price font starts as the same Font instance the control uses.
        mPrecioFont = Me.Font
        mForeColorPrecio = MyBase.ForeColor
        mColorSubtitulo = MyBase.ForeColor

        ' Shadow, border and corner radius are pixel amounts that OnPaint subtracts from the
        ' drawing rectangles.
        mSombraTamanyo = 10
        mTamanyoBorde = 5
        mRadioEsquinas = 20
        mTexto1 = ""
        mTexto2 = ""
        mTexto3 = ""
        mPrecio = ""
        mSubtitulo = ""
        mImagen = Nothing
        mPulsado = False
        mRutaImagen = ""

        ' Default angle, in degrees, for the button's linear gradient.
        mColorGradAngulo = 105

        ' Gloss defaults: half opacity, five button-widths wide, reaching one third of the height,
        ' light entering at 135 degrees.
        mConReflejo = True
        mReflejoOpacidad = 0.5
        mReflejoAncho = 5
        mReflejoAlto = 0.333
        mReflejoAngulo = 135

    End Sub
    ''' <summary>
    ''' Builds a default tile and then copies every display value from another implementation of the
    ''' same interface.
    ''' </summary>
    Public Sub New(iPlu As IPluTPVVisualizacion)
        Me.New()
        EstablecerPropiedadesPLU(iPlu)
    End Sub
    ''' <summary>
    ''' The three text lines, subtitle and price are written straight to the fields, so they trigger
    ''' no repaint of their own. The four OLE colours go through their setters, and each of those
    ''' refreshes. The layout suspension brackets the whole batch of changes.
    ''' </summary>
    Public Sub EstablecerPropiedadesPLU(iPlu As IPluTPVVisualizacion) Implements IPluTPVVisualizacion.EstablecerPropiedadesPLU
        Me.SuspendLayout()
        mTexto1 = iPlu.LinGraf1
        mTexto2 = iPlu.LinGraf2
        mTexto3 = iPlu.LinGraf3

        'Establecemos las propiedades que son Bindable en Visual Studio manualmente con los datos recibidos
        ColorLetraPrecioOLE = iPlu.ColorLetraPrecioOLE
        ColorFondoOLE = iPlu.ColorFondoOLE
        ColorLetraOLE = iPlu.ColorLetraOLE
        ColorSubtituloOLE = iPlu.ColorSubtituloOLE

        mSubtitulo = iPlu.Descripcion
        mPrecio = iPlu.Precio
        ' Setting the path loads its image through the Imagen setter, so the loaded picture is
        ' resized and any previous one is disposed.
        RutaImagen = iPlu.RutaImagen
        _drDatos = iPlu.drDatos
        ' The interface's own image is used only when there is no path, so a file path always
        ' takes priority over a supplied image.
        If RutaImagen.Length = 0 Then Imagen = iPlu.Imagen
        Me.ResumeLayout()
    End Sub
    ''' <summary>
    ''' Replaces all three lines and repaints once, with no comparison. The LinGraf setters, by
    ''' contrast, repaint only when the value changes.
    ''' </summary>
    Public Sub SetTextos(Texto1 As String, Texto2 As String, Texto3 As String)
        mTexto1 = Texto1
        mTexto2 = Texto2
        mTexto3 = Texto3
        Me.Refresh()
    End Sub
    <Category("Mireto")> _
    <Description("Fuente del precio")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property FontPrecio() As Font
        Get
            Return mPrecioFont
        End Get
        Set(ByVal value As Font)
            ' Only the reference is stored. OnPaint measures a fixed template string with this
            ' font to size the price box.
            mPrecioFont = value
            Me.Refresh()
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Color de la letra del precio")> _
    Public Property ForeColorPrecio() As Color
        Get
            Return mForeColorPrecio
        End Get
        Set(ByVal value As Color)
            mForeColorPrecio = value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' Each dimension is raised to at least 40, so (30, 60) becomes (40, 60). The base is only
    ''' assigned when the result differs from the current minimum.
    ''' </summary>
    Public Overrides Property MinimumSize() As Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(ByVal value As Size)
            'Forzar un mínimo tamaño para que se vea bien
            value.Height = System.Math.Max(value.Height, szMinimaForzada.Height)
            value.Width = System.Math.Max(value.Width, szMinimaForzada.Width)
            If value <> Me.MinimumSize Then
                MyBase.MinimumSize = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The shadow size repaints immediately only in the designer. At runtime the new value shows on
    ''' the next paint.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Tamaño de la Sombra")> _
    Public Property SombraTamanyo() As Integer
        Get
            Return mSombraTamanyo
        End Get
        Set(ByVal value As Integer)
            mSombraTamanyo = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Grosor del borde del botón")> _
    Public Property BordeTamanyo() As Integer
        Get
            Return mTamanyoBorde
        End Get
        Set(ByVal value As Integer)
            mTamanyoBorde = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property
    ''' <summary>
    ''' This colour is one end of the button gradient. The other end is the same colour lightened
    ''' three times with LightLight.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Color del boton")> _
    Public Property FondoColor() As Color
        Get
            Return mColorBoton
        End Get
        Set(ByVal value As Color)
            If value <> mColorBoton Then
                mColorBoton = value
                If Me.DesignMode Then
                    Me.Refresh()
                End If
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Color de letra del subtítulo")> _
    Public Property ColorSubtitulo() As Color
        Get
            Return mColorSubtitulo
        End Get
        Set(ByVal value As Color)
            If value <> mColorSubtitulo Then
                mColorSubtitulo = value
                If Me.DesignMode Then
                    Me.Refresh()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The angle goes straight to LinearGradientBrush. The inner fill uses this angle plus 180, so
    ''' its shading runs the opposite way to the outer ring.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Ángulo del gradiente del color del botón (0 de derecha a izquierda, 90 de arriba a abajo, etc.)")> _
    Public Property ColorGradienteAngulo() As Single
        Get
            Return mColorGradAngulo
        End Get
        Set(ByVal value As Single)
            mColorGradAngulo = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The outer shape uses this radius. The inner fill, price box and gloss use the radius minus
    ''' the border, so the corners stay concentric.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.")> _
    Public Property RadioEsquinas() As Integer
        Get
            Return mRadioEsquinas
        End Get
        Set(ByVal value As Integer)
            mRadioEsquinas = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Si el botón tiene un reflejo o no")> _
    Public Property Reflejo() As Boolean
        Get
            Return mConReflejo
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
    ''' <summary>
    ''' A negative value is mirrored and then capped at 1, so -0.3 becomes 0.3 and 2 becomes 1.
    ''' </summary>
    <Category("Mireto")> _
    <Description("Opacidad del reflejo: 0 transparente (sin reflejo), 1 opaco total. Por defecto es 0.5.")> _
    Public Property ReflejoOpacidad() As Single
        Get
            Return mReflejoOpacidad
        End Get
        Set(ByVal value As Single)
            value = Math.Max(0, Math.Min(Math.Abs(value), 1))
            If value <> mReflejoOpacidad Then
                mReflejoOpacidad = value
                If Me.DesignMode Then
                    Me.Refresh()
                End If
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Ancho del reflejo del botón, en unidades de ancho del botón (o sea, un 2 significa que el reflejo es el DOBLE de ancho)")> _
    Public Property ReflejoAncho() As Single
        Get
            Return mReflejoAncho
        End Get
        Set(ByVal value As Single)
            mReflejoAncho = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Alto del reflejo del botón. 0.5 es que el reflejo llega hasta la mitad de la altura, 1 llega hasta abajo, etc.")> _
    Public Property ReflejoAlto() As Single
        Get
            Return mReflejoAlto
        End Get
        Set(ByVal value As Single)
            mReflejoAlto = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Ángulo del reflejo (0 la luz entra por la derecha, 90 entra por arriba, etc.)")> _
    Public Property ReflejoAngulo() As Single
        Get
            Return mReflejoAngulo
        End Get
        Set(ByVal value As Single)
            mReflejoAngulo = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Ruta de la imagen")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property RutaImagen() As String Implements IPluTPVVisualizacion.RutaImagen
        Get
            Return mRutaImagen
        End Get
        Set(ByVal value As String)
            ' The loaded image is assigned before the path is stored. The Imagen setter therefore
            ' handles resizing and disposal of the old picture.
            Imagen = zClsGraf.bCargarImagen(value)
            mRutaImagen = value
            Me.Refresh()
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Línea 1 del texto que aparece encima del botón")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property LinGraf1() As String Implements IPluTPVVisualizacion.LinGraf1
        Get
            Return mTexto1
        End Get
        Set(ByVal value As String)
            ' A repaint happens only when the text actually changes.
            If mTexto1 <> value Then
                mTexto1 = value
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Línea 2 del texto que aparece encima del botón")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property LinGraf2() As String Implements IPluTPVVisualizacion.LinGraf2
        Get
            Return mTexto2
        End Get
        Set(ByVal value As String)
            If mTexto2 <> value Then
                mTexto2 = value
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Línea 3 del texto que aparece encima del botón")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property LinGraf3() As String Implements IPluTPVVisualizacion.LinGraf3
        Get
            Return mTexto3
        End Get
        Set(ByVal value As String)
            If mTexto3 <> value Then
                mTexto3 = value
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Subtítulo. Descripción de debajo del PLU.")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property Descripcion() As String Implements IPluTPVVisualizacion.Descripcion
        Get
            Return mSubtitulo
        End Get
        Set(ByVal value As String)
            If mSubtitulo <> value Then
                mSubtitulo = value
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Precio del artículo")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property Precio() As String Implements IPluTPVVisualizacion.Precio
        Get
            Return mPrecio
        End Get
        Set(ByVal value As String)
            If mPrecio <> value Then
                mPrecio = value
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Color fondo del boton")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorFondoOLE() As Integer Implements IPluTPVVisualizacion.ColorFondoOLE
        Get
            ' Converts between the Color field and the OLE integer form expected by the interface.
            Return ColorTranslator.ToOle(mColorBoton)
        End Get
        Set(ByVal value As Integer)
            ' The setter goes through FondoColor, which repaints only in design mode. The explicit
            ' Refresh makes the change visible at runtime too.
            Me.FondoColor = ColorTranslator.FromOle(value)
            Me.Refresh()
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Color Letra")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorLetraOLE() As Integer Implements IPluTPVVisualizacion.ColorLetraOLE
        Get
            ' Maps onto the control's inherited ForeColor, which OnPaint uses for the three main
            ' text lines.
            Return ColorTranslator.ToOle(Me.ForeColor)
        End Get
        Set(ByVal value As Integer)
            Me.ForeColor = ColorTranslator.FromOle(value)
            Me.Refresh()
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Color de la letra del precio")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorLetraPrecioOLE() As Integer Implements IPluTPVVisualizacion.ColorLetraPrecioOLE
        Get
            Return ColorTranslator.ToOle(mForeColorPrecio)
        End Get
        Set(ByVal value As Integer)
            Me.ForeColorPrecio = ColorTranslator.FromOle(value)
            Me.Refresh()
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Color texto subtítulo")> _
    <Bindable(True, BindingDirection.OneWay)> _
    Public Property ColorSubtituloOLE() As Integer Implements IPluTPVVisualizacion.ColorSubtituloOLE
        Get
            Return ColorTranslator.ToOle(mColorSubtitulo)
        End Get
        Set(ByVal value As Integer)
            Me.ColorSubtitulo = ColorTranslator.FromOle(value)
            Me.Refresh()
        End Set
    End Property
    <Category("Mireto")> _
    <Description("Imagen del PLU")> _
    Public Property Imagen() As Image Implements IPluTPVVisualizacion.Imagen
        Get
            Return mImagen
        End Get
        Set(ByVal value As Image)
            ' A previous image is disposed only when a different object is being assigned.
            ' Assigning Nothing disposes the old image and does not repaint.
            If mImagen IsNot Nothing AndAlso mImagen IsNot value Then
                mImagen.Dispose()
                mImagen = Nothing
            End If
            If value IsNot Nothing Then
                ' A resized copy is stored, not the caller's image. Its width is the control's
                ' current width and its height keeps the image's ratio. For example, a 200x100
                ' image on a 120-wide control becomes 120x60. Later control resizes do not
                ' resample it, but OnPaint still fits it to the drawing area.
                Dim SimgSize As Size = Me.Size
                Dim lRelacion As Double = CSng(value.Size.Height / value.Size.Width)
                SimgSize.Height = CInt(SimgSize.Width * lRelacion)
                Dim btmResized As Bitmap = New Bitmap(value, SimgSize)
                mImagen = btmResized
                Me.Refresh()
            End If
        End Set
    End Property

    Private mImagen As Image

    Private mPulsado As Boolean
    Private mFuenteSubtitulo As Font
    Private mPrecioFont As Font
    Private mForeColorPrecio As Color
    Private mSombraTamanyo As Integer
    Private mTamanyoBorde As Integer
    Private mColorBoton As Color
    Private mColorSubtitulo As Color
    Private mColorGradAngulo As Single
    Private mRadioEsquinas As Integer
    Private mConReflejo As Boolean
    Private mReflejoOpacidad As Single
    Private mReflejoAncho As Single
    Private mReflejoAlto As Single
    Private mReflejoAngulo As Single
    Private mRutaImagen As String

    Private mTexto1 As String
    Private mTexto2 As String
    Private mTexto3 As String
    Private mSubtitulo As String
    Private mPrecio As String


    ''' <summary>
    ''' Held only for callers. Nothing in the painting reads this row.
    ''' </summary>
    Private _drDatos As DataRow

    Public Property drDatos As DataRow Implements IPluTPVVisualizacion.drDatos
        Get
            Return _drDatos
        End Get
        Set(ByVal value As DataRow)
            _drDatos = value
        End Set
    End Property


    Private _TamanyoBorde As Integer

    ''' <summary>
    ''' Stores a value only. The border OnPaint draws comes from BordeTamanyo, which is a separate
    ''' field.
    ''' </summary>
    Public Property TamanyoBorde As Integer Implements IPluTPVVisualizacion.TamanyoBorde
        Get
            Return _TamanyoBorde
        End Get
        Set(ByVal value As Integer)
            _TamanyoBorde = value
        End Set
    End Property


    Private _ColorBordeOLE As Integer

    Public Property ColorBordeOLE As Integer Implements IPluTPVVisualizacion.ColorBordeOLE
        Get
            Return _ColorBordeOLE
        End Get
        Set(ByVal value As Integer)
            _ColorBordeOLE = value
        End Set
    End Property


    Private _SoyBoton As Boolean

    ''' <summary>
    ''' Stored for the interface. No code here reads it.
    ''' </summary>
    Public Property SoyBoton As Boolean Implements IPluTPVVisualizacion.SoyBoton
        Get
            Return _SoyBoton
        End Get
        Set(ByVal value As Boolean)
            _SoyBoton = value
        End Set
    End Property

    ''' <summary>
    ''' Refresh, rather than Invalidate, paints the pressed look immediately, while the button is
    ''' still held.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        mPulsado = True
        Me.Refresh()
    End Sub
    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        ' The flag is cleared and the tile repainted before MouseUp handlers run, so they see the
        ' unpressed state.
        mPulsado = False
        Me.Refresh()
        MyBase.OnMouseUp(e)
    End Sub
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        mPulsado = False
        Me.Refresh()
        MyBase.OnClick(e)
    End Sub
    ''' <summary>
    ''' The subtitle font is rebuilt at 75% of the new font. The previous one is disposed only after
    ''' the replacement is in place.
    ''' </summary>
    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)

        'Si cambia la fuente del PLUVending2, debemos cambiar también la del subtítulo, para que sea la más adecuada
        Dim fuenteAnterior As Font = mFuenteSubtitulo
        mFuenteSubtitulo = New Font(Me.Font.FontFamily, CSng(0.75 * Me.Font.SizeInPoints), Me.Font.Style)
        If fuenteAnterior IsNot Nothing Then fuenteAnterior.Dispose()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        Dim g As Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim rect As Rectangle
        Dim rectModificado As Rectangle

        Dim path As New Drawing2D.GraphicsPath
        Dim pathRedondeado As New Drawing2D.GraphicsPath
        Dim frmt As New StringFormat()

        'Rectangle del control (ancho y alto libre según el control)
        Dim rectBase As New Rectangle(0, 0, Me.ClientSize.Width, Me.ClientSize.Height)

        'Distinetas zonas del botón
        'Texto transformar

        If mPulsado Then
            g.ScaleTransform(0.9F, 0.9F)
            g.TranslateTransform(CSng(Me.ClientSize.Width * 0.05), CSng(Me.ClientSize.Height * 0.00))
        End If

        ' The subtitle strip is two lines of the subtitle font tall. It spans the full width and
        ' is centred both ways.
        Dim Hsub As Integer = mFuenteSubtitulo.Height * 2
        rect = New Rectangle(rectBase.X, rectBase.Bottom - Hsub, rectBase.Width, Hsub)
        frmt.Alignment = StringAlignment.Center
        frmt.LineAlignment = StringAlignment.Center
        Using brSub As New SolidBrush(mColorSubtitulo)
            g.DrawString(mSubtitulo, mFuenteSubtitulo, brSub, rect, frmt)
        End Using

        ' The button area ends above the strip but overlaps it by half the shadow. For example,
        ' height 150, strip 40 and shadow 10 give a height of 150 - 35 = 115.
        rectBase.Height = rectBase.Height - (Hsub - mSombraTamanyo \ 2)

        If mImagen Is Nothing Then
            ' Shadow for the plain button: a path gradient over the full rounded area, from a dark
            ' silver centre to fully transparent gray at the edge.
            path.Dispose()
            path = UtilGraficos.damePath(rectBase, mRadioEsquinas)
            Using brPath As New Drawing2D.PathGradientBrush(path)
                brPath.CenterColor = ControlPaint.DarkDark(Color.Silver)
                brPath.SurroundColors = New Color() {Color.FromArgb(0, Color.Gray)}
                g.FillPath(brPath, path)
            End Using
        End If
        'Rectángulo para sombra
        rectBase.Height = rectBase.Height - mSombraTamanyo 'Para dejar hueco para la sombra
        rectBase.Width = rectBase.Width - mSombraTamanyo

        rectModificado = rectBase
        ' This inset rectangle is the image area. In the button branch it is recomputed.
        rectModificado.Inflate(-mTamanyoBorde, -mTamanyoBorde)

        If mImagen Is Nothing Then
            ' Botón bonito
            rectModificado = New Rectangle(rectBase.Location, rectBase.Size)
            pathRedondeado.Dispose()
            pathRedondeado = UtilGraficos.damePath(rectModificado, mRadioEsquinas)
            Dim c1 As Color = mColorBoton
            Dim c2 As Color = ControlPaint.LightLight(ControlPaint.LightLight(ControlPaint.LightLight(mColorBoton)))

            Using br As New Drawing2D.LinearGradientBrush(rectModificado, c1, c2, mColorGradAngulo)
                g.FillPath(br, pathRedondeado)
            End Using
            rectModificado.Inflate(-mTamanyoBorde, -mTamanyoBorde)
            pathRedondeado.Dispose()
            pathRedondeado = UtilGraficos.damePath(rectModificado, mRadioEsquinas - mTamanyoBorde)
            'Fondo rectModificado
            Using br As New Drawing2D.LinearGradientBrush(rectModificado, c1, c2, mColorGradAngulo + 180)
                g.FillPath(br, pathRedondeado)
            End Using
        Else
            rect = New Rectangle(rectModificado.Location, rectModificado.Size)

            'Metodo manual para mantener proporciones
            'Proporcion de la imagen
            Dim imgSize As Size = Imagen.Size
            Dim DividendoProporcion As Double
            DividendoProporcion = CDbl(imgSize.Height) / CDbl(imgSize.Width)
            'Si el rectangulo normal tiene mas proporcion que la imagen
            If rect.Width * DividendoProporcion > rect.Height Then
                rect.Width = CInt(rect.Height / DividendoProporcion)
            Else
                rect.Height = CInt(rect.Width * DividendoProporcion)
            End If

            rect.Y = rect.Y + CInt((rectModificado.Height - rect.Height) / 2)
            rect.X = rect.X + CInt((rectModificado.Width - rect.Width) / 2)
            g.DrawImage(mImagen, rect)
        End If

        ' Stays 0 when there is no price, so the text area below then keeps its full height.
        Dim altoPrecio As Integer = 0
        'rectangulo
        If mPrecio.Length > 0 Then
            'El rectangulo del precio debe ser pequeño...
            ' Calculamos el tamaño mínimo
            Dim tamanyoPrecio As Size = g.MeasureString("XXX.XX €", mPrecioFont).ToSize()

            ' The horizontal offset term is multiplied by zero, so the box sits flush with the
            ' right edge of the inset area and half a border above its bottom.
            rect = New Rectangle(rectModificado.Right - tamanyoPrecio.Width - 0 * (mRadioEsquinas - BordeTamanyo) \ 2, rectModificado.Bottom - tamanyoPrecio.Height - BordeTamanyo \ 2, tamanyoPrecio.Width, tamanyoPrecio.Height + 1)
            altoPrecio = rect.Height
            path.Dispose()

            ' The plain button gets two rounded corner values on its price box. Over an image the
            ' box is one pixel taller and has a single rounded corner value.
            If mImagen Is Nothing Then
                path = UtilGraficos.damePath(rect, 0, mRadioEsquinas - mTamanyoBorde, 0, mRadioEsquinas - mTamanyoBorde)
            Else
                rect.Height = rect.Height + 1
                path = UtilGraficos.damePath(rect, 0, mRadioEsquinas - mTamanyoBorde, 0, 0)

            End If

            ' Runs from an opaque to a mostly transparent version of the price background at 135
            ' degrees. That background is white normally and red during the pack warning.
            Using br As New Drawing2D.LinearGradientBrush(rect, Color.FromArgb(255, mBackColorPrecio), Color.FromArgb(96, mBackColorPrecio), 135)
                g.FillPath(br, path)
            End Using

            ' The price is right-aligned and vertically centred in its box.
            frmt.Alignment = StringAlignment.Far
            frmt.LineAlignment = StringAlignment.Center

            Using brPrecio As New SolidBrush(mForeColorPrecio)
                g.DrawString(mPrecio, mPrecioFont, brPrecio, rect, frmt)
            End Using

        End If

        ' The text area is the inset rectangle shrunk by half the radius on every side, so radius
        ' 20 takes off 10 pixels per side. The price box height is then removed from the bottom.
        Dim rectModificadoFloat As New RectangleF(New PointF(rectModificado.Location.X, rectModificado.Y), New SizeF(rectModificado.Size))
        rectModificadoFloat.Inflate(-mRadioEsquinas \ 2, -mRadioEsquinas \ 2)
        rectModificadoFloat.Height = rectModificadoFloat.Height - altoPrecio

        Dim br1 As Brush = New SolidBrush(Me.ForeColor) 'Color primer plano
        frmt.Alignment = StringAlignment.Center

        ' All three lines share one rectangle and differ only in vertical alignment (top, centre,
        ' bottom), so long lines can overlap.
        frmt.LineAlignment = StringAlignment.Near
        g.DrawString(mTexto1, Font, br1, rectModificadoFloat, frmt)
        frmt.LineAlignment = StringAlignment.Center
        g.DrawString(mTexto2, Font, br1, rectModificadoFloat, frmt)
        frmt.LineAlignment = StringAlignment.Far
        g.DrawString(mTexto3, Font, br1, rectModificadoFloat, frmt)
        br1.Dispose()

        ' The gloss is drawn only on the gradient button, never over an image.
        If Me.mConReflejo AndAlso mImagen Is Nothing Then
            path.Dispose()
            path = UtilGraficos.damePathReflejoBueno(rectModificado, mRadioEsquinas - mTamanyoBorde, mReflejoAlto, mReflejoAncho, 2)

            ' Raising the opacity to the fourth power makes one gradient end much fainter. At 0.5
            ' the alpha values are floor(255*0.0625) = 15 and floor(127.5) = 127.
            Dim bco As Integer = CInt(Math.Floor(255 * (mReflejoOpacidad ^ 4)))
            Dim bcn As Integer = CInt(Math.Floor(255 * mReflejoOpacidad))
            Using brp As New Drawing2D.LinearGradientBrush(rectModificado, Color.FromArgb(bco, Color.White), Color.FromArgb(bcn, Color.White), mReflejoAngulo)
                g.FillPath(brp, path)
            End Using
        End If

        ' Each earlier reassignment of path disposed the previous object first, so only the
        ' current objects are left to dispose here.
        frmt.Dispose()
        pathRedondeado.Dispose()
        path.Dispose()

    End Sub


    ''' <summary>
    ''' Background of the price box. The warning turns it red and the timer tick sets it back to
    ''' white.
    ''' </summary>
    Dim mBackColorPrecio As Color = Color.White
    ''' <summary>
    ''' The price text to restore when the warning ends.
    ''' </summary>
    Dim mPrecioAntesAviso As String = ""
    ''' <summary>
    ''' Shows the maximum pack units in the price box for three seconds. For 6 units the price reads
    ''' "MAX. 6" on red. Any exception is swallowed.
    ''' </summary>
    Public Sub ActivarEfectoErrorPack(unidadesMaximas As Integer)
        Try
            'Activamos el efecto de error poniendo el texto rojo y tal vez añadiendo información de las unidades máximas.
            'Desactivamos el timer para que tampoco salte mientras establecemos las cosas
            Me.TimerAviso.Interval = 3000

            ' The real price is saved only when no warning is running. A repeated call within the
            ' three seconds therefore keeps the original price instead of saving the "MAX." text.
            If Not Me.TimerAviso.Enabled Then Me.mPrecioAntesAviso = Me.mPrecio
            ' Disabling and then re-enabling the timer restarts the three-second countdown on
            ' every call.
            Me.TimerAviso.Enabled = False
            'Establecemos la propiedad fondo según las unidades máximas de los packs
            Me.mPrecio = String.Format("MAX. {0}", unidadesMaximas)

            'Cambiamos el color del fondo
            Me.mBackColorPrecio = Color.Red
            'Y repintamos
            Me.Invalidate()
            'Volvemos a establecer el timer para que en 3 segundos vuelva a poner el texto original y quite el aviso
            Me.TimerAviso.Enabled = True
            ' Pumps pending messages so the invalidated tile is repainted right away.
            Application.DoEvents()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Acts once per warning: the timer is switched off, then the saved price and the white
    ''' background come back. Invalidate is needed because the fields are written directly, skipping
    ''' the Precio setter's Refresh.
    ''' </summary>
    Private Sub TimerAviso_Tick(sender As System.Object, e As System.EventArgs) Handles TimerAviso.Tick
        Me.TimerAviso.Enabled = False

        'Procedemos a restaurar el texto y el color del BG del precio anterior.
        Me.mPrecio = Me.mPrecioAntesAviso
        Me.mBackColorPrecio = Color.White
        Me.Invalidate()
    End Sub
End Class
