Option Explicit On
Option Infer Off
Option Strict On

<Serializable()> _
<System.ComponentModel.DefaultProperty("AnchoImagen")> _
<System.ComponentModel.DefaultBindingProperty("Foto")> _
Public Class zPLUBalanza
    Inherits System.Windows.Forms.Control

#Region " Variables a nivel de clase " '---------------------------------------------------------------------------

    Public Enum enumTipoVisualizacion As Short
        GráficoYLetras = 0
        LetraYColor = 1
        Grafico = 2
        BalanzaNumCentro = 3
        BalanzaNumEsquina = 4
    End Enum
    Private EstadoPulsacion As zModTiposTPV.EstadosPulsacion = zModTiposTPV.EstadosPulsacion.Normal
    ''' <summary>
    ''' White at alpha 125 of 255, laid over the image area, lightens the key by about half while it
    ''' is pressed.
    ''' </summary>
    Private ColorFiltroPulsacion As Color = Color.FromArgb(125, 255, 255, 255)
    Private ReBrd As Rectangle, RePLU As Rectangle
    Private ReImg As Rectangle
    Private ReLin1 As Rectangle, ReLin2 As Rectangle, ReLin3 As Rectangle
    Private ReNumBal As Rectangle
    Private ReSubt As Rectangle, ReSubt2 As Rectangle
    Private FontLin As Font, FontSub As Font, FontNumBal As Font
    Private Const FontSizeLinIni As Single = 8
    Private Const FontSizeSubIni As Single = 6.5F
    Private FontSizeNumBalIni As Single = 28
    Private Const SeparacionSubtitulo As Integer = 2
    Private Const AnchoImagenIni As Integer = 58
    Private FontSizeLin As Single = 8
    Private FontSizeNumBal As Single = 8

    Private Shared FontSizeSub As Single = 6.5

    'Estado interno del control
    Private mImagenFoto As Image

    Private mRecalcularApariencia As Boolean

    'Estado externo del control (propiedades)
    Private mAnchoImagen, mAltoImagen As Integer
    Private mFoto As String
    Private mColorBorde As Color
    Private mTamanyoBorde As Integer
    Private mColorFondo As Color
    Private mColorDegradado As Boolean
    Private mColorLetra As Color
    Private mTextoLinea1 As String, mTextoLinea2 As String, mTextoLinea3 As String
    Private mSubtitulo As Boolean
    Private mNumeroBalanza As Integer
    Private mColorSubtitulo As Color
    Private mTextoSubtitulo As String

    Private mCodigo As String
    Private mIndiceContenedor As Integer

    Private mTipoVisualizacion As enumTipoVisualizacion = enumTipoVisualizacion.GráficoYLetras

    Private TeclaEnProcesoPulsacion As Boolean

#End Region '------------------------------------------------------------------------------------------------------

#Region " Inicialitzación del control "

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' With Opaque set and OnPaintBackground empty, nothing clears the control. OnPaint has to
        ' cover every pixel: the border, the image area, and the strip below via
        ' zRellenaSubtitulo.
        Me.SetStyle(ControlStyles.Opaque, True)
        ' Double buffering keeps the press and release repaints from flickering.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        ' With Selectable off and the TabIndex and TabStop overloads fixed at 0 and False, the key
        ' never takes focus when touched.
        Me.SetStyle(ControlStyles.Selectable, False)

        'Valores iniciales por defecto de las propiedades
        mAnchoImagen = AnchoImagenIni
        mAltoImagen = AnchoImagenIni
        mFoto = ""
        mImagenFoto = Nothing
        mColorBorde = Color.Black
        mTamanyoBorde = 1
        mColorFondo = Color.Green
        mColorDegradado = False
        mColorLetra = Color.White
        mTextoLinea1 = ""
        mTextoLinea2 = ""
        mTextoLinea3 = ""
        mSubtitulo = False
        mColorSubtitulo = Color.Black
        mTextoSubtitulo = ""
        ' Stays -1 until assigned; the numeric modes draw it as text.
        mNumeroBalanza = -1

        mCodigo = ""
        ' Stays -1 until assigned; Estructura passes it on unchanged as Index.
        mIndiceContenedor = -1
        'Add any initialization after the InitializeComponent() call.
        mRecalcularApariencia = True
    End Sub
    Public Sub New(ByVal Estructura As ModTiposTpv.EstructuraPLU)
        ' The defaults are set first; the structure then overwrites only the fields it carries.
        Me.New()
        AsignarEstructura(Estructura)
    End Sub

#End Region '-------------------------------------------------------------------------------------------------

#Region " Propiedades del control accesibles desde su editor de propiedades "

