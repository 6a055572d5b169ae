' Paints a point-of-sale product key (PLU) as a rounded tile and handles its pressed state. The
' tile has a solid or gradient fill, an optional picture loaded from a file path, up to three
' centred text lines, a border and an optional subtitle strip below it. Property setters store a
' value and call RedibujarControl, which sets a dirty flag and invalidates. OnPaint then runs
' CalcularApariencia once per dirty flag; it rebuilds the paths, rectangles and fonts, resolves
' the backdrop colour from the parent chain, and resizes the control through
' ActualizarDimensiones. Mouse events switch a pressed flag that the drawing methods show as a
' translucent white overlay. The whole state can be loaded from, or exported to,
' ModTiposTpv.EstructuraPLU.
<System.Serializable()> _
<System.ComponentModel.DefaultProperty("AnchoImagen"), System.ComponentModel.DefaultBindingProperty("Foto")> _
Partial Public Class zPLU
    Inherits System.Windows.Forms.Control

    ''' <summary>
    ''' The default constructor gives a 58 x 58 green tile with white text, a 1-pixel black border,
    ''' no picture and no subtitle.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Indicamos que ha de repintarse todo in el evento OnPaint, para evitar parpadeos con las repinturas.
        Me.SetStyle(ControlStyles.Opaque, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        ' Not selectable, so the tile never takes keyboard focus and only reacts to the mouse.
        Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)

        ' The height also starts from AnchoImagenIni, which makes the default tile square.
        mAnchoImagen = AnchoImagenIni
        mAltoImagen = AnchoImagenIni
        mFoto = ""
        mImagenFoto = Nothing
        mColorBorde = System.Drawing.Color.Black
        mTamanyoBorde = 1
        mColorFondo = System.Drawing.Color.Green
        mColorDegradado = False
        mColorLetra = System.Drawing.Color.White
        mTextoLinea1 = ""
        mTextoLinea2 = ""
        mTextoLinea3 = ""
        mSubtitulo = False
        mColorSubtitulo = System.Drawing.Color.Black
        mTextoSubtitulo = ""
        mCodigo = ""
        mIndiceContenedor = -1
        mDeshabilitado = False
        ' Starts dirty so that the first OnPaint builds the paths and fonts before anything uses
        ' them.
        mRecalcularApariencia = True
    End Sub
    ''' <summary>
    ''' Runs the default constructor first so every field has a value, then overwrites the fields
    ''' from the structure and lays the control out at once.
    ''' </summary>
    Public Sub New(Estructura As ModTiposTpv.EstructuraPLU)
        MyClass.New()
        AsignarEstructura(Estructura)
    End Sub

    ''' <summary>
    ''' Reference width for font scaling. Fonts grow in proportion to mAnchoImagen / 58, so at width
    ''' 58 the base sizes of 8 and 6.5 points apply unchanged.
    ''' </summary>
    Const AnchoImagenIni As Integer = 58


    Private mAnchoImagen As Integer
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Ancho de la imagen, incluído el borde.")> _
    <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.All)> _
    Public Property AnchoImagen() As Integer
        Get
            Return mAnchoImagen
        End Get
        Set(ByVal Valor As Integer)
            ' Zero and negative sizes are clamped to 1 rather than rejected, which keeps later
            ' divisions and rectangle sizes positive.
            If Valor <= 0 Then
                Valor = 1
            End If

            ' Only a real change triggers a geometry recompute; the new width reaches the
            ' control's Width on the next paint through ActualizarDimensiones.
            If Valor <> mAnchoImagen Then
                mAnchoImagen = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mAltoImagen As Integer
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Alto de la imagen, incluído el borde.")> _
    <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.All)> _
    Public Property AltoImagen() As Integer
        Get
            Return mAltoImagen
        End Get
        Set(ByVal Valor As Integer)
            If Valor <= 0 Then
                Valor = 1
            End If
            If Valor <> mAltoImagen Then
                mAltoImagen = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decoded picture for mFoto. Nothing means there is no picture, and every drawing mode checks
    ''' for that before DrawImage.
    ''' </summary>
    Private mImagenFoto As System.Drawing.Image

    ''' <summary>
    ''' Dirty flag. RedibujarControl(True) sets it and OnPaint clears it, so several property
    ''' changes in a row cost only one CalcularApariencia.
    ''' </summary>
    Private mRecalcularApariencia As Boolean
    ''' <summary>
    ''' Outer rounded outline of the full image rectangle. OnPaint clips to it so the corners
    ''' outside the rounding keep the backdrop colour.
    ''' </summary>
    Private mPathTotalImg As System.Drawing.Drawing2D.GraphicsPath

    ''' <summary>
    ''' Colour painted outside the rounded tile and under the subtitle. It is found by walking up
    ''' the parent chain past transparent parents.
    ''' </summary>
    Private mColorFondoResuelto As System.Drawing.Color

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Ruta del fichero que contiene la imagen del PLU."), _
        System.ComponentModel.Bindable(True), _
        System.ComponentModel.DefaultValue("")> _
     Public Property Foto() As String
        Get
            Return mFoto
        End Get
        Set(ByVal Valor As String)
            ' There is no change check here, so assigning the same path again reloads the image
            ' from disk and forces a recompute.
            mFoto = Valor
            mImagenFoto = zClsGraf.bCargarImagen(mFoto)
            RedibujarControl(True)
        End Set
    End Property
    Private mFoto As String

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Color del borde de la imagen.")> _
     Public Property ColorBorde() As System.Drawing.Color
        Get
            Return mColorBorde
        End Get
        Set(ByVal Valor As System.Drawing.Color)
            If Valor <> mColorBorde Then
                ' For a transparent border the colour is stored first, so that the TamanyoBorde
                ' setter sees alpha 0 and forces the width to 0.
                If Valor = System.Drawing.Color.Transparent Then
                    mColorBorde = Valor
                    TamanyoBorde = 0
                Else
                    TamanyoBorde = 1
                    mColorBorde = Valor
                End If
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorBorde As System.Drawing.Color

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Grueso en píxels del borde de la imagen.")> _
     Public Property TamanyoBorde() As Integer
        Get
            Return mTamanyoBorde
        End Get
        Set(ByVal Valor As Integer)
            ' Any colour with alpha 0, not only Color.Transparent, forces a zero-width border.
            If mColorBorde.A = 0 Then
                ' Si el borde es transparente, el grosor será 0
                Valor = 0
            End If
            If Valor < 0 Then
                Valor = 0
            End If
            ' The border cannot exceed half the smaller side. On a 58-pixel tile a request for 40
            ' becomes 58 / 2 = 29.
            If 2 * Valor > mAnchoImagen Then
                Valor = mAnchoImagen / 2
            End If
            If 2 * Valor > mAltoImagen Then
                Valor = mAltoImagen / 2
            End If
            If Valor <> mTamanyoBorde Then
                mTamanyoBorde = Valor
                Me.RedibujarControl(True)
            End If
        End Set
    End Property
    Private mTamanyoBorde As Integer

    <System.ComponentModel.Category("Mireto"), _
            System.ComponentModel.Description("Color de fondo de la imagen"), _
            System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
    Public Property ColorFondo() As System.Drawing.Color
        Get
            Return mColorFondo
        End Get
        Set(ByVal ValorAsig As System.Drawing.Color)
            If ValorAsig <> mColorFondo Then
                mColorFondo = ValorAsig
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorFondo As System.Drawing.Color

    <System.ComponentModel.Category("Mireto"), _
            System.ComponentModel.Description("Color OLE de fondo de la imagen"), _
            System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint), _
            System.ComponentModel.Bindable(True), _
            System.ComponentModel.DefaultValue("")> _
        Public Property ColorFondoOle() As Integer
        Get
            ' The OLE variants expose the colour as an integer for data binding. The setter below
            ' always redraws, even when the value is unchanged.
            Return (System.Drawing.ColorTranslator.ToOle(mColorFondo))
        End Get
        Set(ByVal ValorAsig As Integer)
            mColorFondo = System.Drawing.ColorTranslator.FromOle(ValorAsig)
            RedibujarControl(True)
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Devuelve o establece si el color de fondo del PLU es liso o degradado")> _
    Public Property ColorDegradado() As Boolean
        Get
            Return mColorDegradado
        End Get
        Set(ByVal Valor As Boolean)
            If Valor <> mColorDegradado Then
                mColorDegradado = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorDegradado As Boolean

    <System.ComponentModel.Category("Mireto"), _
            System.ComponentModel.Description("Color del texto sobre la imagen"), _
            System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public Property ColorLetra() As System.Drawing.Color
        Get
            Return mColorLetra
        End Get
        Set(ByVal Valor As System.Drawing.Color)
            If Valor <> mColorLetra Then
                mColorLetra = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorLetra As System.Drawing.Color

    <System.ComponentModel.Category("Mireto"), _
            System.ComponentModel.Description("Color OLE del texto sobre la imagen."), _
            System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint), _
            System.ComponentModel.Bindable(True), _
            System.ComponentModel.DefaultValue("")> _
        Public Property ColorLetraOle() As Integer
        Get
            Return (System.Drawing.ColorTranslator.ToOle(mColorLetra))
        End Get
        Set(ByVal Valor As Integer)
            mColorLetra = System.Drawing.ColorTranslator.FromOle(Valor)
            RedibujarControl(True)
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Texto de la línea 1 sobre la imagen"), _
        System.ComponentModel.Bindable(True), _
        System.ComponentModel.DefaultValue("")> _
     Public Property TextoLinea1() As String
        Get
            Return mTextoLinea1
        End Get
        Set(ByVal Valor As String)
            If Not Valor = mTextoLinea1 Then
                mTextoLinea1 = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mTextoLinea1 As String


    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Texto de la línea 2 sobre la imagen"), _
        System.ComponentModel.Bindable(True), _
        System.ComponentModel.DefaultValue("")> _
     Public Property TextoLinea2() As String
        Get
            Return mTextoLinea2
        End Get
        Set(ByVal Valor As String)
            If Not Valor = mTextoLinea2 Then
                mTextoLinea2 = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mTextoLinea2 As String

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Texto de la línea 3 sobre la imagen"), _
        System.ComponentModel.Bindable(True), _
        System.ComponentModel.DefaultValue("")> _
     Public Property TextoLinea3() As String
        Get
            Return mTextoLinea3
        End Get
        Set(ByVal Valor As String)
            If Not Valor = mTextoLinea3 Then
                mTextoLinea3 = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mTextoLinea3 As String

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Devuelve o establece si el PLU tendrá o no subtítulo debajo de la imagen")> _
    Public Property Subtitulo() As Boolean
        Get
            Return mSubtitulo
        End Get
        Set(ByVal Valor As Boolean)
            If Valor <> mSubtitulo Then
                mSubtitulo = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mSubtitulo As Boolean

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Color del texto del subtítulo")> _
    Public Property ColorSubtitulo() As System.Drawing.Color
        Get
            Return mColorSubtitulo
        End Get
        Set(ByVal Valor As System.Drawing.Color)
            If Valor <> mColorSubtitulo Then
                mColorSubtitulo = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mColorSubtitulo As System.Drawing.Color

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Texto del subtítulo debajo de la imagen"), _
        System.ComponentModel.Bindable(True), _
        System.ComponentModel.DefaultValue("")> _
     Public Property TextoSubtitulo() As String
        Get
            Return mTextoSubtitulo
        End Get
        Set(ByVal Valor As String)
            If Not Valor = mTextoSubtitulo Then
                mTextoSubtitulo = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property


    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Código del PLU")> _
     Public Property Codigo() As String
        Get
            Return mCodigo
        End Get
        Set(ByVal Valor As String)
            ' The code is not painted, so changing it does not redraw. It only decides between PLU
            ' and PLUVacio in Estructura.
            mCodigo = Valor
        End Set
    End Property
    Private mCodigo As String

    ''' <summary>
    ''' Almacena el index del PLU dentro de un ContenedorPLUs
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Index del PLU dentro de un ContenedorPLUs")> _
    Public Property IndiceEnContenedor() As Integer
        Get
            Return mIndiceContenedor
        End Get
        Set(ByVal Valor As Integer)
            mIndiceContenedor = Valor
        End Set
    End Property
    Private mIndiceContenedor As Integer

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Devuelve o establece si el PLU está deshabilitado o no")> _
    Public Property Deshabilitado() As Boolean
        Get
            Return mDeshabilitado
        End Get
        Set(ByVal Valor As Boolean)
            If Valor <> mDeshabilitado Then
                mDeshabilitado = Valor
                RedibujarControl(True)
            End If
        End Set
    End Property
    Private mDeshabilitado As Boolean

    <System.ComponentModel.Category("Mireto"), _
        System.ComponentModel.Description("Estructura del PLU")> _
    Public ReadOnly Property Estructura() As ModTiposTpv.EstructuraPLU
        Get
            ' Builds a fresh snapshot on every read, so changing the returned structure does not
            ' affect the control.
            Dim Estruc As New ModTiposTpv.EstructuraPLU
            Estruc.AnchoImagen = mAnchoImagen
            Estruc.AltoImagen = mAltoImagen
            Estruc.Codigo = mCodigo
            Estruc.ColorFondo = mColorFondo
            Estruc.ColorLetra = mColorLetra
            Estruc.Foto = mFoto
            Estruc.TextoLinea1 = mTextoLinea1
            Estruc.TextoLinea2 = mTextoLinea2
            Estruc.TextoLinea3 = mTextoLinea3
            Estruc.Subtitulo = mSubtitulo
            Estruc.TextoSubtitulo = mTextoSubtitulo
            Estruc.Index = mIndiceContenedor
            Estruc.Deshabilitado = mDeshabilitado
            ' An empty or null code marks the element as an empty slot (PLUVacio) instead of a
            ' real PLU.
            If String.IsNullOrEmpty(mCodigo) Then
                Estruc.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLUVacio
            Else
                Estruc.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLU
            End If
            Estructura = Estruc
        End Get
    End Property

#Region "Propiedades relacionadas con apariencia grafica"

#Region "Constantes"
    ''' <summary>
    ''' These base font sizes, in points, apply at the reference width of 58 pixels and are scaled
    ''' linearly for other widths.
    ''' </summary>
    Private Const FontSizeLinIni As Single = 8
    Private Const FontSizeSubIni As Single = 6.5
    ''' <summary>
    ''' Edge length in pixels for the middle size in DisenyoSegunTamanyo, also used as its fallback.
    ''' </summary>
    Public Const TamanyoPlu As Integer = 70
