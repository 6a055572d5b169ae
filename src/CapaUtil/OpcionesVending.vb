' Draws a touch-style option button for a vending or point-of-sale screen, with a shaded base, a
' gradient body and border, a coloured circle, a description and a price badge. Every visual and
' data property except the price font, price format, shadow and border sizes is forwarded to a
' held IOpcionesTPVVisualizacion object, which EstablecerPropiedades can swap for an external one.
' Mouse down and up change the pressed flag and the selection state, then call Refresh, and
' OnPaint rebuilds the whole picture from that state each time.
Imports System.ComponentModel

<DefaultEvent("Click")> _
Partial Public Class OpcionesVending
    Inherits UserControl
    Implements IOpcionesTPVVisualizacion
    ''' <summary>
    ''' Floor applied by the MinimumSize override; the constructor also assigns it so the control
    ''' starts at least 40x40.
    ''' </summary>
    Private Shared szMinimaForzada As Size = New Size(40, 40)
    Private mSombraTamanyo As Integer
    Private mTamanyoBorde As Integer
    Private mBotonColorFinGradiente As Color
    Private mPrecioFormato As String
    Private mPrecioFont As Font
    Private mPulsado As Boolean
    ''' <summary>
    ''' Backing object for most properties; the control stores no copy of these values, so whatever
    ''' object is held here is what gets painted.
    ''' </summary>
    Private mIOpcion As IOpcionesTPVVisualizacion

#Region "Inicialización"

    Public Sub New()
        InitializeComponent()
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        'Inicializar
        mIOpcion = New OpcionesTpvVisuaizacionNeutro With {.ColorLetra = Color.Black, .ColorRedonda = Color.GreenYellow,
                                                           .ColorCirculoSeleccionado = Color.GreenYellow,
                                                           .ColorFondo = Color.Silver, .ColorFondoPrecio = Color.White,
                                                           .ColorPrecio = ForeColor, .Descripcion = "",
                                                           .drDatos = Nothing, .MantenerSeleccion = False,
                                                           .Precio = 0, .Seleccionado = False}

        Font = New Font(Font.FontFamily, 16)
        ' The price font starts as the same 16-point Font object assigned to the control.
        mPrecioFont = Font
        mSombraTamanyo = 10
        mTamanyoBorde = 3
        ' Gradient end colour is computed once here from the initial ColorFondo; setting
        ' ColorFondo or calling EstablecerPropiedades later does not recompute it.
        mBotonColorFinGradiente = ControlPaint.LightLight(ControlPaint.LightLight(ControlPaint.LightLight(mIOpcion.ColorFondo)))
        BackColor = Color.Transparent
        MinimumSize = szMinimaForzada
        mPrecioFormato = "{0:0.00} €"
        mPulsado = False
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        mPulsado = True
        ' With MantenerSeleccion each press toggles the selection and OnMouseUp keeps it, giving a
        ' checkbox; without it the option is selected only while the button is held.
        If MantenerSeleccion = True Then
            mIOpcion.Seleccionado = Not mIOpcion.Seleccionado
        Else
            mIOpcion.Seleccionado = True
        End If
        ' Refresh repaints immediately so the pressed, shrunken look appears during the click
        ' rather than after it.
        Refresh()
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        mPulsado = False
        If Not MantenerSeleccion Then
            mIOpcion.Seleccionado = False
        End If
        Refresh()
    End Sub
#End Region