#Region " Propiedades generales "

    <System.ComponentModel.Category("Mireto"), _
    System.ComponentModel.Description("Ancho de la imagen, incluído el borde."), _
    System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
    Public Property AnchoImagen() As Integer
        Get
            Return mAnchoImagen
        End Get
        Set(ByVal Value As Integer)
            ' Zero or negative widths become 1.
            If Value <= 0 Then
                Value = 1
            End If
            If Value <> mAnchoImagen Then
                'Si el nuevo ancho de imagen es muy pequeño de manera que el borde pueda quedar más grande que toda la imagen,
                'se ataja en la propiedad de tamaño del borde, de manera que si se intenta poner un valor que
                'desborda la imagen, se le pone un valor mayor posible (la mitad del ancho de imagen) que es desde donde
                'el borde ocuparía media imagen por tener los 2 bordes, izquierdo y derecho opuestos.

                mAnchoImagen = Value

                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
    System.ComponentModel.Description("Alto de la imagen, incluído el borde."), _
    System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
    Public Property AltoImagen() As Integer
        Get
            Return mAltoImagen
        End Get
        Set(ByVal Value As Integer)
            ' Zero or negative heights become 1.
            If Value <= 0 Then
                Value = 1
            End If
            'NOTA: al poner el valor mínimo a 1 fijo que el alto de imagen no puede ser menor que 1, 
            'pero no implica que se ponga automaticamente 1 aquí, permite que el usuario me ponga
            'en el control un valor más grande que 1 y más pequeño que la altura imagen menos los bordes oopuestos
            If Value <> mAltoImagen Then
                mAltoImagen = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Ruta del fichero que contiene la imagen del PLU."), _
     System.ComponentModel.Bindable(True), _
     ComponentModel.DefaultValue("")> _
     Public Property Foto() As String
        Get
            Return mFoto
        End Get
        Set(ByVal Value As String)
            mFoto = Value
            ' Reloads the picture on every set, even when the path is the same.
            mImagenFoto = zClsGraf.bCargarImagen(mFoto)
            RedibujarControl(True)
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Color del borde de la imagen.")> _
    Public Property ColorBorde() As Color
        Get
            Return mColorBorde
        End Get
        Set(ByVal Value As Color)
            If Value <> mColorBorde Then
                mColorBorde = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Grueso en píxels del borde de la imagen.")> _
    Public Property TamanyoBorde() As Integer
        Get
            Return mTamanyoBorde
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then
                Value = 0
            End If
            ' Checked only when the border is set, against the width and height current at that
            ' moment.
            If (2 * Value) > mAnchoImagen Then
                ' CInt rounds halves to even, so with width 5 a border of 3 becomes CInt(2.5) = 2.
                ' Width 58 caps the border at 29.
                Value = CInt(mAnchoImagen / 2)
            End If
            ' Applied after the width cap, so the smaller of the two halves wins.
            If (2 * Value) > mAltoImagen Then
                Value = CInt(mAltoImagen / 2)
            End If
            If Value <> mTamanyoBorde Then
                mTamanyoBorde = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Color de fondo de la imagen"), _
     System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    Public Property ColorFondo() As Color
        Get
            Return mColorFondo
        End Get
        Set(ByVal value As Color)
            If value <> mColorFondo Then
                mColorFondo = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("Color OLE de fondo de la imagen"), _
      System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), _
      System.ComponentModel.Bindable(True), _
      ComponentModel.DefaultValue("")> _
     Public Property ColorFondoOle() As Integer
        Get
            ' ToOle returns the colour in OLE form. The setter always repaints, with no check for
            ' a change.
            Return ColorTranslator.ToOle(mColorFondo)
        End Get
        Set(ByVal value As Integer)
            mColorFondo = ColorTranslator.FromOle(value)
            RedibujarControl(True)
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Devuelve o establece si el color de fondo del PLU es liso o degradado")> _
    Public Property ColorDegradado() As Boolean
        Get
            Return mColorDegradado
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mColorDegradado Then
                mColorDegradado = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Color del texto sobre la imagen"), _
     System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    Public Property ColorLetra() As Color
        Get
            Return mColorLetra
        End Get
        Set(ByVal value As Color)
            If value <> mColorLetra Then
                mColorLetra = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("Color OLE del texto sobre la imagen."), _
      System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), _
      System.ComponentModel.Bindable(True), _
      ComponentModel.DefaultValue("")> _
     Public Property ColorLetraOle() As Integer
        Get
            Return ColorTranslator.ToOle(mColorLetra)
        End Get
        Set(ByVal value As Integer)
            mColorLetra = ColorTranslator.FromOle(value)
            RedibujarControl(True)
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Texto de la línea 1 sobre la imagen"), _
     System.ComponentModel.Bindable(True), _
     ComponentModel.DefaultValue("")> _
    Public Property TextoLinea1() As String
        Get
            Return mTextoLinea1
        End Get
        Set(ByVal value As String)
            ' In VB, string <> treats Nothing and "" as equal, so switching between them does not
            ' repaint.
            If value <> mTextoLinea1 Then
                mTextoLinea1 = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Texto de la línea 2 sobre la imagen"), _
     System.ComponentModel.Bindable(True), _
     ComponentModel.DefaultValue("")> _
    Public Property TextoLinea2() As String
        Get
            Return mTextoLinea2
        End Get
        Set(ByVal Value As String)
            If Value <> mTextoLinea2 Then
                mTextoLinea2 = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Texto de la línea 3 sobre la imagen"), _
     System.ComponentModel.Bindable(True), _
     ComponentModel.DefaultValue("")> _
    Public Property TextoLinea3() As String
        Get
            Return mTextoLinea3
        End Get
        Set(ByVal Value As String)
            If Value <> mTextoLinea3 Then
                mTextoLinea3 = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Devuelve o establece si el PLU tendrá o no subtítulo debajo de la imagen")> _
    Public Property Subtitulo() As Boolean
        Get
            Return mSubtitulo
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mSubtitulo Then
                mSubtitulo = Value
                RedibujarControl(True)
            End If
        End Set
    End Property


    <System.ComponentModel.Category("Mireto"), _
             System.ComponentModel.Description("Número de PLU de la balanza"), _
             System.ComponentModel.Bindable(True), _
             ComponentModel.DefaultValue("")> _
    Public Property NumeroBalanza() As Integer
        Get
            Return mNumeroBalanza
        End Get
        Set(ByVal value As Integer)
            If value <> mNumeroBalanza Then
                mNumeroBalanza = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
    System.ComponentModel.Description("Color del texto del subtítulo")> _
   Public Property ColorSubtitulo() As Color
        Get
            Return mColorSubtitulo
        End Get
        Set(ByVal Value As Color)
            If Value <> mColorSubtitulo Then
                mColorSubtitulo = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
   System.ComponentModel.Description("Texto del subtítulo debajo de la imagen"), _
   System.ComponentModel.Bindable(True), _
   ComponentModel.DefaultValue("")> _
  Public Property TextoSubtitulo() As String
        Get
            Return mTextoSubtitulo
        End Get
        Set(ByVal value As String)
            If value <> mTextoSubtitulo Then
                mTextoSubtitulo = value
                RedibujarControl(True)
            End If
        End Set
    End Property