#End Region

#Region "Declaraciones de variables y funciones relacionadas con apariencia grafica"

#Region "Variables para resolver apariencia"

    ' En la propiedad Path es donde se incluye el radio del rectangulo redondeado.

    ' Rectángulo, Path y Imagen
    Private EstadoPulsacion As zModTiposTPV.EstadosPulsacion = zModTiposTPV.EstadosPulsacion.Normal
    ''' <summary>
    ''' White at alpha 125 (about 49% opacity), laid over the tile while it is pressed to lighten
    ''' it.
    ''' </summary>
    Private ColorFiltroPulsacion As System.Drawing.Color = System.Drawing.Color.FromArgb(125, 255, 255, 255)
    ''' <summary>
    ''' The GraphicsPath fields are excluded from serialization; CalcularApariencia rebuilds them
    ''' from the size and radius fields.
    ''' </summary>
    <System.NonSerialized> _
    Private PathBordeImg As System.Drawing.Drawing2D.GraphicsPath
    Private ReImg As System.Drawing.Rectangle
    <System.NonSerialized> _
    Private PathImg As System.Drawing.Drawing2D.GraphicsPath

    ' Rectángulo, Path y Font para líneas 1 a 3 de texto.
    Private ReLin1, ReLin2, ReLin3 As System.Drawing.Rectangle
    ''' <summary>
    ''' Shared by all three text lines. It is disposed and recreated each time the geometry is
    ''' recomputed.
    ''' </summary>
    Private FontLin As System.Drawing.Font

    'Rectángulo Subtitulo y Path del Subtítulo
    Private ReSubt, ReSubt2 As System.Drawing.Rectangle
    ''' <summary>
    ''' Created only when mSubtitulo is set at recompute time; zRellenaSubtitulo draws with it.
    ''' </summary>
    Private FontSub As System.Drawing.Font

    ''' <summary>
    ''' Fills the clipped tile in place of its colour, picture and text when mDeshabilitado is set.
    ''' </summary>
    Private ColorDeshabilitado As System.Drawing.Color = System.Drawing.Color.Gray

    ''' <summary>
    ''' True between mouse down and mouse up. OnMouseLeave uses it to drop the pressed look when the
    ''' pointer leaves mid-press.
    ''' </summary>
    Private TeclaEnProcesoPulsacion As Boolean