#Region "Nuevas Propiedades"

    <Category("Mireto"), Description("PrecioFont")>
    Public Property FontPrecio() As Font
        Get
            Return mPrecioFont
        End Get
        Set(ByVal value As Font)
            mPrecioFont = value
            Refresh()
        End Set
    End Property

    <Category("Mireto"), Description("PrecioFont")>
    Public Property ColorPrecio() As Color Implements IOpcionesTPVVisualizacion.ColorPrecio
        Get
            ' Read through late binding on Object rather than through the interface member.
            Return CObj(mIOpcion).ColorPrecio
        End Get
        Set(ByVal value As Color)
            CObj(mIOpcion).ColorPrecio = value
            Refresh()
        End Set
    End Property

    <Category("Mireto"), Description("PrecioFont")>
    Public Property ColorFondoPrecio() As Color Implements IOpcionesTPVVisualizacion.ColorFondoPrecio
        Get
            Return CObj(mIOpcion).ColorFondoPrecio
        End Get
        Set(ByVal value As Color)
            CObj(mIOpcion).ColorFondoPrecio = value
            Refresh()
        End Set
    End Property

    <Category("Mireto"), Description("ForeColor")>
    Public Property ColorLetra() As Color Implements IOpcionesTPVVisualizacion.ColorLetra
        Get
            Return mIOpcion.ColorLetra
        End Get
        Set(ByVal value As Color)
            mIOpcion.ColorLetra = value
            Refresh()
        End Set
    End Property

    <Category("Mireto"), Description("Precio")>
    Public Property PrecioFormato() As String
        Get
            Return mPrecioFormato
        End Get
        Set(ByVal value As String)
            ' An unchanged value is ignored, so no repaint happens.
            If mPrecioFormato <> value Then
                mPrecioFormato = value
                If Not value.Contains("{0") Then
                    ' Text without a "{0" placeholder becomes a suffix of the default pattern,
                    ' e.g. "IVA" gives "{0:0.00}€IVA", so the price is always shown.
                    mPrecioFormato = "{0:0.00}€" & value
                End If
                Refresh()
            End If
        End Set
    End Property

    Public Overrides Property MinimumSize() As Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(ByVal value As Size)
            ' Each dimension is raised to the 40-pixel floor independently, e.g. a request of
            ' 10x60 becomes 40x60.
            value.Height = Math.Max(value.Height, szMinimaForzada.Height)
            value.Width = Math.Max(value.Width, szMinimaForzada.Width)
            If value <> MinimumSize Then
                MyBase.MinimumSize = value
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Tamaño de la Sombra")>
    Public Property SombraTamanyo() As Integer
        Get
            Return mSombraTamanyo
        End Get
        Set(ByVal value As Integer)
            mSombraTamanyo = value
            ' Outside the designer the new size only shows on the next repaint triggered by
            ' something else.
            If DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Grosor del borde ")>
    Public Property BordeTamanyo() As Integer
        Get
            Return mTamanyoBorde
        End Get
        Set(ByVal value As Integer)
            mTamanyoBorde = value
            If DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Seleccionado"),
    Bindable(True, BindingDirection.OneWay)>
    Public Property Seleccionado() As Boolean Implements IOpcionesTPVVisualizacion.Seleccionado
        Get
            Return mIOpcion.Seleccionado
        End Get
        Set(ByVal value As Boolean)
            mIOpcion.Seleccionado = value
            Refresh()
        End Set
    End Property

    <Category("Mireto"), Description("Color de la redonda")>
    Public Property ColorRedonda() As Color Implements IOpcionesTPVVisualizacion.ColorRedonda
        Get
            Return mIOpcion.ColorRedonda
        End Get
        Set(value As Color)
            If mIOpcion.ColorRedonda <> value Then
                mIOpcion.ColorRedonda = value
                Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Color de la redonda seleccionada")>
    Public Property ColorCirculoSeleccionado() As Color Implements IOpcionesTPVVisualizacion.ColorCirculoSeleccionado
        Get
            Return CObj(mIOpcion).ColorCirculoSeleccionado
        End Get
        Set(value As Color)
            If CType(CObj(mIOpcion).ColorCirculoSeleccionado, Color) <> value Then
                CObj(mIOpcion).ColorCirculoSeleccionado = value
                Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Texto"),
    Bindable(True, BindingDirection.OneWay)>
    Public Property Descripcion() As String Implements IOpcionesTPVVisualizacion.Descripcion
        Get
            Return mIOpcion.Descripcion
        End Get
        Set(ByVal value As String)
            If mIOpcion.Descripcion <> value Then
                mIOpcion.Descripcion = value
                Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Precio ")>
    Public Property Precio() As Decimal Implements IOpcionesTPVVisualizacion.Precio
        Get
            Return mIOpcion.Precio
        End Get
        Set(ByVal value As Decimal)
            If mIOpcion.Precio <> value Then
                mIOpcion.Precio = value
                Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Color inicial Gradiente del fondo habilitado/Deshabilitado ")>
    Public Property ColorFondo() As Color Implements IOpcionesTPVVisualizacion.ColorFondo
        Get
            Return mIOpcion.ColorFondo
        End Get
        Set(ByVal value As Color)
            If mIOpcion.ColorFondo <> value Then
                mIOpcion.ColorFondo = value
                Refresh()
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Mantener selección  ")>
    Public Property MantenerSeleccion() As Boolean Implements IOpcionesTPVVisualizacion.MantenerSeleccion
        Get
            Return mIOpcion.MantenerSeleccion
        End Get
        Set(value As Boolean)
            If mIOpcion.MantenerSeleccion <> value Then
                mIOpcion.MantenerSeleccion = value
                Refresh()
            End If
        End Set
    End Property

    Public Property drDatos() As System.Data.DataRow Implements IOpcionesTPVVisualizacion.drDatos
        Get
            Return mIOpcion.drDatos
        End Get
        Set(value As System.Data.DataRow)
            ' The data row is only carried along with the option; painting never reads it, so no
            ' Refresh is needed.
            mIOpcion.drDatos = value
        End Set
    End Property

    Public Sub EstablecerPropiedades(ByVal iOpc As IOpcionesTPVVisualizacion) Implements IOpcionesTPVVisualizacion.EstablecerPropiedades
        SuspendLayout()
        ' Stores the passed object itself, so later property reads and writes go to it; no repaint
        ' is requested here.
        mIOpcion = iOpc
        ResumeLayout()
    End Sub