#End Region

#End Region

#Region " Propiedades dentro del programa (no accesibles desde editor) "

    <System.ComponentModel.Category("Mireto"), _
 System.ComponentModel.Description("Código del PLU")> _
    Public Property Codigo() As String
        Get
            Return mCodigo
        End Get
        Set(ByVal value As String)
            ' Changing the code does not repaint; it only affects the element type reported by
            ' Estructura.
            mCodigo = value
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Index del PLU dentro de un ContenedorPLUs")> _
    Public Property IndiceEnContenedor() As Integer
        Get
            Return mIndiceContenedor
        End Get
        Set(ByVal value As Integer)
            mIndiceContenedor = value
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), _
     System.ComponentModel.Description("Estructura del PLU")> _
    Public ReadOnly Property Estructura() As ModTiposTpv.EstructuraPLU
        Get
            Dim Est As New ModTiposTpv.EstructuraPLU
            Est.AnchoImagen = mAnchoImagen
            Est.AltoImagen = mAltoImagen
            Est.Codigo = mCodigo
            Est.ColorFondo = mColorFondo
            Est.ColorLetra = mColorLetra
            Est.Foto = mFoto
            Est.TextoLinea1 = mTextoLinea1
            Est.TextoLinea2 = mTextoLinea2
            Est.TextoLinea3 = mTextoLinea3
            Est.Subtitulo = mSubtitulo
            Est.TextoSubtitulo = mTextoSubtitulo
            Est.Index = mIndiceContenedor
            Est.NumeroBalanza = mNumeroBalanza
            ' A key with no code is reported as an empty slot.
            If String.IsNullOrEmpty(mCodigo) Then
                Est.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLUVacio
            Else
                Est.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLU
            End If
            Return Est
        End Get
    End Property

    Public Property TipoVisualizacion As enumTipoVisualizacion
        Get
            Return mTipoVisualizacion
        End Get
        Set(ByVal Value As enumTipoVisualizacion)
            ' Refresh paints synchronously. The fonts and rectangles depend on the mode, so they
            ' are recalculated.
            If mTipoVisualizacion <> Value Then
                mTipoVisualizacion = Value
                mRecalcularApariencia = True
                Me.Refresh()
            End If
        End Set
    End Property


    ' Estas 2 propiedades no tienen un índice detrás como las propiedades normales;
    ' al no tener índice, no se crea una variable interna que le corresponda, siendo
    ' esto totalmente correcto ya que no queremos que estas propiedades almacenen ningún estado.
    ' Tampoco necesitan sobreescribirse como se hace más arriba con las otras propiedades del PLU.
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property TabIndex() As Integer
        Get
            Return 0
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property TabStop() As Boolean
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

#End Region

#Region " Métodos "

    Private Sub RedibujarControl(ByVal Recalcular As Boolean)
        If Recalcular = True Then
            mRecalcularApariencia = True 'El recálcul lo hará en el evento Paint cuándo realmente dibuje el control
        End If
        Me.Invalidate()
    End Sub


