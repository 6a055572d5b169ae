Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Botón que muestra un texto y una imagen, y que se podrá decidir qué estilo de borde tendrá.
''' </summary>
''' <remarks></remarks>
<DefaultEvent("Click")>
Public Class BotonTextoImagen
    Inherits Control

    ''' <summary>
    ''' Fixed palette for the defaults further down. Only the Dark and 100 entries are read, by
    ''' mColorBotonPulsado and mColorBoton.
    ''' </summary>
    Private ReadOnly ColorBotonOnePrimaryDark As Color = ColorTranslator.FromHtml("#ffb801")
    Private ReadOnly ColorBotonOnePrimary100 As Color = ColorTranslator.FromHtml("#ffd233")
    Private ReadOnly ColorBotonOnePrimary40 As Color = ColorTranslator.FromHtml("#fdf5db")

    ''' <summary>
    ''' Sets up a double-buffered, fully owner-drawn control. The 60×60 size set here replaces the
    ''' size set by InitializeComponent.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Size = New Size(60, 60)
        FontHeight = 16
        ' With AllPaintingInWmPaint and UserPaint, all drawing happens in OnPaint into an
        ' off-screen buffer. This avoids flicker when Refresh runs on every mouse press and
        ' release.
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        ' Must come before the BackColor assignment. Control rejects a transparent BackColor with
        ' ArgumentException unless this style is on.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent

        ' Starts the path as empty text rather than Nothing, so RutaImagen only returns Nothing if
        ' a caller sets it so.
        mRutaImagen = ""
        Text = ""
    End Sub

    ''' <summary>
    ''' The TipoBoton setter keeps this within 1..3. OnPaint relies on that, so RectBoton is always
    ''' assigned.
    ''' </summary>
    Private mTipoBoton As Integer = 3
    Private mPulsado As Boolean = False
    ''' <summary>
    ''' Reads the ReadOnly colour fields above. VB runs instance field initializers in declaration
    ''' order, so if those declarations moved below this line, this would read Color.Empty.
    ''' </summary>
    Private mColorBoton As Color = ColorBotonOnePrimary100
    Private mColorBotonPulsado As Color = ColorBotonOnePrimaryDark
    Private mColorGradAngulo As Single = 90
    Private mRadioEsquinas As Integer = 5
    Private mImagen As Image
    Private mRutaImagen As String
    Private mImagenDefault As Image
    Private mSizeMode As PictureBoxSizeMode = PictureBoxSizeMode.Zoom
    Private mImagenEscala As Single = 1
    Private mConReflejo As Boolean = True
    Private mReflejoOpacidad As Single = 0.333!
    Private mReflejoAncho As Single = 4
    Private mReflejoAlto As Single = 0.333!
    Private mReflejoAngulo As Single = 135
    Private mSombraTexto As Boolean = True
    Private mBorde As Boolean = True
    Private mColorBorde As Color = Color.Black

    ''' <summary>
    ''' Tipo de botón: 1 normal (sombreado), 
    ''' 2 = plano, 3 = sólido (sin gradiente).
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Tipo de botón (1, 2 ó 3)")>
    Public Property TipoBoton() As Integer
        Get
            Return mTipoBoton
        End Get
        Set(ByVal value As Integer)
            ' Clamps out-of-range values instead of rejecting them: 0 becomes 1, 7 becomes 3.
            value = Math.Min(3, Math.Max(1, value))
            If value <> mTipoBoton Then
                mTipoBoton = value
                ' At runtime no repaint is requested here, so the new style shows on the next
                ' paint of the control.
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Si el botón está pulsado o no
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Si el botón está pulsado o no")>
    Public Property Pulsado() As Boolean
        Get
            Return mPulsado
        End Get
        Set(ByVal value As Boolean)
            If value <> mPulsado Then
                mPulsado = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Color OLE del texto del botón
    ''' </summary>
    ''' <value>Color OLE.</value>
    ''' <returns>Color OLE.</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("ForeColor OLE del botón.")>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Overloads Property ForeColorOle As Integer
        Get
            ' OLE form of the colour, for binding to an Integer column. The OLE value has no alpha
            ' channel, so a partly transparent ForeColor comes back opaque.
            Return ColorTranslator.ToOle(ForeColor)
        End Get
        Set(ByVal value As Integer)
            ForeColor = ColorTranslator.FromOle(value)
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Color del botón
    ''' </summary>
    ''' <value>Color</value>
    ''' <returns>Color</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Color del botón")>
    Public Overloads Property ColorBoton() As Color
        Get
            Return mColorBoton
        End Get
        Set(ByVal value As Color)
            If value <> mColorBoton Then
                mColorBoton = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Color OLE del botón.
    ''' </summary>
    ''' <value>Color OLE.</value>
    ''' <returns>Color OLE.</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Color OLE del botón.")>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Property ColorBotonOle As Integer
        Get
            Return ColorTranslator.ToOle(mColorBoton)
        End Get
        Set(ByVal value As Integer)
            ' Skips the change check that ColorBoton makes and always invalidates, so a value
            ' pushed by data binding also repaints at runtime.
            mColorBoton = ColorTranslator.FromOle(value)
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Color del botón cuando está pulsado
    ''' </summary>
    ''' <value>Color</value>
    ''' <returns>Color</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Color del botón cuando está pulsado")>
    Public Property ColorBotonPulsado() As Color
        Get
            Return mColorBotonPulsado
        End Get
        Set(ByVal value As Color)
            If value <> mColorBotonPulsado Then
                ' No repaint is requested. This colour is only used while mPulsado is True, and
                ' the mouse handlers repaint then.
                mColorBotonPulsado = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Color OLE del botón cuando está pulsado. ( Usar en enlace a datos ColorBotonPulsado no funciona.)
    ''' </summary>
    ''' <value>Color OLE.</value>
    ''' <returns>Color OLE.</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Color OLE del botón cuando está pulsado.")>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Property ColorBotonPulsadoOle As Integer
        Get
            Return ColorTranslator.ToOle(mColorBotonPulsado)
        End Get
        Set(ByVal value As Integer)
            ' As with ColorBotonOle, this always invalidates so bound values show at runtime.
            mColorBotonPulsado = ColorTranslator.FromOle(value)
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Texto del botón
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            ' Unlike most setters here, this invalidates at runtime too, so bound text updates on
            ' screen.
            MyBase.Text = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Ángulo del gradiente del color del botón (0 de derecha a izquierda, 90 de arriba a abajo, etc.)
    ''' </summary>
    ''' <value>Single</value>
    ''' <returns>Single</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Ángulo del gradiente del color del botón (0 de derecha a izquierda, 90 de arriba a abajo, etc.)")>
    Public Property ColorGradienteAngulo() As Single
        Get
            Return mColorGradAngulo
        End Get
        Set(ByVal value As Single)
            ' Degrees, passed unchanged to the LinearGradientBrush of types 1 and 2.
            mColorGradAngulo = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.")>
    Public Property RadioEsquinas() As Integer
        Get
            Return mRadioEsquinas
        End Get
        Set(ByVal value As Integer)
            mRadioEsquinas = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Icono del botón
    ''' </summary>
    ''' <value>Imagen</value>
    ''' <returns>Imagen</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Icono del botón")>
    Public Property Imagen() As Image
        Get
            Return mImagen
        End Get
        Set(ByVal value As Image)
            mImagen = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Ruta del fichero que contiene la imagen del control.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Ruta del fichero que contiene la imagen del botón.")>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Property RutaImagen As String
        Get
            Return mRutaImagen
        End Get
        Set(ByVal value As String)
            mRutaImagen = value
            ' Loading replaces mImagen, so whichever of RutaImagen or Imagen is set last decides
            ' the picture.
            mImagen = zClsGraf.bCargarImagen(mRutaImagen)
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Icono del botón por defecto. Se mostrará cuando no se especifica una imagen.
    ''' </summary>
    ''' <value>Imagen por defecto</value>
    ''' <returns>Imagen por defecto</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Icono del botón por defecto. Se mostrará cuando no se especifica una imagen.")>
    Public Property ImagenDefault() As Image
        Get
            Return mImagenDefault
        End Get
        Set(ByVal value As Image)
            ' Drawn only while mImagen is Nothing.
            mImagenDefault = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Cómo se coloca la imagen en el botón.
    ''' </summary>
    ''' <value>PictureBoxSizeMode</value>
    ''' <returns>PictureBoxSizeMode</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Especifica cómo se coloca la imagen")>
    Public Property SizeMode() As PictureBoxSizeMode
        Get
            Return mSizeMode
        End Get
        Set(ByVal value As PictureBoxSizeMode)
            mSizeMode = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Escala de la imagen (1 se queda igual, 0.5 se reduce a la mitad, etc.)
    ''' </summary>
    ''' <value>Single</value>
    ''' <returns>Single</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Escala de la imagen (1 se queda igual, 0.5 se reduce a la mitad, etc.)")>
    Public Property ImagenEscala() As Single
        Get
            Return mImagenEscala
        End Get
        Set(ByVal value As Single)
            ' Not clamped. Multiplies both sides of the image area: 0.5 on a 100×80 area leaves
            ' 50×40 before any Zoom fit.
            mImagenEscala = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Si el botón tiene un reflejo
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Si el botón tiene un reflejo o no")>
    Public Property Reflejo() As Boolean
        Get
            Return mConReflejo
        End Get
        Set(ByVal value As Boolean)
            If value <> mConReflejo Then
                mConReflejo = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opacidad del reflejo: 0 transparente (sin reflejo), 1 opaco total (parece no transparente)
    ''' </summary>
    ''' <value>Single</value>
    ''' <returns>Single</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Opacidad del reflejo: 0 transparente (sin reflejo), 1 opaco total. Por defecto es 0.5.")>
    Public Property ReflejoOpacidad() As Single
        Get
            Return mReflejoOpacidad
        End Get
        Set(ByVal value As Single)
            ' Abs runs first, so a negative value keeps its magnitude: -0.4 becomes 0.4, and 2
            ' becomes 1. The 0..1 range keeps the reflection alpha values built in OnPaint within
            ' 0..255.
            value = Math.Max(0, Math.Min(Math.Abs(value), 1))
            If value <> mReflejoOpacidad Then
                mReflejoOpacidad = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Ancho del reflejo del botón, en unidades de ancho del botón (o sea, un 2 significa 
    ''' que el reflejo es el DOBLE de ancho)
    ''' </summary>
    ''' <value>Single</value>
    ''' <returns>Single</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Ancho del reflejo del botón, en unidades de ancho del botón (o sea, un 2 significa que el reflejo es el DOBLE de ancho)")>
    Public Property ReflejoAncho() As Single
        Get
            Return mReflejoAncho
        End Get
        Set(ByVal value As Single)
            mReflejoAncho = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Alto del reflejo del botón. Un 0.5 sería que el reflejo llega hasta la mitad de
    ''' la altura, 1 llega hasta abajo del todo, etc.
    ''' </summary>
    ''' <value>Single</value>
    ''' <returns>Single</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Alto del reflejo del botón. 0.5 es que el reflejo llega hasta la mitad de la altura, 1 llega hasta abajo, etc.")>
    Public Property ReflejoAlto() As Single
        Get
            Return mReflejoAlto
        End Get
        Set(ByVal value As Single)
            mReflejoAlto = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Ángulo del reflejo (0 la luz entra por la derecha, 90 entra por arriba, etc.)
    ''' </summary>
    ''' <value>Single</value>
    ''' <returns>Single</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Ángulo del reflejo (0 la luz entra por la derecha, 90 entra por arriba, etc.)")>
    Public Property ReflejoAngulo() As Single
        Get
            Return mReflejoAngulo
        End Get
        Set(ByVal value As Single)
            mReflejoAngulo = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Si el texto del botón tiene sombra o no
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Si el texto del botón tiene sombra o no")>
    Public Property SombraTexto() As Boolean
        Get
            Return mSombraTexto
        End Get
        Set(ByVal value As Boolean)
            If value <> mSombraTexto Then
                mSombraTexto = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' La propiedad Borde de la clase nos permite, para botones tipo 1 ó 2, que 
    ''' tengan borde (sombras en el 1, solo borde en el 2) o no.
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Botón con o sin borde/sombra (si botón tipo 1 ó 2)")>
    Public Property Borde() As Boolean
        Get
            Return mBorde
        End Get
        Set(ByVal value As Boolean)
            If value <> mBorde Then
                mBorde = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Color del borde para botón tipo 3
    ''' </summary>
    ''' <value>Color</value>
    ''' <returns>Color</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Color del borde (sólo si botón tipo 3)")>
    Public Property ColorBorde() As Color
        Get
            Return mColorBorde
        End Get
        Set(ByVal value As Color)
            If value <> mColorBorde Then
                mColorBorde = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Color OLE del borde
    ''' </summary>
    ''' <value>Color OLE.</value>
    ''' <returns>Color OLE.</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Color OLE del borde.")>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Property ColorBordeOle As Integer
        Get
            Return ColorTranslator.ToOle(mColorBorde)
        End Get
        Set(ByVal value As Integer)
            mColorBorde = ColorTranslator.FromOle(value)
            Invalidate()
        End Set
    End Property

    ' Si cambiamos el texto, repinta
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        ' The Text setter already invalidates; this adds an immediate redraw in the designer.
        MyBase.OnTextChanged(e)
        If DesignMode Then Refresh()
    End Sub

    ' Pulsado
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        ' The base call runs first, so MouseDown handlers run while mPulsado is still False.
        ' Refresh paints synchronously, so the pressed look appears at once rather than on a later
        ' paint.
        MyBase.OnMouseDown(e)
        mPulsado = True
        Refresh()
    End Sub

    ' Despulsado
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        ' The state is cleared and repainted before MouseUp handlers run.
        mPulsado = False
        Refresh()
        MyBase.OnMouseUp(e)
    End Sub

    ' Despulsado cuando se hace click
    Protected Overrides Sub OnClick(e As EventArgs)
        ' Windows Forms raises Click before MouseUp. Clearing the pressed look here means Click
        ' handlers run with the button already drawn released, even if they block, for example by
        ' showing a dialog.
        mPulsado = False
        Refresh()
        MyBase.OnClick(e)
    End Sub

    ' Si cambiamos el ForeColor, repinta
    Protected Overrides Sub OnForeColorChanged(e As EventArgs)
        ' Repaints at runtime as well, unlike most property changes here.
        MyBase.OnForeColorChanged(e)
        Refresh()
    End Sub

    ' Método para dibujar el contorno cuando se vuelve a pintar el control
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        ' Inicialización de algunas de las variables que vamos a utilizar
        Dim gr As Graphics = e.Graphics
        gr.SmoothingMode = SmoothingMode.AntiAlias
        Dim RectBoton As Rectangle
        Dim path As New GraphicsPath
        Dim pathSombra As New GraphicsPath
        Dim ColorInterior, Color1, Color2 As Color
        ' The pressed state swaps the fill colour. Color1 is the highlight and Color2 the shadow
        ' derived from it.
        ColorInterior = If(mPulsado, mColorBotonPulsado, mColorBoton)
        ' Only the named Color.Transparent is left untouched. Color equality also compares the
        ' named identity, so a zero-alpha colour from FromArgb, or any colour that came through an
        ' OLE property, goes through ControlPaint like any other.
        Color1 = If(ColorInterior = Color.Transparent, ColorInterior, ControlPaint.LightLight(ColorInterior))
        Color2 = If(ColorInterior = Color.Transparent, ColorInterior, ControlPaint.Light(ControlPaint.DarkDark(ColorInterior)))

        ' Shrinks the pressed face to 95 % instead of redrawing it smaller. With the default
        ' prepend order the translation is scaled too, so on a 100-pixel-wide button the face
        ' spans about 2.4 to 97.4. Type 3 keeps its size.
        If mPulsado AndAlso mTipoBoton <> 3 Then
            gr.ScaleTransform(0.95, 0.95)
            gr.TranslateTransform(ClientSize.Width * 0.025, ClientSize.Height * 0.025)
        End If

        Dim Bm As Image

        ' Type 1 paints three overlapping fills, each covering most of the one before. First a
        ' Color2 shadow shifted one down and right, then a Color1 highlight at the origin, then
        ' the gradient face at (1,1). On a 60×60 button only the top row and left column of
        ' highlight and the right and bottom edges of shadow stay visible. Without mBorde only the
        ' face is drawn.
        If mTipoBoton = 1 Then
            If mBorde Then
                ' Para la sombra del botón... pintamos un path encima,
                ' trasladado uno abajo y uno derecha, de color Color2
                path = UtilGraficos.damePath(New Rectangle(1, 2, ClientSize.Width - 1, ClientSize.Height - 2),
                     mRadioEsquinas)
                gr.FillPath(New SolidBrush(Color2), path)
            End If

            ' Vamos, que ahora pintamos el path actual - esto es el botón
            If mBorde Then
                ' Sombra del borde
                path = UtilGraficos.damePath(New Rectangle(0, 0, ClientSize.Width - 2, ClientSize.Height - 2),
                mRadioEsquinas)
                gr.FillPath(New SolidBrush(Color1), path)
            End If

            ' Para el botón en sí, ya que tiene gradiente, usamos un pathSombra distinto
            ' que es uno menos
            RectBoton = New Rectangle(1, 1, ClientSize.Width - 2, ClientSize.Height - 2)
            pathSombra = UtilGraficos.damePath(RectBoton, mRadioEsquinas)

            ' The gradient runs from a light tint to a lightened dark tint of the fill. The brush
            ' constructor throws on an empty rectangle, so types 1 and 2 need a client area of at
            ' least 3×3 and 4×4 pixels.
            Dim brocha As New LinearGradientBrush(RectBoton, ControlPaint.LightLight(ColorInterior),
                         ControlPaint.LightLight(
             ControlPaint.Dark(ColorInterior)),
                mColorGradAngulo)
            gr.FillPath(brocha, pathSombra)
            brocha.Dispose()

        ElseIf mTipoBoton = 2 Then
            ' Pintamos el path un pixel arriba, izquierda de color1
            RectBoton = New Rectangle(0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
            ' Type 2 draws a full-size Color1 fill, then the face inset by one on the left and two
            ' on top, leaving a Color1 rim that is widest on top. When the fill is Transparent,
            ' Color1 is too, so nothing is filled and only the outline shows.
            pathSombra = UtilGraficos.damePath(RectBoton, mRadioEsquinas)
            gr.FillPath(New SolidBrush(Color1), pathSombra)

            ' Vamos, que ahora pintamos el path actual - esto es el botón
            RectBoton = New Rectangle(1, 2, ClientSize.Width - 3, ClientSize.Height - 3)
            pathSombra = UtilGraficos.damePath(RectBoton, mRadioEsquinas)
            If ColorInterior <> Color.Transparent Then
                Dim brocha As New LinearGradientBrush(RectBoton, ControlPaint.LightLight(ColorInterior),
                             ControlPaint.LightLight(
                 ControlPaint.Dark(ColorInterior)),
                    mColorGradAngulo)
                gr.FillPath(brocha, pathSombra)
                brocha.Dispose()
            End If

        ElseIf TipoBoton = 3 Then
            RectBoton = New Rectangle(0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
            pathSombra = UtilGraficos.damePath(RectBoton, mRadioEsquinas)
            ' Type 3 is a single solid fill, with no gradient, shadow or shrink.
            gr.FillPath(New SolidBrush(ColorInterior), pathSombra)
        End If

        ' Si no está enabled ponemos una sombra o tinte
        If Not Enabled AndAlso TipoBoton <> 3 Then
            ' The half-transparent grey goes over the last face path. Type 3 gets no disabled
            ' tint.
            gr.FillPath(New SolidBrush(Color.FromArgb(128, 64, 64, 64)), pathSombra)
        End If

        ' Botón con imagen
        Bm = If(mImagen Is Nothing, mImagenDefault, mImagen)

        ' Text = "" is also True when Text is Nothing. With an image only, it fills the face; with
        ' text only, the text is centred in the face. With both, the text takes a strip at the
        ' bottom and the image is fitted above it. With neither, nothing is drawn.
        If Not Bm Is Nothing AndAlso Text = "" Then
            ' Sólo una imagen
            DibujaImagen(gr, RectBoton, 0, Bm)
        ElseIf Not Text = "" AndAlso Bm Is Nothing Then
            ' Sólo texto
            DibujaTexto(gr, RectBoton, False)
        ElseIf Not Text = "" Then
            ' ¡Ambos!
            Dim hTexto As Integer = DibujaTexto(gr, RectBoton, True)
            DibujaImagen(gr, RectBoton, hTexto, Bm)
        End If

        ' Creamos el reflejo en el botón
        If mConReflejo AndAlso Not mPulsado AndAlso Enabled Then
            ' Drawn only on an enabled, unpressed button, on top of the image and text.
            path = UtilGraficos.damePathReflejo(RectBoton, mRadioEsquinas, mReflejoAlto, mReflejoAncho)

            ' Alpha is opacity to the fourth power at the gradient start and opacity itself at the
            ' end. The default 0.333 gives 3 and 84, and 1 gives 255 for both.
            Dim ColorReflejoCentro As Integer = CInt(Math.Floor(255 * Math.Pow(mReflejoOpacidad, 4)))
            Dim ColorReflejoBorde As Integer = CInt(Math.Floor(255 * mReflejoOpacidad))

            Dim Brocha2 As New LinearGradientBrush(RectBoton, Color.FromArgb(ColorReflejoCentro, Color.White), Color.FromArgb(ColorReflejoBorde, Color.White), mReflejoAngulo)
            gr.FillPath(Brocha2, path)
            Brocha2.Dispose()
        End If

        ' El borde
        If mBorde Then
            ' Type 1 gets its edge from the shadow fills, so it gets no outline. Type 3 skips the
            ' outline when it would match the fill. The rectangle is one smaller than the client
            ' size so the one-pixel line stays on the last visible column and row.
            If TipoBoton = 2 OrElse (TipoBoton = 3 AndAlso ColorInterior <> mColorBorde) Then
                ' Dibujamos el path del botón (sin sombreado) con pluma color2
                path = UtilGraficos.damePath(New Rectangle(0, 0, ClientSize.Width - 1, ClientSize.Height - 1),
                mRadioEsquinas)
                Dim ColorBorde As Color = If(TipoBoton = 3, mColorBorde, Color2)
                gr.DrawPath(New Pen(ColorBorde), path)
            End If
        End If

        ' Liberamos recursos
        path.Dispose()
        pathSombra.Dispose()
    End Sub

    Private Function DibujaTexto(g As Graphics, RectBoton As Rectangle, ConImagen As Boolean) As Integer
        ' The text strip is 1.2 times the font line height, so a font 20 pixels high gets a
        ' 24-pixel strip. The same height is returned so the caller can take it off the image
        ' area.
        Dim hTexto As Integer = CInt(1.2 * Font.Height)
        Dim RectTexto As Rectangle
        Dim BrochaTexto As SolidBrush
        Dim FormatoTexto As New StringFormat()
        FormatoTexto.Alignment = StringAlignment.Center
        FormatoTexto.LineAlignment = StringAlignment.Center

        ' Dibujamos el texto
        If mSombraTexto Then
            ' Aquí se puede dibujar sombra
            If ConImagen Then
                ' The shadow copy is drawn first, one pixel right and down in a darker ForeColor.
                ' The main text drawn afterwards covers all but its lower-right edge.
                RectTexto = New Rectangle(RectBoton.X + 1, RectBoton.Bottom - hTexto + 1,
                            RectBoton.Width, hTexto - 1)
            Else
                RectTexto = New Rectangle(RectBoton.X + 1, RectBoton.Y + 1,
                            RectBoton.Width, RectBoton.Height)
            End If
            BrochaTexto = New SolidBrush(ControlPaint.Dark(ForeColor))
            g.DrawString(Text, Font, BrochaTexto, RectTexto, FormatoTexto)
        End If

        If ConImagen Then
            ' With an image, the text sits in a strip at the bottom; otherwise it is centred in
            ' the whole face.
            RectTexto = New Rectangle(RectBoton.X, RectBoton.Bottom - hTexto, RectBoton.Width, hTexto)
        Else
            RectTexto = RectBoton
        End If

        BrochaTexto = New SolidBrush(ForeColor)
        g.DrawString(Text, Font, BrochaTexto, RectTexto, FormatoTexto)

        ' Liberamos recursos
        BrochaTexto.Dispose()

        ' Devolvemos altura pintada del texto:
        Return hTexto
    End Function

    Private Sub DibujaImagen(g As Graphics, RectBoton As Rectangle, hTexto As Integer, img As Image)
        Dim SizeImagen As Size = img.Size
        ' The image area is the face minus the text strip. Passing 0 as hTexto uses the whole
        ' face.
        Dim RectImagen As New Rectangle(RectBoton.X, RectBoton.Y, RectBoton.Width, RectBoton.Height - hTexto)

        RectImagen.Height = CInt(RectImagen.Height * mImagenEscala)
        RectImagen.Width = CInt(RectImagen.Width * mImagenEscala)

        ' Modes other than Zoom stretch the image over the scaled area, anchored at the face's
        ' top-left corner.
        If SizeMode = PictureBoxSizeMode.Zoom Then
            ' Preservamos la anchura
            Dim relacion As Double
            ' relacion is always height over width, so it is below 1 for a wide image and at
            ' least 1 for a tall one.
            If SizeImagen.Width > SizeImagen.Height Then
                ' Ratio alto/ancho (> 1)
                relacion = SizeImagen.Height / SizeImagen.Width
            Else
                ' Ratio alto/ancho (>= 1)
                relacion = SizeImagen.Height / SizeImagen.Width
            End If

            ' Fits the shape inside the area, then centres it in the unscaled area above the text.
            ' Example: a 200×100 image in a 100×80 area gives relacion 0.5. Since 100 × 0.5 = 50
            ' fits in 80, the image is drawn 100×50 and moved down by 15.
            If RectImagen.Width * relacion > RectImagen.Height Then
                RectImagen.Width = CInt(RectImagen.Height / relacion)
            Else
                RectImagen.Height = CInt(RectImagen.Width * relacion)
            End If

            RectImagen.Y += CInt((RectBoton.Height - hTexto - RectImagen.Height) / 2)
            RectImagen.X += CInt((RectBoton.Width - RectImagen.Width) / 2)
        End If

        g.DrawImage(img, RectImagen)
    End Sub

End Class