#End Region

#Region "Variables para almacenar dimensiones actuales de la fuente y los pinceles"
    Private FontSizeLin As Single = FontSizeLinIni
    ''' <summary>
    ''' Shared across every instance, because the shared AltoDelControl needs it. Its value is
    ''' whatever the last recompute with a subtitle computed, for any tile.
    ''' </summary>
    Private Shared FontSizeSub As Single = FontSizeSubIni
    ' Separacion vertical entre subtítulo y bajo PLU
    Private Const SeparacionSubtitulo As Integer = 2
#End Region


#End Region

#End Region

    ''' <summary>
    ''' Selects which OnPaint drawing method runs; any value not listed falls through to
    ''' GráficoYLetras.
    ''' </summary>
    Public Enum enumTipoVisualizacion As Short
        GráficoYLetras = 0
        LetraYColor = 1
        Grafico = 2
    End Enum


    Private mTipoVisualizacion As enumTipoVisualizacion = enumTipoVisualizacion.GráficoYLetras
    Public Property TipoVisualizacion() As enumTipoVisualizacion
        Get
            Return mTipoVisualizacion
        End Get
        Set(ByVal value As enumTipoVisualizacion)
            If mTipoVisualizacion <> value Then
                mTipoVisualizacion = value
                ' Refresh repaints at once without setting the dirty flag, because the display
                ' mode does not change the geometry.
                Me.Refresh()
            End If
        End Set
    End Property

    Private mRadioImgPorcentaje As Integer = 0
    <System.ComponentModel.Category("Mireto"), _
   System.ComponentModel.Description("Radio region imagen en porcentaje < 50"), _
   System.ComponentModel.Bindable(True)> _
    Public Property RadioImgPorcentaje() As Integer
        Get
            Return mRadioImgPorcentaje
        End Get
        Set(ByVal value As Integer)
            ' Values outside 0 to 50 are ignored without an error and the previous radius is kept;
            ' they are not clamped.
            If value >= 0 And value <= 50 Then
                mRadioImgPorcentaje = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    ' ==== PROPIEDADES QUE HAY QUE IMPLEMENTAR SOBRE PROPIEDADES HEREDADAS
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property TabIndex() As Integer
        Get
            ' These overloads hide the inherited TabIndex, TabStop and Enabled when the control is
            ' accessed through this type; reads return fixed values and writes are discarded.
            Return 0
        End Get
        Set(ByVal Valor As Integer)
            'Navega no la introd valor
            Return
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property TabStop() As Boolean
        Get
            Return False
        End Get
        Set(ByVal Valor As Boolean)
            'Navega no la introd valor
            Return
        End Set
    End Property
    ''' <summary>
    ''' Enabled always reads False here; disabling the tile is done through Deshabilitado instead.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property Enabled() As Boolean
        Get
            Return False
        End Get
        Set(ByVal Valor As Boolean)
            Return
        End Set
    End Property

    ''' <summary>
    ''' Pass False when only the pressed state changed and the cached geometry is still valid, True
    ''' when size, colours or text layout may have changed.
    ''' </summary>
    Private Sub RedibujarControl(ByVal Recalcular As Boolean)
        If Recalcular Then
            mRecalcularApariencia = True
        End If
        MyBase.Invalidate()
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        'Recalculamos los Path y Rectángulos si hay cambio de tamaño.
        MyBase.OnResize(e)
        ' A size change invalidates the cached paths. Because CalcularApariencia itself resizes
        ' the control, it can set the flag once more, but the next pass finds the size already
        ' correct and leaves it alone.
        RedibujarControl(True)

    End Sub

    ''' <summary>
    ''' The order matters. Clear everything to the backdrop, clip to the rounded outline, paint
    ''' fill, content and border, then remove the clip so the subtitle below the tile can be
    ''' painted.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' The flag is cleared before recalculating, so a resize raised during CalcularApariencia
        ' can set it again for a later paint.
        If mRecalcularApariencia Then
            mRecalcularApariencia = False
            CalcularApariencia()
        End If

        Try
            ' Paints the whole client area, including the corners outside the rounding and the
            ' subtitle strip, because Opaque disables the normal background paint.
            pe.Graphics.Clear(mColorFondoResuelto)

            ' Indicamos que los datos se pinten con suavizado de los bordes y antialias.
            pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            pe.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit

            ' From here on, every fill and draw is confined to the rounded outer outline.
            pe.Graphics.SetClip(mPathTotalImg)


            ' Si estuviera deshabilitado, no pintamos el botón.
            If mDeshabilitado Then
                ' Clear respects the clip, so only the rounded tile turns grey and the subtitle is
                ' not drawn at all.
                pe.Graphics.Clear(ColorDeshabilitado)
            Else
                ' Pintamos la imagen del botón. Declaraciones de variables.
                If Not Me.mColorDegradado Then
                    ' El fondo no es degradado, pintaremos el PLU con el color seleccionado: mColorFondo.
                    Using PincelSolido As New System.Drawing.SolidBrush(mColorFondo)
                        pe.Graphics.FillPath(PincelSolido, PathImg)
                    End Using
                Else
                    ' El fondo es degradado. Para dibujar el degradado, hemos 
                    ' clareado el color de fondo seleccionado cerca del borde superior
                    'y lo hemos oscurecido cerca del borde inferior

                    Using PincelDegradado As New System.Drawing.Drawing2D.LinearGradientBrush( _
                    ReImg, zClsGraf.ColorClareado(mColorFondo, 30), zClsGraf.ColorClareado(mColorFondo, -30), 90)
                        pe.Graphics.FillPath(PincelDegradado, PathImg)
                    End Using
                End If

                ' Pintamos la imagen y el texto según el tipo de visualización.
                Select Case mTipoVisualizacion
                    Case enumTipoVisualizacion.LetraYColor
                        DibujarControlLetraYColor(pe)
                    Case enumTipoVisualizacion.Grafico
                        DibujarControlSoloGrafico(pe)
                    Case Else ' enumTipoVisualizacion.GráficoYLetras
                        DibujarControlLetraYGrafico(pe)
                End Select

                ' Only fully opaque borders are stroked; a border colour with partial alpha draws
                ' nothing.
                If mTamanyoBorde > 0 And mColorBorde.A = 255 Then
                    Using PenBord As New System.Drawing.Pen(mColorBorde, mTamanyoBorde)
                        pe.Graphics.DrawPath(PenBord, PathBordeImg)
                    End Using
                End If
                ' The subtitle lies below the image rectangle, outside the clip path, so the clip
                ' must be removed before painting it.
                pe.Graphics.ResetClip()
                If mSubtitulo Then
                    zRellenaSubtitulo(pe.Graphics)
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Left empty on purpose together with the Opaque style: OnPaint already clears the whole
    ''' surface, so a base background paint would only add flicker.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' The pressed state changes only the overlay, so the geometry is not recomputed.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        TeclaEnProcesoPulsacion = True
        EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado
        RedibujarControl(False)
        ' Update paints synchronously, so the pressed look appears before the base MouseDown event
        ' and any handlers attached to it run.
        MyBase.Update()

        MyBase.OnMouseDown(e)


    End Sub

    ''' <summary>
    ''' Restores the normal look and repaints at once before raising MouseUp, which matters when a
    ''' handler does slow work.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        TeclaEnProcesoPulsacion = False
        EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        RedibujarControl(False)
        MyBase.Update()

        MyBase.OnMouseUp(e)


    End Sub

    ''' <summary>
    ''' Without this, a press dragged off the tile would leave it drawn as pressed. There is no
    ''' Update call here, so the repaint waits for the next paint cycle.
    ''' </summary>
    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        If TeclaEnProcesoPulsacion Then
            TeclaEnProcesoPulsacion = False
            EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
            RedibujarControl(False)
        End If
        MyBase.OnMouseLeave(e)
    End Sub