#Region " Eventos del control (Re-definir) "

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        ' Every size change, including the one made by ActualizarDimensiones, flags a
        ' recalculation.
        RedibujarControl(True)
    End Sub
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' The flag is cleared before CalcularApariencia because that call can resize the control.
        ' The resize raises OnResize, which sets the flag again, so the next paint recalculates
        ' with the new size. This stops once the sizes no longer change.
        If mRecalcularApariencia = True Then
            mRecalcularApariencia = False
            CalcularApariencia()
        End If

        Try
            ' Border 0 skips the fill; ReImg then covers the whole image.
            If mTamanyoBorde > 0 Then
                zRellenar(pe.Graphics, New SolidBrush(mColorBorde), ReBrd)
            End If

            ' GráficoYLetras, and any value outside the enum, fall through to Case Else.
            Select Case mTipoVisualizacion
                Case enumTipoVisualizacion.Grafico
                    DibujarControlSoloGrafico(pe)
                Case enumTipoVisualizacion.LetraYColor
                    DibujarControlLetraYColor(pe)
                Case enumTipoVisualizacion.BalanzaNumCentro
                    DibujarControlBalanzaNumeroSimple(pe)
                Case enumTipoVisualizacion.BalanzaNumEsquina
                    DibujarControlBalanzaNumeroGraf(pe)
                Case Else
                    DibujarControlLetraYGrafico(pe)
            End Select
        Catch ex As Exception
            ' para prevenir error GDI+ generico al redimensionar muy rapido cuando el con redondeado
        End Try
    End Sub

    ' Para optimizar el rendimiento, he incluido el overwrite del metodo de dibujo del fondo, 
    ' asignandolo vacio, para que no gaste tiempo de procesado. Es necesario pintarlo antes en el 
    ' metodo Paint (o asignarle el BackColor del padre del control). 
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)

    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        TeclaEnProcesoPulsacion = True
        EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado
        RedibujarControl(False)
        ' Update paints synchronously, so the lightened key is on screen before MouseDown handlers
        ' run, even if they then block the UI thread.
        Me.Update()
        MyBase.OnMouseDown(e)
    End Sub
    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        TeclaEnProcesoPulsacion = False
        EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        RedibujarControl(False)
        ' Same for release: the normal look is painted before MouseUp handlers run.
        Me.Update()
        MyBase.OnMouseUp(e)
    End Sub
    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        ' Sliding off a pressed key restores the normal look. The flag keeps a leave without a
        ' prior press from repainting.
        If TeclaEnProcesoPulsacion Then
            TeclaEnProcesoPulsacion = False
            EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
            RedibujarControl(False)
        End If
        MyBase.OnMouseLeave(e)
    End Sub