#End Region

#Region "Pintar"

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Dim rInferiorTapasDarkDark, rInterior As Rectangle
        Dim gpTapaDarkDark As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath
        Dim gpBoton As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath
        ' Drawing starts two pixels in from the top-left corner while keeping the full client
        ' size.
        Dim rBoton As Rectangle = New Rectangle(2, 2, ClientSize.Width, ClientSize.Height)

        'Comprobamos si esta presionado en ese caso lo dibujamos un poco mas pequeño y desplazado a la codenada 0,0
        If mPulsado Then
            ' In default matrix order the translation is applied in the scaled space, so the
            ' pressed button shrinks to 95% and shifts slightly right and down, giving a pushed-in
            ' look.
            g.ScaleTransform(0.95F, 0.95F)
            g.TranslateTransform(ClientSize.Width * 0.025, ClientSize.Height * 0.05)
        End If

        'Tapa inferior color más oscuro
        rInferiorTapasDarkDark = New Rectangle(rBoton.Location, rBoton.Size)
        ' The shadow occupies the lower half, e.g. client height 100 gives height 50 starting at Y
        ' 52.
        rInferiorTapasDarkDark.Height \= 2
        rInferiorTapasDarkDark.Y += rInferiorTapasDarkDark.Height
        gpTapaDarkDark.Dispose()
        gpTapaDarkDark = UtilGraficos.damePath(rInferiorTapasDarkDark, CInt(rInferiorTapasDarkDark.Height * 0.666))
        Dim PbTapaDarkDark As Drawing2D.PathGradientBrush = New Drawing2D.PathGradientBrush(gpTapaDarkDark)
        PbTapaDarkDark.CenterColor = ControlPaint.DarkDark(Color.Silver)
        ' The dark centre fades to fully transparent gray at the path edge, giving a soft shadow
        ' under the button.
        PbTapaDarkDark.SurroundColors = New Color() {Color.FromArgb(0, Color.Gray)}
        g.FillPath(PbTapaDarkDark, gpTapaDarkDark)
        PbTapaDarkDark.Dispose()
        gpTapaDarkDark.Dispose()

        'Rectangulo exterior I: (redondeaos) de la zona sombreada
        rBoton.Height -= mSombraTamanyo
        rBoton.Width -= mSombraTamanyo
        rInterior = rBoton
        Dim rExterior As Rectangle
        rExterior = rBoton

        'Rectangulo interior de los bordes (reduccion del exterior)
        If mTamanyoBorde > 0 Then
            ' For a 3-pixel border the 190x90 body becomes 184x84 at (5,5), and the fill path is
            ' built on that inner rectangle.
            rInterior.Inflate(-mTamanyoBorde, -mTamanyoBorde)
        End If
        gpBoton.Dispose()
        gpBoton = UtilGraficos.damePath(rInterior, CInt(rInterior.Height * 0.666))

        'Rectangulo tapa superior (repuesto)
        rInterior.Height += 1

        'Pintamos hasta el último pixel con el color no tranparente el botón del centro,extendemos primero
        'un pixel hacia abajo y usando
        'una interpolación SigmaBell forzamos un arranque del color de transparenca sólo en la parte baja 
        '(nos quedamos un 75% del gradiente y estiramos hasta el final)

        Dim rPrincipi As Rectangle = rInterior
        rPrincipi.Height += 1
        Dim LbBotoExt As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(rPrincipi, mIOpcion.ColorFondo, mBotonColorFinGradiente, 90)
        ' With the 90-degree angle the gradient runs top to bottom; the sigma bell puts the light
        ' end colour at 90% of the height and returns toward ColorFondo at the bottom.
        LbBotoExt.SetSigmaBellShape(0.9)
        rPrincipi.Height -= 1
        g.FillPath(LbBotoExt, gpBoton)

        'Pintamos el Borde solo si el grosor del exterior es superior a 0
        If mTamanyoBorde > 0 Then
            ' The border pen uses the same two colours at 270 degrees, so it shades opposite to
            ' the body fill and outlines the inner path.
            Dim lgbBordeExterno As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(rExterior, mIOpcion.ColorFondo, mBotonColorFinGradiente, 270)
            Dim pnExterior As Pen = New Pen(lgbBordeExterno, mTamanyoBorde)
            g.DrawPath(pnExterior, gpBoton)
            pnExterior.Dispose()
            lgbBordeExterno.Dispose()
            ' Unary minus binds before integer division, so a 3-pixel border gives -1 + 1 = 0 and
            ' no change, while a 4-pixel border shrinks by 1.
            rInterior.Inflate(-mTamanyoBorde \ 2 + 1, -mTamanyoBorde \ 2 + 1)
        End If

        'Liberamos los recursos del exterior pues ya no los usamos
        gpBoton.Dispose()
        LbBotoExt.Dispose()

        Dim cPrimaria, cSecundaria As Color
        'Pintar Circulo
        cPrimaria = mIOpcion.ColorRedonda
        ' The ring colour is a darker shade of the fill so the circle reads as raised; selection
        ' switches both to ColorCirculoSeleccionado.
        cSecundaria = ControlPaint.Dark(mIOpcion.ColorRedonda)
        If mIOpcion.Seleccionado Then
            cSecundaria = ControlPaint.Dark(ColorCirculoSeleccionado)
            cPrimaria = ColorCirculoSeleccionado
        End If

        Dim szCirculo As Rectangle
        szCirculo = rInterior
        ' The circle is a square as tall as the inner area, placed at its left edge, e.g. 85 high
        ' gives 85x85 and then 69x69 at (13,13) after the 8-pixel inset.
        szCirculo.Width = szCirculo.Height
        szCirculo.Inflate(-szCirculo.Height \ 10, -szCirculo.Height \ 10)

        Dim gr As Drawing2D.GraphicsPath
        gr = New Drawing2D.GraphicsPath
        gr.AddEllipse(szCirculo)
        Dim pbr As Drawing2D.PathGradientBrush
        pbr = New Drawing2D.PathGradientBrush(gr)
        pbr.CenterColor = cPrimaria
        pbr.SurroundColors = New Color() {cSecundaria}
        g.FillEllipse(pbr, szCirculo)
        gr.Dispose()
        pbr.Dispose()

        Dim lgbCirculo As Drawing2D.LinearGradientBrush
        lgbCirculo = New Drawing2D.LinearGradientBrush(szCirculo, cPrimaria, cSecundaria, 45)
        Dim pn As Pen
        ' Ring thickness is a tenth of the circle height, e.g. 69 gives a 6-pixel pen.
        pn = New Pen(lgbCirculo, szCirculo.Height \ 10)
        g.DrawEllipse(pn, szCirculo)
        pn.Dispose()
        lgbCirculo.Dispose()

        Dim Recortada As Integer
        ' Sizes a square that fits inside the circle at 80% of the inscribed square, e.g. 69 x
        ' 0.707 x 0.8 gives 39, which is centred by moving 15 pixels right and down.
        Recortada = szCirculo.Width * Math.Sin(45 * Math.PI / 180) * 0.8
        szCirculo.X += (szCirculo.Width - Recortada) \ 2
        szCirculo.Y += (szCirculo.Width - Recortada) \ 2
        szCirculo.Width = Recortada
        szCirculo.Height = Recortada

        ' The tick marks a kept selection only; in momentary mode the circle colour alone shows
        ' the press.
        If mIOpcion.Seleccionado AndAlso MantenerSeleccion Then
            Dim imgTick As Image = My.Resources.ResourcesVending.ic_tick_on_negro
            g.DrawImage(imgTick, szCirculo)
            imgTick.Dispose()
        End If

        ' An empty or null description draws no text.
        If Not String.IsNullOrEmpty(mIOpcion.Descripcion) Then
            Dim rText As Rectangle
            ' Text starts 10 pixels right of the inner square, e.g. X 77, and in the worked case
            ' is 60 pixels wide (184 - 85 - 39) and as tall as the tick area.
            rText = New Rectangle(szCirculo.Right + 10, szCirculo.Y,
                                  rInterior.Width - rInterior.Height - szCirculo.Width, szCirculo.Height)

            Dim fmt As StringFormat
            fmt = New StringFormat
            fmt.Alignment = StringAlignment.Near
            fmt.LineAlignment = StringAlignment.Center
            Dim sb As SolidBrush
            sb = New SolidBrush(ForeColor)
            ' Uses the control's ForeColor and Font, not ColorLetra or FontPrecio.
            g.DrawString(mIOpcion.Descripcion, Font, sb, rText, fmt)
            sb.Dispose()

            fmt.Dispose()
        End If

        ' A price of zero or below draws no badge at all.
        If mIOpcion.Precio > 0 Then
            Dim szText As Size
            ' Measuring a fixed sample string keeps the badge the same size whatever the actual
            ' price.
            szText = g.MeasureString("XX.XX €", mPrecioFont).ToSize
            Dim preciorect As Rectangle
            ' The badge is anchored at the inner area's bottom-right, pulled left by a quarter of
            ' the inner height, then moved up and left 10 more pixels.
            preciorect = New Rectangle(rInterior.Width + rInterior.X - szText.Width - rInterior.Height \ 4, rInterior.Height + rInterior.Y - szText.Height, szText.Width, szText.Height)
            preciorect.Offset(-10, -10)
            Dim gpPreciofondo As Drawing2D.GraphicsPath
            gpPreciofondo = UtilGraficos.damePath(preciorect, preciorect.Height)
            Dim lgbPreciofondo As Drawing2D.LinearGradientBrush
            ' The badge fades from opaque ColorFondoPrecio to alpha 96 diagonally across it.
            lgbPreciofondo = New Drawing2D.LinearGradientBrush(preciorect, Color.FromArgb(255, ColorFondoPrecio), Color.FromArgb(96, ColorFondoPrecio), 45)
            Dim fmt As StringFormat
            fmt = New StringFormat
            fmt.Alignment = StringAlignment.Far
            fmt.LineAlignment = StringAlignment.Center
            g.FillPath(lgbPreciofondo, gpPreciofondo)
            Dim sbTextoPrecio As SolidBrush = New SolidBrush(ColorPrecio)
            ' The price is right-aligned inside the badge using the current format pattern.
            g.DrawString(String.Format(mPrecioFormato, mIOpcion.Precio), mPrecioFont, sbTextoPrecio, preciorect, fmt)

            sbTextoPrecio.Dispose()
            lgbPreciofondo.Dispose()
            gpPreciofondo.Dispose()
            fmt.Dispose()
        End If
    End Sub
#End Region

End Class