#Region "Metodos para pintar el PLU dependiendo del tipo de visualizacion"

    ''' <summary>
    ''' The picture is drawn first, then the pressed overlay, then the text, so the text stays at
    ''' full contrast while pressed.
    ''' </summary>
    Private Sub DibujarControlLetraYGrafico(pe As System.Windows.Forms.PaintEventArgs)
        If mImagenFoto IsNot Nothing Then
            pe.Graphics.DrawImage(mImagenFoto, ReImg)
        End If

        If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
            Dim BrushPulsacion As New System.Drawing.SolidBrush(ColorFiltroPulsacion)
            pe.Graphics.FillPath(BrushPulsacion, PathImg)
            BrushPulsacion.Dispose()
        End If

        PintarTextosEnImagen(pe.Graphics)
    End Sub

    Private Sub PintarTextosEnImagen(g As System.Drawing.Graphics)
        Dim Format As New System.Drawing.StringFormat With {.FormatFlags = System.Drawing.StringFormatFlags.NoWrap,
            .Alignment = System.Drawing.StringAlignment.Center}

        Dim Brush As New System.Drawing.SolidBrush(mColorLetra)
        g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit



        Format.LineAlignment = System.Drawing.StringAlignment.Far
        g.DrawString(mTextoLinea1, FontLin, Brush, ReLin1, Format)

        Format.LineAlignment = System.Drawing.StringAlignment.Center
        g.DrawString(mTextoLinea2, FontLin, Brush, ReLin2, Format)

        Format.LineAlignment = System.Drawing.StringAlignment.Near
        g.DrawString(mTextoLinea3, FontLin, Brush, ReLin3, Format)

        Brush.Dispose()
        Format.Dispose()
    End Sub

    ''' <summary>
    ''' With a picture only the picture and overlay are drawn. Without one it falls back to the text
    ''' lines, and in that branch no pressed overlay is painted.
    ''' </summary>
    Private Sub DibujarControlSoloGrafico(pe As System.Windows.Forms.PaintEventArgs)
        If mImagenFoto IsNot Nothing Then
            pe.Graphics.DrawImage(mImagenFoto, ReImg)

            ' Tapamos la imagen si estuviera pulsada...

            If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                Using PinceFiltro As New System.Drawing.SolidBrush(ColorFiltroPulsacion)
                    pe.Graphics.FillPath(PinceFiltro, PathImg)
                End Using
            End If

        Else
            ' no hay imagen. Pintamos el texto
            PintarTextosEnImagen(pe.Graphics)
        End If
    End Sub

    ''' <summary>
    ''' The picture is shown only when all three text lines are null or empty and a picture is
    ''' loaded. If any text exists, the picture is skipped and only the colour fill, overlay and
    ''' text appear.
    ''' </summary>
    Private Sub DibujarControlLetraYColor(pe As System.Windows.Forms.PaintEventArgs)
        If String.IsNullOrEmpty(mTextoLinea1) AndAlso
           String.IsNullOrEmpty(mTextoLinea2) AndAlso
            String.IsNullOrEmpty(mTextoLinea3) AndAlso
            mImagenFoto IsNot Nothing Then
            pe.Graphics.DrawImage(mImagenFoto, ReImg)

            ' Tapamos la imagen si estuviera pulsada...

            If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                Using PinceFiltro As New System.Drawing.SolidBrush(ColorFiltroPulsacion)
                    pe.Graphics.FillPath(PinceFiltro, PathImg)
                End Using
            End If
        Else ' Si hay texto o no hay imagen pintamos normal

            ' Tapamos la imagen si estuviera pulsada...
            If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                Using PinceFiltro As New System.Drawing.SolidBrush(ColorFiltroPulsacion)
                    pe.Graphics.FillPath(PinceFiltro, PathImg)
                End Using
            End If
            PintarTextosEnImagen(pe.Graphics)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Rebuilds everything that depends on size, radius, subtitle and parent: three paths, text and
    ''' subtitle rectangles, fonts and the backdrop colour. It ends by resizing the control to
    ''' match.
    ''' </summary>
    Private Sub CalcularApariencia()
        ReImg = Rectangle.FromLTRB(0, 0, mAnchoImagen, mAltoImagen)

        Dim RadioImg As Integer

        ' Integer math converted back to Integer. For 58 x 58 at 20%, 58 * 20 / 100 = 11.6, which
        ' rounds to 12.
        RadioImg = Math.Min(ReImg.Width, ReImg.Height) * mRadioImgPorcentaje / 100

        If mPathTotalImg IsNot Nothing Then mPathTotalImg.Dispose()
        mPathTotalImg = zClsGraf.PathRectanguloRedondeado(ReImg, RadioImg)
        ' The shrunken rectangle, at (1,1) and 56 x 56 for a 58 tile, holds the inner fill and
        ' border paths, so a 1-pixel border stroke stays inside the outer clip.
        ReImg.Inflate(-1, -1)

        ' The radius is recomputed for the smaller rectangle: 56 * 20 / 100 = 11.2, which rounds
        ' to 11.
        RadioImg = Math.Min(ReImg.Width, ReImg.Height) * mRadioImgPorcentaje / 100

        If PathBordeImg IsNot Nothing Then PathBordeImg.Dispose()
        PathBordeImg = zClsGraf.PathRectanguloRedondeado(ReImg, RadioImg)

        RadioImg = Math.Min(ReImg.Width, ReImg.Height) * mRadioImgPorcentaje / 100
        If PathImg IsNot Nothing Then PathImg.Dispose()
        PathImg = zClsGraf.PathRectanguloRedondeado(ReImg, RadioImg)


        ' Servirá como base para calcular las fuentes
        FontSizeLin = mAnchoImagen * FontSizeLinIni / AnchoImagenIni
        If FontSizeLin <= 0 Then FontSizeLin = FontSizeLinIni


        If FontLin IsNot Nothing Then FontLin.Dispose()
        ' Each line rectangle gets a third of the height. For a height of 58 the cut points are 58
        ' / 3 = 19.33, rounded to 19, and 2 * 58 / 3 = 38.67, rounded to 39, giving rows of 19, 20
        ' and 19 pixels.
        FontLin = New Font("Arial", FontSizeLin, FontStyle.Bold, GraphicsUnit.Point)

        ' 1. Calculamos el rectángulo de una línea.
        ReLin1 = Rectangle.FromLTRB(0, 0, mAnchoImagen, mAltoImagen / 3)

        ' 2. Calculamos el rectángulo de la segunda línea
        ReLin2 = Rectangle.FromLTRB(0, ReLin1.Bottom, mAnchoImagen, 2 * mAltoImagen / 3)

        ' 3. Calculamos el rectángulo de la tercera línea
        ReLin3 = Rectangle.FromLTRB(0, ReLin2.Bottom, mAnchoImagen, mAltoImagen)

        ' Calculo Rectángulo y Font del subtítulo del PLU.
        If mSubtitulo Then
            ' Assigns the shared field, so this instance's width decides the subtitle size that
            ' AltoDelControl uses for every tile.
            FontSizeSub = mAnchoImagen * FontSizeSubIni / AnchoImagenIni
            If FontSub IsNot Nothing Then FontSub.Dispose()
            FontSub = New Font("Arial", FontSizeSub, FontStyle.Bold, GraphicsUnit.Point)
            Dim YSubtit As Integer = mAltoImagen + SeparacionSubtitulo
            ' Converts points to pixels at 96 dpi. At 6.5 points, ceil(6.5 * 96 / 72) = ceil(8.67)
            ' = 9, plus the 2-pixel gap gives 11. For a 58-pixel image, ReSubt then runs from y 60
            ' to 71.
            Dim AltoTitIntero As Integer = SeparacionSubtitulo + CInt(Math.Ceiling(FontSub.Size * 96 / 72))
            ReSubt = Rectangle.FromLTRB(0, YSubtit, mAnchoImagen, YSubtit + AltoTitIntero)
            ' Covers everything from the bottom of the image to the bottom of the control, and is
            ' filled with the backdrop colour before the subtitle text is drawn.
            ReSubt2 = Rectangle.FromLTRB(0, mAltoImagen, mAnchoImagen, Me.Height)

        End If

        ' With no parent the backdrop defaults to white.
        Dim ColorFondoParent As Color = If(Parent Is Nothing, Color.White, Parent.BackColor)
        Dim Cnt As Control = Parent
        ' Transparent parents are skipped by climbing until an ancestor with a real colour is
        ' found or the chain ends.
        While ColorFondoParent = Color.Transparent AndAlso Cnt IsNot Nothing
            Cnt = Cnt.Parent
            If Cnt IsNot Nothing Then
                ColorFondoParent = Cnt.BackColor
            End If
        End While
        ' If every ancestor is transparent, the control's own BackColor is used.
        If ColorFondoParent = Color.Transparent Then ColorFondoParent = Me.BackColor
        ' Así obtengo el color de fondo en el peor de los casos posibles: un Parent con color Transparent
        mColorFondoResuelto = ColorFondoParent

        ' This must run after the fonts exist, because the height comes from the subtitle font
        ' size set above.
        ActualizarDimensiones()
    End Sub

    ''' <summary>
    ''' Unlike Estructura, this copy fills Descripcion with the subtitle text and does not set Index
    ''' or TipoElemento.
    ''' </summary>
    Public Function DevolverEstructura() As ModTiposTpv.EstructuraPLU
        Dim EstrucPLU As ModTiposTpv.EstructuraPLU
        EstrucPLU.AnchoImagen = mAnchoImagen
        EstrucPLU.AltoImagen = mAltoImagen
        EstrucPLU.Foto = mFoto
        EstrucPLU.ColorFondo = mColorFondo
        EstrucPLU.ColorLetra = mColorLetra
        EstrucPLU.TextoLinea1 = mTextoLinea1
        EstrucPLU.TextoLinea2 = mTextoLinea2
        EstrucPLU.TextoLinea3 = mTextoLinea3
        EstrucPLU.Subtitulo = mSubtitulo
        EstrucPLU.TextoSubtitulo = mTextoSubtitulo
        EstrucPLU.Codigo = mCodigo
        EstrucPLU.Descripcion = EstrucPLU.TextoSubtitulo
        EstrucPLU.Deshabilitado = mDeshabilitado
        DevolverEstructura = EstrucPLU
    End Function


    ''' <summary>
    ''' The control's size follows the image size, so callers set AnchoImagen and AltoImagen rather
    ''' than Width and Height.
    ''' </summary>
    Public Sub ActualizarDimensiones()
        Dim AltoCalculado As Integer = AltoDelControl(mAltoImagen, mSubtitulo)
        Dim AnchoCalculado As Integer = mAnchoImagen
        ' Writes only when the value differs, because each real change raises OnResize and marks
        ' the geometry dirty again.
        If AltoCalculado <> Me.Height Then
            Me.Height = AltoCalculado
        End If
        If AnchoCalculado <> Me.Width Then
            Me.Width = AnchoCalculado
        End If
    End Sub

    ''' <summary>
    ''' Adds the subtitle strip to the image height. For a 58-pixel image and the 6.5-point font, 2
    ''' + (2 + 9) gives 58 + 13 = 71.
    ''' </summary>
    Public Overloads Shared Function AltoDelControl(ByVal AltoImg As Integer, ByVal Subtitulo As Boolean) As Integer
        Dim AltoCalculado As Integer = AltoImg
        ' Incrementamos la altura en función de si tenemos subtítulo o no.
        If Subtitulo Then
            Const SeparacionSubtitulo As Integer = 2
            ' Reads the shared FontSizeSub, so the result depends on the last subtitle font
            ' computed by any instance.
            Dim AltoTitIntero As Integer = SeparacionSubtitulo + CInt(Math.Ceiling(FontSizeSub * 96 / 72))
            AltoCalculado += (SeparacionSubtitulo + AltoTitIntero)

        End If
        Return AltoCalculado

    End Function

    ''' <summary>
    ''' There is no horizontal margin; the control width equals the image width.
    ''' </summary>
    Public Overloads Shared Function AnchoDelControl(ByVal AnchoImg As Integer) As Integer
        ' En este caso el ancho de la imagen coincide con el ancho del control.
        Return AnchoImg
    End Function


    ''' <summary>
    ''' Maps a size index to a square edge and a subtitle flag: 0 gives 55, 1 gives 70, 2 gives 100,
    ''' all with a subtitle, while 3 gives 115 and 4 gives 150 without one.
    ''' </summary>
    Public Shared Sub DisenyoSegunTamanyo(EnumTamanyo As Decimal,
                                          ByRef Ancho As Integer, ByRef Alto As Integer, ByRef ConSubtitulo As Boolean)
        Select Case EnumTamanyo
            Case 0
                Ancho = 55
                Alto = Ancho
                ConSubtitulo = True
            Case 1
                Ancho = TamanyoPlu
                Alto = Ancho
                ConSubtitulo = True
            Case 2
                Ancho = 100
                Alto = Ancho
                ConSubtitulo = True
            Case 3
                Ancho = 115
                Alto = Ancho
                ConSubtitulo = False
            Case 4
                Ancho = 150
                Alto = Ancho
                ConSubtitulo = False
            ' Any other index, including fractional Decimal values, falls back to the size-1
            ' layout of 70 x 70 with a subtitle.
            Case Else
                Ancho = TamanyoPlu
                Alto = Ancho
                ConSubtitulo = True
        End Select
    End Sub

    ''' <summary>
    ''' Writes the fields directly instead of going through the property setters, so no clamping,
    ''' change checks or border rules apply to the incoming values.
    ''' </summary>
    Private Sub AsignarEstructura(Estructura As ModTiposTpv.EstructuraPLU)
        mAnchoImagen = Estructura.AnchoImagen
        mAltoImagen = Estructura.AltoImagen
        mFoto = Estructura.Foto
        ' The picture is decoded here because only the path is carried in the structure.
        mImagenFoto = zClsGraf.bCargarImagen(mFoto)
        mColorFondo = Estructura.ColorFondo
        mColorLetra = Estructura.ColorLetra
        mTextoLinea1 = Estructura.TextoLinea1
        mTextoLinea2 = Estructura.TextoLinea2
        mTextoLinea3 = Estructura.TextoLinea3
        mSubtitulo = Estructura.Subtitulo
        mTextoSubtitulo = Estructura.TextoSubtitulo
        mCodigo = Estructura.Codigo
        mIndiceContenedor = Estructura.Index
        mDeshabilitado = Estructura.Deshabilitado
        ' The geometry is computed straight away rather than on first paint, so the control has
        ' its final size as soon as the constructor returns.
        CalcularApariencia()
        ' The geometry was just rebuilt, so only an invalidate is needed.
        RedibujarControl(False)
    End Sub

    Private mTextoSubtitulo As String = ""


#Region "Metodos para pintar el subtitulo la descripcion o el numero o dejarlo pintado con el color de fondo"
    ''' <summary>
    ''' Comprueba si hay subtitulo que pintar y lo pinta y sino lo rellena con el color de fondo del control
    ''' </summary>
    Private Sub zRellenaSubtitulo(g As Graphics)
        ' Repaints the strip under the tile with the backdrop colour, so an empty subtitle leaves
        ' plain background.
        Using Brush As New System.Drawing.SolidBrush(mColorFondoResuelto)
            g.FillRectangle(Brush, ReSubt2)
        End Using

        If Not (String.IsNullOrEmpty(mTextoSubtitulo)) Then
            ' Uses non-antialiased grid-fitted rendering for the small subtitle font. This setting
            ' remains on the Graphics for the rest of this paint.
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
            Dim Format As New System.Drawing.StringFormat With {.FormatFlags = System.Drawing.StringFormatFlags.NoWrap, .Alignment = System.Drawing.StringAlignment.Center, .LineAlignment = System.Drawing.StringAlignment.Near}
            Using BrushSub As New System.Drawing.SolidBrush(mColorSubtitulo)
                g.DrawString(mTextoSubtitulo, FontSub, BrushSub, ReSubt, Format)
            End Using
            Format.Dispose()
        End If
    End Sub

#End Region


End Class