#End Region

    Private Sub DibujarControlLetraYGrafico(ByVal pe As System.Windows.Forms.PaintEventArgs)
        'Color fondo
        If Not mColorDegradado = True Then
            zRellenar(pe.Graphics, New SolidBrush(mColorFondo), ReImg)
        Else
            ' 90 degrees runs the gradient from top to bottom, going from ColorClareado(+30) to
            ' ColorClareado(-30). LinearGradientBrush throws on a zero-width or zero-height
            ' rectangle, and the Try in OnPaint absorbs it.
            Dim LgBr As New System.Drawing.Drawing2D.LinearGradientBrush(ReImg, zClsGraf.ColorClareado(mColorFondo, 30), zClsGraf.ColorClareado(mColorFondo, -30), 90.0F)
            zRellenar(pe.Graphics, LgBr, ReImg)

        End If

        'Fotografia
        If Not mImagenFoto Is Nothing Then
            pe.Graphics.DrawImage(mImagenFoto, ReImg)
        End If

        ' The filter is drawn after the picture and before the text, so it lightens the picture
        ' but not the text.
        If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
            zRellenar(pe.Graphics, New SolidBrush(ColorFiltroPulsacion), ReImg)
        End If

        'Texto. 
        'Determinamos las líneas a imprimir porque no usamos el set/get de las propiedades, en tiempo
        'de programación por lo que estas no son controladas por el control ni ajustadas a sus valores límite.

        'Configurem el format de l'strign que sempre és el mateix.
        Dim sf As New System.Drawing.StringFormat
        sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap
        sf.Alignment = System.Drawing.StringAlignment.Center

        Dim SolidBr As New System.Drawing.SolidBrush(mColorLetra)

        pe.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit

        sf.LineAlignment = System.Drawing.StringAlignment.Far
        pe.Graphics.DrawString(mTextoLinea1, FontLin, SolidBr, ReLin1, sf)
        sf.LineAlignment = System.Drawing.StringAlignment.Center
        pe.Graphics.DrawString(mTextoLinea2, FontLin, SolidBr, ReLin2, sf)
        sf.LineAlignment = System.Drawing.StringAlignment.Near
        pe.Graphics.DrawString(mTextoLinea3, FontLin, SolidBr, ReLin3, sf)

        If mSubtitulo = True Then
            'Color fondo
            'Rellenamos con un rectangulo del color de fondo del Parent
            zRellenaSubtitulo(pe, sf)
        End If

        SolidBr.Dispose()
        sf.Dispose()
    End Sub

    Private Sub DibujarControlSoloGrafico(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' Dibujamos solamente una imagen sin ningún texto

        'Color fondo
        If Not mColorDegradado = True Then
            zRellenar(pe.Graphics, New SolidBrush(mColorFondo), ReImg)
        Else
            Dim LgBr As New System.Drawing.Drawing2D.LinearGradientBrush(ReImg, zClsGraf.ColorClareado(mColorFondo, 30), zClsGraf.ColorClareado(mColorFondo, -30), 90.0F)
            zRellenar(pe.Graphics, LgBr, ReImg)
        End If

        'Fotografia
        If Not mImagenFoto Is Nothing Then
            pe.Graphics.DrawImage(mImagenFoto, ReImg)
            If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                zRellenar(pe.Graphics, New SolidBrush(ColorFiltroPulsacion), ReImg)
            End If
            ' Whenever a picture is loaded, this Return skips both the text lines and the
            ' subtitle; text is shown only when there is no picture.
            Return
        End If

        'Texto. 
        'Determinamos las líneas a imprimir porque no usamos el set/get de las propiedades, en tiempo
        'de programación por lo que estas no son controladas por el control ni ajustadas a sus valores límite.

        'Configurem el format de l'strign que sempre és el mateix.
        Dim sf As New System.Drawing.StringFormat
        sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap
        sf.Alignment = System.Drawing.StringAlignment.Center

        Dim SolidBr As New System.Drawing.SolidBrush(mColorLetra)

        pe.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit

        sf.LineAlignment = System.Drawing.StringAlignment.Far
        pe.Graphics.DrawString(mTextoLinea1, FontLin, SolidBr, ReLin1, sf)
        sf.LineAlignment = System.Drawing.StringAlignment.Center
        pe.Graphics.DrawString(mTextoLinea2, FontLin, SolidBr, ReLin2, sf)
        sf.LineAlignment = System.Drawing.StringAlignment.Near
        pe.Graphics.DrawString(mTextoLinea3, FontLin, SolidBr, ReLin3, sf)

        If mSubtitulo = True Then
            'Color fondo
            'Rellenamos con un rectangulo del color de fondo del Parent
            zRellenaSubtitulo(pe, sf)
        End If
        SolidBr.Dispose()
        sf.Dispose()
    End Sub

    Private Sub DibujarControlLetraYColor(ByVal pe As System.Windows.Forms.PaintEventArgs)
        'Color fondo
        If Not mColorDegradado = True Then
            zRellenar(pe.Graphics, New SolidBrush(mColorFondo), ReImg)
        Else
            Dim LgBr As New System.Drawing.Drawing2D.LinearGradientBrush(ReImg, zClsGraf.ColorClareado(mColorFondo, 30), zClsGraf.ColorClareado(mColorFondo, -30), 90.0F)
            zRellenar(pe.Graphics, LgBr, ReImg)
        End If

        'Si no hay ni linea1 ni linea2 ni linea3 al menos pintamos la fotografia unicamente.
        'Si si que hay alguna línea, no pintamos la imagen y únicamente el color y el texto.
        If String.IsNullOrEmpty(mTextoLinea1) AndAlso String.IsNullOrEmpty(mTextoLinea2) AndAlso String.IsNullOrEmpty(mTextoLinea3) AndAlso
            Not mImagenFoto Is Nothing Then

            'Fotografia
            pe.Graphics.DrawImage(mImagenFoto, ReImg)
            If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                zRellenar(pe.Graphics, New SolidBrush(ColorFiltroPulsacion), ReImg)
            End If
        Else
            ' The filter goes over the background before the text, so the text itself is not
            ' lightened.
            If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                zRellenar(pe.Graphics, New SolidBrush(ColorFiltroPulsacion), ReImg)
            End If

            'Texto. 
            'Determinamos las líneas a imprimir porque no usamos el set/get de las propiedades, en tiempo
            'de programación por lo que estas no son controladas por el control ni ajustadas a sus valores límite.

            'Configurem el format de l'strign que sempre és el mateix.
            Dim sf As New System.Drawing.StringFormat
            sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap
            sf.Alignment = System.Drawing.StringAlignment.Center

            Dim SolidBr As New System.Drawing.SolidBrush(mColorLetra)

            pe.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit

            sf.LineAlignment = System.Drawing.StringAlignment.Far
            pe.Graphics.DrawString(mTextoLinea1, FontLin, SolidBr, ReLin1, sf)
            sf.LineAlignment = System.Drawing.StringAlignment.Center
            pe.Graphics.DrawString(mTextoLinea2, FontLin, SolidBr, ReLin2, sf)
            sf.LineAlignment = System.Drawing.StringAlignment.Near
            pe.Graphics.DrawString(mTextoLinea3, FontLin, SolidBr, ReLin3, sf)

            If mSubtitulo = True Then
                'Color fondo
                'Rellenamos con un rectangulo del color de fondo del Parent
                zRellenaSubtitulo(pe, sf)
            End If
            SolidBr.Dispose()
            sf.Dispose()
        End If
    End Sub

    Private Sub DibujarControlBalanzaNumeroSimple(ByVal pe As System.Windows.Forms.PaintEventArgs)
        'Color fondo
        If Not mColorDegradado = True Then
            zRellenar(pe.Graphics, New SolidBrush(mColorFondo), ReImg)
        Else
            Dim LgBr As New System.Drawing.Drawing2D.LinearGradientBrush(ReImg, zClsGraf.ColorClareado(mColorFondo, 30), zClsGraf.ColorClareado(mColorFondo, -30), 90.0F)
            zRellenar(pe.Graphics, LgBr, ReImg)
        End If

        'Fotografia
        If Not mImagenFoto Is Nothing Then
            pe.Graphics.DrawImage(mImagenFoto, ReImg)
        End If

        If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
            zRellenar(pe.Graphics, New SolidBrush(ColorFiltroPulsacion), ReImg)
        End If


        Dim sf As New System.Drawing.StringFormat
        sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap
        sf.Alignment = System.Drawing.StringAlignment.Center

        Dim SolidBr As New System.Drawing.SolidBrush(mColorLetra)

        pe.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit
        sf.LineAlignment = System.Drawing.StringAlignment.Center

        ' The number is drawn as it is, including the initial -1 when it has never been assigned.
        pe.Graphics.DrawString(mNumeroBalanza.ToString, FontNumBal, SolidBr, ReNumBal, sf)
        sf.LineAlignment = System.Drawing.StringAlignment.Near
        pe.Graphics.DrawString(mTextoLinea1, FontLin, SolidBr, ReLin1, sf)
        sf.LineAlignment = System.Drawing.StringAlignment.Far
        pe.Graphics.DrawString(mTextoLinea2, FontLin, SolidBr, ReLin2, sf)

        If mSubtitulo = True Then
            'Color fondo
            'Rellenamos con un rectangulo del color de fondo del Parent
            zRellenaSubtitulo(pe, sf)
        End If
        SolidBr.Dispose()
        sf.Dispose()
    End Sub

    Private Sub DibujarControlBalanzaNumeroGraf(ByVal pe As System.Windows.Forms.PaintEventArgs)
        'Color fondo
        If Not mColorDegradado = True Then
            zRellenar(pe.Graphics, New SolidBrush(mColorFondo), ReImg)
        Else
            Dim LgBr As New System.Drawing.Drawing2D.LinearGradientBrush(ReImg, zClsGraf.ColorClareado(mColorFondo, 30), zClsGraf.ColorClareado(mColorFondo, -30), 90.0F)
            zRellenar(pe.Graphics, LgBr, ReImg)
        End If

        'Fotografia
        If Not mImagenFoto Is Nothing Then
            pe.Graphics.DrawImage(mImagenFoto, ReImg)
        End If

        If EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
            zRellenar(pe.Graphics, New SolidBrush(ColorFiltroPulsacion), ReImg)
        End If

        Dim sf As New System.Drawing.StringFormat
        sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap
        Dim SolidBr As New System.Drawing.SolidBrush(mColorLetra)

        pe.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit
        sf.LineAlignment = System.Drawing.StringAlignment.Near
        sf.Alignment = System.Drawing.StringAlignment.Near
        ' Near and Near put the number in the top-left corner of the top half.
        pe.Graphics.DrawString(mNumeroBalanza.ToString, FontNumBal, SolidBr, ReNumBal, sf)
        sf.LineAlignment = System.Drawing.StringAlignment.Far
        sf.Alignment = System.Drawing.StringAlignment.Center
        pe.Graphics.DrawString(mTextoLinea1, FontLin, SolidBr, ReLin1, sf)
        sf.LineAlignment = System.Drawing.StringAlignment.Far
        sf.Alignment = System.Drawing.StringAlignment.Center
        ' Alignment is left at Center, and zRellenaSubtitulo uses it for the subtitle.
        pe.Graphics.DrawString(mTextoLinea2, FontLin, SolidBr, ReLin2, sf)

        If mSubtitulo = True Then
            'Color fondo
            'Rellenamos con un rectangulo del color de fondo del Parent
            zRellenaSubtitulo(pe, sf)
        End If
        SolidBr.Dispose()
        sf.Dispose()
    End Sub

    Private Sub CalcularApariencia()
        ' Rutina que calcula los diferentes tamaños; se llama al pintar tras modificar las propiedades.
        
        'Calculamos totes les mides
        ReBrd = Rectangle.FromLTRB(0, 0, mAnchoImagen, mAltoImagen)
        ' With border 1 and a 58x58 image this is (1,1) to (57,57), a 56x56 area inside the border
        ' fill of ReBrd.
        ReImg = Rectangle.FromLTRB(mTamanyoBorde, mTamanyoBorde, mAnchoImagen - mTamanyoBorde, mAltoImagen - mTamanyoBorde)

        'Calculamos alcada del text
        ' The line font scales with the image width against a 58-pixel base: width 58 gives 8
        ' pt, width 116 gives 16 pt.
        FontSizeLin = mAnchoImagen * FontSizeLinIni / 58
        ' Font rejects a size of 0. AsignarEstructura writes the width without the setter's
        ' clamp, so a width of 0 can reach here, and it falls back to 8.
        If FontSizeLin <= 0 Then FontSizeLin = 8
        If FontLin IsNot Nothing Then FontLin.Dispose()
        FontLin = New System.Drawing.Font("Arial", FontSizeLin, FontStyle.Bold, GraphicsUnit.Point)
        If mTipoVisualizacion = enumTipoVisualizacion.BalanzaNumCentro Then
            FontSizeNumBalIni = 28
            FontSizeNumBal = mAnchoImagen * FontSizeNumBalIni / 58
            If FontNumBal IsNot Nothing Then FontNumBal.Dispose()
            FontNumBal = New System.Drawing.Font("Arial", FontSizeNumBal, FontStyle.Bold, GraphicsUnit.Point)
            ReNumBal = Rectangle.FromLTRB(0, 0, mAnchoImagen, mAltoImagen)
            ReLin1 = Rectangle.FromLTRB(0, 0, mAnchoImagen, CInt(mAltoImagen / 4))
            ReLin2 = Rectangle.FromLTRB(0, CInt(3 * mAltoImagen / 4), mAnchoImagen, mAltoImagen)
        ElseIf mTipoVisualizacion = enumTipoVisualizacion.BalanzaNumEsquina Then
            FontSizeNumBalIni = 20
            ' 20 pt at width 58. The number takes the top half, drawn from the top-left corner,
            ' and the two lines share the bottom half.
            FontSizeNumBal = mAnchoImagen * FontSizeNumBalIni / 58
            If FontNumBal IsNot Nothing Then FontNumBal.Dispose()
            FontNumBal = New System.Drawing.Font("Arial", FontSizeNumBal, FontStyle.Bold, GraphicsUnit.Point)
            ReNumBal = Rectangle.FromLTRB(0, 0, mAnchoImagen, CInt(mAltoImagen / 2))
            ReLin1 = Rectangle.FromLTRB(0, CInt(mAltoImagen / 2), mAnchoImagen, CInt(3 * mAltoImagen / 4))
            ReLin2 = Rectangle.FromLTRB(0, ReLin1.Bottom, mAnchoImagen, mAltoImagen)
        Else
            ' Three bands of a third each; height 58 gives 0 to 19, 19 to 39 and 39 to 58. The
            ' bands span the full image, border included, not just ReImg.
            ReLin1 = Rectangle.FromLTRB(0, 0, mAnchoImagen, CInt(mAltoImagen / 3))
            ReLin2 = Rectangle.FromLTRB(0, ReLin1.Bottom, mAnchoImagen, CInt(2 * mAltoImagen / 3))
            ReLin3 = Rectangle.FromLTRB(0, ReLin2.Bottom, mAnchoImagen, mAltoImagen)
        End If

        'Calculamos alcada subtitol
        If mSubtitulo Then
            'Actualizamos el tamaño del texto imprimir
            FontSizeSub = mAnchoImagen * FontSizeSubIni / 58
            If FontSub IsNot Nothing Then FontSub.Dispose()
            FontSub = New System.Drawing.Font("Arial", FontSizeSub, FontStyle.Bold, GraphicsUnit.Point)
            'Actualizamos las dimensiones del superior rectangulo del nombre plu
            Dim iRectNomY, iRectNomH As Integer
            iRectNomY = mAltoImagen + SeparacionSubtitulo

            ' Converts points to pixels at 96 per inch. At width 58 the font is 6.5 pt and
            ' Ceiling(6.5 * 96 / 72) = 9, so the strip is 11 pixels high and runs from y 60 to 71.
            iRectNomH = SeparacionSubtitulo + CInt(Math.Ceiling(FontSub.Size * 96 / 72))

            ReSubt = Rectangle.FromLTRB(0, iRectNomY, mAnchoImagen, iRectNomY + iRectNomH)
            ' Height here is still the size from before ActualizarDimensiones below. When that
            ' call changes it, OnResize flags another recalculation, which rebuilds this
            ' rectangle.
            ReSubt2 = Rectangle.FromLTRB(0, mAltoImagen, mAnchoImagen, Height)
        End If

        ActualizarDimensiones()

        ' Taken after ActualizarDimensiones so that it matches the new size.
        RePLU = Rectangle.FromLTRB(0, 0, Width, Height)
    End Sub

    Public Function DevolverEstructura() As ModTiposTpv.EstructuraPLU
        'Para retornar las propiedades publicas del PLU mediante una estructura:
        Dim Estructura As New ModTiposTpv.EstructuraPLU
        Estructura.AnchoImagen = mAnchoImagen
        Estructura.AltoImagen = mAltoImagen
        Estructura.Foto = mFoto
        Estructura.ColorFondo = mColorFondo
        Estructura.ColorLetra = mColorLetra
        Estructura.TextoLinea1 = mTextoLinea1
        Estructura.TextoLinea2 = mTextoLinea2
        Estructura.TextoLinea3 = mTextoLinea3
        Estructura.Subtitulo = mSubtitulo
        Estructura.TextoSubtitulo = mTextoSubtitulo
        Estructura.Codigo = mCodigo
        ' Unlike Estructura, this fills Descripcion from the subtitle and leaves Index,
        ' TipoElemento and NumeroBalanza unset.
        Estructura.Descripcion = Estructura.TextoSubtitulo
        Return Estructura
    End Function

    Public Sub ActualizarDimensiones()

        Dim lNewHeight As Integer
        Dim lNewWidth As Integer

        ' The width always equals the image width; the height adds the subtitle strip when it is
        ' shown.
        lNewHeight = zPLUBalanza.AltoDelControl(mAltoImagen, mSubtitulo)
        lNewWidth = mAnchoImagen

        ' Comparing first avoids setting a size equal to the current one, which would raise
        ' another resize for nothing.
        If lNewHeight <> Height Then
            Height = lNewHeight
        End If

        If lNewWidth <> Width Then
            Width = lNewWidth
        End If

    End Sub

    ' Suplimentary sizes calculation to allow modif. 
    Public Shared Function AltoDelControl(ByVal AltoImg As Integer, ByVal Subtitulo As Boolean) As Integer
        AltoDelControl = AltoImg
        If Subtitulo Then
            Dim iSeparacionSubtitulo As Integer = SeparacionSubtitulo
            ' FontSizeSub is Shared, so this uses the size last written by any instance that
            ' calculated a subtitle, not necessarily this one. At 6.5 it gives 2 + Ceiling(8.67) =
            ' 11, so a 58-high image with subtitle gives 58 + 2 + 11 = 71.
            Dim iRectNomH As Integer = SeparacionSubtitulo + CInt(Math.Ceiling(FontSizeSub * 96 / 72))
            AltoDelControl += iSeparacionSubtitulo + iRectNomH
        End If
    End Function

    Public Shared Function AnchoDelControl(ByVal AnchoImg As Integer) As Integer
        AnchoDelControl = AnchoImg
    End Function


    Private Sub AsignarEstructura(ByVal Estructura As ModTiposTpv.EstructuraPLU)
        'Para asignar desde fuera las propiedades de los plus.
        mAnchoImagen = Estructura.AnchoImagen
        mAltoImagen = Estructura.AltoImagen
        mFoto = Estructura.Foto
        mImagenFoto = zClsGraf.bCargarImagen(mFoto)
        mColorFondo = Estructura.ColorFondo
        mColorLetra = Estructura.ColorLetra
        mTextoLinea1 = Estructura.TextoLinea1
        mTextoLinea2 = Estructura.TextoLinea2
        mTextoLinea3 = Estructura.TextoLinea3
        mSubtitulo = Estructura.Subtitulo
        mTextoSubtitulo = Estructura.TextoSubtitulo
        mNumeroBalanza = Estructura.NumeroBalanza

        mCodigo = Estructura.Codigo
        mIndiceContenedor = Estructura.Index
        ' Calculated here rather than at paint, so the control already has its final Width and
        ' Height once it is constructed.
        CalcularApariencia()
        RedibujarControl(False)
    End Sub

    Private Sub zRellenaSubtitulo(ByVal pe As System.Windows.Forms.PaintEventArgs, ByVal sf As StringFormat)
        'Cuándo trabajaba con controles Frame (Líneas) por debajo, no podía dibujar el rectangulo
        'con color Transparent (se tragaba el contenido previamente dibujado por el frame mientras no hubiera vuelta
        'a pintar el Frame. Por eso anteriormente hacía uso del parent para acceder a su color de fondo y pintar con el.
        'Ahora se gana en rapidez de entorno de diseño al no usar un frame como línea sino el color de fondo directamente.
        '-El problema es que la variable parent sólo se lee en tiempo de pintado al poder no ser Parent, Nothing,
        '   como más completo sería ver que no sea nothing ni tampoco si es Parent agotamos la recursividad.
        'Si diera problemas futuros en este control hay que volver atrás y coger clases de control, con parent.

        Dim Col As Color
        ' Parent is read without a check, so this expects the control to be inside a parent when
        ' it paints.
        Col = Parent.BackColor
        Dim ParAct As Control = Parent

        ' Walks up the parents until one has a BackColor other than Transparent. If none does, the
        ' control's own BackColor is used.
        While Col = Color.Transparent And ParAct IsNot Nothing
            ParAct = ParAct.Parent
            If ParAct IsNot Nothing Then
                Col = ParAct.BackColor
            End If
        End While
        If Col = Color.Transparent Then
            Col = BackColor
        End If

        ' ReSubt2 runs from the bottom of the image to the bottom of the control. Filling it is
        ' the only thing that clears this strip, since the background is never painted.
        zRellenar(pe.Graphics, New System.Drawing.SolidBrush(Col), ReSubt2)

        'Impresión del texto
        If mTextoSubtitulo <> "" Then
            ' The subtitle is drawn without antialiasing, unlike the text lines on the image.
            pe.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
            ' Only the vertical alignment is changed here. The horizontal alignment comes from the
            ' caller, and every caller passes Center.
            sf.LineAlignment = System.Drawing.StringAlignment.Near

            Using BrSub As New SolidBrush(mColorSubtitulo)
                pe.Graphics.DrawString(mTextoSubtitulo, FontSub, BrSub, ReSubt, sf)
            End Using
        End If
    End Sub

    Private Shared Sub zRellenar(ByVal g As Graphics, ByVal Br As Brush, ByVal Re As Rectangle)
        Try
            g.FillRectangle(Br, Re)
        Finally
            Br.Dispose()
        End Try
    End Sub

#End Region

End Class
