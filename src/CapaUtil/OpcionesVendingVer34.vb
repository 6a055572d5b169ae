''' <summary>
''' Draws an owner-painted vending option button with rounded corners, showing a selection circle or
''' check box, a description and an optional price tag. Its display values live in an
''' IOpcionesTPVVisualizacion object, and the public properties forward their reads and writes to
''' that object. Mouse down and up set a pressed flag, change the selected state and then repaint at
''' once. OnPaint reads that flag, the backing object and the private layout fields, and draws the
''' background, indicator, text, price and border in that order. EstablecerPropiedades can replace
''' the backing object. Each ...Ole property converts between OLE color integers and the same colors
''' that the matching Color property exposes.
''' </summary>
<System.ComponentModel.DefaultEvent("Click")>
Public Class OpcionesVendingVer34
    Implements IOpcionesTPVVisualizacion

    ''' <summary>
    ''' Floor shared by every instance: the MinimumSize override raises any smaller width or height
    ''' to 40 pixels.
    ''' </summary>
    Private Shared szMinimaForzada As New System.Drawing.Size(40, 40)

    Public Sub New()
        InitializeComponent()

        ' Double buffering, painting only in WM_PAINT and user painting together let OnPaint draw
        ' the whole face without flicker; the transparent-backcolor style is needed before
        ' BackColor can be set to Transparent below.
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        ' Holds the colors, text, price and selection state that OnPaint draws; the interface
        ' properties of this control read and write this object rather than fields of their own.
        Me.mIOpcion = New OpcionesTpvVisuaizacionNeutro
        With Me.mIOpcion
            .ColorLetra = Color.Black
            .ColorRedonda = Color.GreenYellow
            .ColorCirculoSeleccionado = Color.GreenYellow
            .ColorFondo = Color.Silver
            .ColorFondoPrecio = Color.White
            ' Takes the control's current ForeColor once; later ForeColor changes do not reach the
            ' price color.
            .ColorPrecio = Me.ForeColor
            .Descripcion = ""
            .drDatos = Nothing
            .MantenerSeleccion = False
            .Precio = 0
            .Seleccionado = False
        End With

        ' Keeps the current font family at 16 points; the price font starts as this very Font
        ' instance until FontPrecio is assigned.
        Me.Font = New Font(Me.Font.FontFamily, 16)
        Me.mPrecioFont = Me.Font
        mTamanyoBorde = 2
        mColorBorde = Color.Black
        ' Three LightLight steps applied to the initial silver background give a much lighter
        ' tone; it is computed only here, not when ColorFondo changes later.
        Me.mBotonColorFinGradiente = System.Windows.Forms.ControlPaint.LightLight(ControlPaint.LightLight(ControlPaint.LightLight(mIOpcion.ColorFondo)))
        Me.BackColor = Color.Transparent

        ' Goes through the MinimumSize override, so the 40x40 floor is applied from construction
        ' on.
        Me.MinimumSize = szMinimaForzada
        ' With this format a Precio of 1.5 is drawn as 1.50 €, with the decimal separator of the
        ' current culture.
        mPrecioFormato = "{0:0.00} €"
        mPulsado = False
        mRadioEsquinas = 16
        ' Zero means the button keeps its full size while pressed.
        mPctReduccionPulsado = 0
    End Sub

    Private mBotonColorFinGradiente As Color
    Private mTamanyoBorde As Integer
    ''' <summary>
    ''' Composite format string passed to String.Format with the price as argument {0}.
    ''' </summary>
    Private mPrecioFormato As String
    Private mPrecioFont As Font
    ''' <summary>
    ''' True between mouse down and mouse up; OnPaint uses it to lighten the background and to apply
    ''' the shrink.
    ''' </summary>
    Private mPulsado As Boolean
    ''' <summary>
    ''' Backing store for all interface properties; it can be replaced by EstablecerPropiedades.
    ''' </summary>
    Private mIOpcion As IOpcionesTPVVisualizacion


    ''' <summary>
    ''' With MantenerSeleccion the press toggles a persistent selection; without it the option is
    ''' selected only while the button is held, and OnMouseUp clears it again.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)

        mPulsado = True

        If MantenerSeleccion Then
            mIOpcion.Seleccionado = Not mIOpcion.Seleccionado
        Else
            mIOpcion.Seleccionado = True
        End If

        ' Refresh repaints at once, so the pressed look shows before mouse up.
        Me.Refresh()
    End Sub


    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)

        mPulsado = False

        ' A persistent selection survives the release; otherwise the option goes back to
        ' unselected.
        If MantenerSeleccion = False Then
            mIOpcion.Seleccionado = False
        End If

        Me.Refresh()
    End Sub

#Region "Propiedades que se muestran en el diseñador visual (ver además las de 'OpcionesTPVNeutro')"

    ''' <summary>Fuente del precio</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("PrecioFont")>
    Public Property FontPrecio As System.Drawing.Font
        Get
            Return Me.mPrecioFont
        End Get
        Set(ByVal value As System.Drawing.Font)
            Me.mPrecioFont = value
            ' Refresh repaints at once, while the Ole variants only call Invalidate and wait for
            ' the next paint message.
            Me.Refresh()

        End Set
    End Property

    ''' <summary>Color del precio</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("PrecioFont")>
    Public Property ColorPrecio As System.Drawing.Color Implements IOpcionesTPVVisualizacion.ColorPrecio
        Get
            Return mIOpcion.ColorPrecio
        End Get
        Set(ByVal value As System.Drawing.Color)
            mIOpcion.ColorPrecio = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Para poder meter código C# mediante Infragistics WebUI y en general controles de Infragistics, hay que poder
    ''' establecer los colores OLE, tanto para los colores de las Formas de vending como para los colores de los controles de Infragistics
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>Int32</returns>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color OLE del precio.")>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    <System.ComponentModel.DefaultValue("")>
    Public Property ForeColorPrecioOle As Int32
        Get
            ' ToOle gives the color as an OLE integer; known colors map to their system values,
            ' the rest to a BGR-packed number.
            Return System.Drawing.ColorTranslator.ToOle(mIOpcion.ColorPrecio)
        End Get

        Set(value As Int32)
            ' FromOle rebuilds the Color from the integer and stores it in the same backing field
            ' that ColorPrecio uses.
            mIOpcion.ColorPrecio = System.Drawing.ColorTranslator.FromOle(value)
            Me.Invalidate()

        End Set
    End Property

    ''' <summary>ColorFondoPrecio</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("PrecioFont")>
    Public Property ColorFondoPrecio As System.Drawing.Color Implements IOpcionesTPVVisualizacion.ColorFondoPrecio
        Get
            Return mIOpcion.ColorFondoPrecio
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.mIOpcion.ColorFondoPrecio = value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Para poder meter código C# mediante Infragistics WebUI y en general controles de Infragistics, hay que poder
    ''' establecer los colores OLE, tanto para los colores de las Formas de vending como para los colores de los controles de Infragistics
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>Int32</returns>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color OLE de fondo del precio.")>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    <System.ComponentModel.DefaultValue("")>
    Public Property BackColorPrecioOle As Int32
        Get
            Return System.Drawing.ColorTranslator.ToOle(Me.mIOpcion.ColorFondoPrecio)
        End Get

        Set(value As Int32)
            Me.mIOpcion.ColorFondoPrecio = System.Drawing.ColorTranslator.FromOle(value)
            Me.Invalidate()

        End Set
    End Property

    ''' <summary>Color de la letra</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("ForeColor")>
    Public Property ColorLetra As Color Implements IOpcionesTPVVisualizacion.ColorLetra
        Get
            Return mIOpcion.ColorLetra
        End Get
        Set(ByVal value As Color)
            Me.mIOpcion.ColorLetra = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Para poder meter código C# mediante Infragistics WebUI y en general controles de Infragistics, hay que poder
    ''' establecer los colores OLE, tanto para los colores de las Formas de vending como para los colores de los controles de Infragistics
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>Int32</returns>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color OLE de la letra.")>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    <System.ComponentModel.DefaultValue("")>
    Public Property ColorLetraOle As Int32
        Get
            Return System.Drawing.ColorTranslator.ToOle(Me.mIOpcion.ColorLetra)
        End Get

        Set(value As Int32)
            Me.mIOpcion.ColorLetra = System.Drawing.ColorTranslator.FromOle(value)
            Me.Invalidate()

        End Set
    End Property

    ''' <summary>Formato del precio</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Precio")>
    Public Property PrecioFormato As String
        Get
            Return mPrecioFormato
        End Get
        Set(ByVal value As String)
            ' A null or unchanged format is ignored here, because VB string comparison treats
            ' Nothing as equal to an empty string.
            If mPrecioFormato <> value Then
                mPrecioFormato = value
                ' A format with no {0 placeholder becomes a suffix; for example " IVA" turns into
                ' "{0:0.00}€ IVA", and a price of 2 then shows as 2.00€ IVA.
                If Not value.Contains("{0") Then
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
            ' Each dimension is raised to at least the shared 40 pixel floor, so (30, 60) becomes
            ' (40, 60).
            value.Height = Math.Max(value.Height, szMinimaForzada.Height)
            value.Width = Math.Max(value.Width, szMinimaForzada.Width)

            ' Only a real change reaches the base setter, which avoids needless layout work.
            If value <> MinimumSize Then
                MyBase.MinimumSize = value
            End If
        End Set
    End Property

    ''' <summary>Ancho de la sombra que tiene en el lado derecho e inferior</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("No se usa")>
    Public Property SombraTamanyo As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    ''' <summary>Ancho del borde (si no se usa ha de ser cero)</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Grosor del borde ")>
    Public Property BordeTamanyo As Integer
        Get
            Return mTamanyoBorde
        End Get
        Set(ByVal value As Integer)
            ' At run time the new thickness only appears at the next repaint; in the designer it
            ' is redrawn at once.
            mTamanyoBorde = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>Color del borde</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color del borde")> _
    Public Property ColorBorde As Color
        Get
            Return mColorBorde
        End Get
        Set(value As Color)
            If value <> mColorBorde Then
                mColorBorde = value

                If Me.DesignMode Then
                    Me.Refresh()
                End If
            End If
        End Set
    End Property
    Private mColorBorde As Color

    ''' <summary>Si está seleccionado</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Seleccionado")>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    Public Property Seleccionado As Boolean Implements IOpcionesTPVVisualizacion.Seleccionado
        Get
            Return mIOpcion.Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Always repaints, even when the value is unchanged.
            mIOpcion.Seleccionado = value
            Refresh()
        End Set
    End Property

    ''' <summary>ColorFondo de la redonda de selección</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color de la redonda")>
    Public Property ColorRedonda As Color Implements IOpcionesTPVVisualizacion.ColorRedonda
        Get
            Return mIOpcion.ColorRedonda
        End Get
        Set(ByVal value As Color)
            ' The comparison skips repaints when the same color is assigned again.
            If mIOpcion.ColorRedonda <> value Then
                mIOpcion.ColorRedonda = value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Para poder meter código C# mediante Infragistics WebUI y en general controles de Infragistics, hay que poder
    ''' establecer los colores OLE, tanto para los colores de las Formas de vending como para los colores de los controles de Infragistics
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>Int32</returns>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color OLE de la redonda.")>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    <System.ComponentModel.DefaultValue("")>
    Public Property ColorRedondaOle As Int32
        Get
            Return System.Drawing.ColorTranslator.ToOle(mIOpcion.ColorRedonda)
        End Get

        Set(value As Int32)
            mIOpcion.ColorRedonda = System.Drawing.ColorTranslator.FromOle(value)
            Me.Invalidate()

        End Set
    End Property

    ''' <summary>Color de la redonda seleccionada</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color de la redonda seleccionada")>
    Public Property ColorCirculoSeleccionado As Color Implements IOpcionesTPVVisualizacion.ColorCirculoSeleccionado
        Get
            Return mIOpcion.ColorCirculoSeleccionado
        End Get
        Set(ByVal value As Color)
            If mIOpcion.ColorCirculoSeleccionado <> value Then
                mIOpcion.ColorCirculoSeleccionado = value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Para poder meter código C# mediante Infragistics WebUI y en general controles de Infragistics, hay que poder
    ''' establecer los colores OLE, tanto para los colores de las Formas de vending como para los colores de los controles de Infragistics
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>Int32</returns>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color OLE de la redonda seleccionada.")>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    <System.ComponentModel.DefaultValue("")>
    Public Property ColorCirculoSeleccionOle As Int32
        Get
            Return System.Drawing.ColorTranslator.ToOle(mIOpcion.ColorCirculoSeleccionado)
        End Get

        Set(value As Int32)
            mIOpcion.ColorCirculoSeleccionado = System.Drawing.ColorTranslator.FromOle(value)
            Me.Invalidate()

        End Set
    End Property


    ''' <summary>Texto de la descripción del producto</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Texto")>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    Public Property Descripcion As String Implements IOpcionesTPVVisualizacion.Descripcion
        Get
            Return mIOpcion.Descripcion
        End Get
        Set(ByVal value As String)
            ' The comparison skips the repaint when the same text is assigned again; an empty or
            ' null description makes OnPaint draw no text.
            If mIOpcion.Descripcion <> value Then
                mIOpcion.Descripcion = value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>Precio del producto</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Precio ")>
    Public Property Precio As Decimal Implements IOpcionesTPVVisualizacion.Precio
        Get
            Return mIOpcion.Precio
        End Get
        Set(ByVal value As Decimal)
            ' OnPaint draws the price tag only when the price is above zero, so setting 0 hides
            ' it.
            If mIOpcion.Precio <> value Then
                mIOpcion.Precio = value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>ColorFondo Gradiente</summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color inicial Gradiente del fondo habilitado/Deshabilitado ")>
    Public Property ColorFondo As Color Implements IOpcionesTPVVisualizacion.ColorFondo
        Get
            Return Me.mIOpcion.ColorFondo
        End Get
        Set(ByVal value As Color)
            If mIOpcion.ColorFondo <> value Then
                mIOpcion.ColorFondo = value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Para poder meter código C# mediante Infragistics WebUI y en general controles de Infragistics, hay que poder
    ''' establecer los colores OLE, tanto para los colores de las Formas de vending como para los colores de los controles de Infragistics
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>Int32</returns>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Color OLE del fondo.")>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.OneWay)>
    <System.ComponentModel.DefaultValue("")>
    Public Property ColorFondoOle As Int32
        Get
            Return System.Drawing.ColorTranslator.ToOle(mIOpcion.ColorFondo)
        End Get

        Set(value As Int32)
            mIOpcion.ColorFondo = System.Drawing.ColorTranslator.FromOle(value)
            Me.Invalidate()

        End Set
    End Property

    ''' <summary>
    ''' Mantienen y liberan la selección del check
    ''' </summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Mantener selección  ")>
    Public Property MantenerSeleccion As Boolean Implements IOpcionesTPVVisualizacion.MantenerSeleccion
        Get
            Return mIOpcion.MantenerSeleccion
        End Get
        Set(ByVal value As Boolean)
            If mIOpcion.MantenerSeleccion <> value Then
                mIOpcion.MantenerSeleccion = value
                Me.Refresh()
            End If
        End Set
    End Property


    ''' <summary>
    ''' Corner radius in pixels, default 16; OnPaint also uses it for the price tag corner and the
    ''' bottom border line.
    ''' </summary>
    Private mRadioEsquinas As Integer
    ''' <summary>
    ''' Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.")>
    Public Property RadioEsquinas() As Integer
        Get
            Return Me.mRadioEsquinas
        End Get
        Set(value As Integer)
            Me.mRadioEsquinas = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property


    ''' <summary>
    ''' Percentage from 0 to 100; OnPaint uses it to scale the drawing down while the button is
    ''' pressed.
    ''' </summary>
    Private mPctReduccionPulsado As Single
    ''' <summary>
    ''' Porcentaje de reducción de tamaño del botón al pulsarlo
    ''' </summary>
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Porcentaje de reducción de tamaño del botón al pulsarlo. 0 es que no se hunde.")>
    Public Property PctReduccionPulsado As Single
        Get
            Return Me.mPctReduccionPulsado
        End Get
        Set(value As Single)
            ' Clamped into 0..100, so -5 is stored as 0 and 150 as 100.
            value = Math.Max(0, Math.Min(100, value))
            Me.mPctReduccionPulsado = value
            If Me.DesignMode Then
                Me.Refresh()
            End If
        End Set
    End Property


    ''' <summary>Datos del producto</summary>
    Public Property drDatos As System.Data.DataRow Implements IOpcionesTPVVisualizacion.drDatos
        Get
            Return mIOpcion.drDatos
        End Get
        Set(ByVal value As System.Data.DataRow)
            ' No repaint here, because OnPaint does not draw this row.
            mIOpcion.drDatos = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Replaces the whole backing object with the caller's, so colors, texts, price and selection
    ''' now come from iOpc; later setters on this control write into that object.
    ''' </summary>
    Public Sub EstablecerPropiedades(ByVal iOpc As IOpcionesTPVVisualizacion) Implements IOpcionesTPVVisualizacion.EstablecerPropiedades
        Me.SuspendLayout()

        ' No repaint follows here; the new values show at the next paint.
        mIOpcion = iOpc

        Me.ResumeLayout()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        Dim g As Drawing.Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias


        Dim formElement As New StringFormat


        ' Integer division rounds the size down to an even number, for example a width of 101
        ' becomes 100.
        Me.Width = (Me.Width \ 2) * 2
        Me.Height = (Me.Height \ 2) * 2

        Dim colorFondoActual As Color = mIOpcion.ColorFondo
        If mPulsado Then
            ' A pressed background is lightened; colors already brighter than 0.9 are darkened
            ' first so that the change stays visible.
            If colorFondoActual.GetBrightness <= 0.9 Then
                colorFondoActual = System.Windows.Forms.ControlPaint.LightLight(colorFondoActual)
            Else
                colorFondoActual = System.Windows.Forms.ControlPaint.LightLight(System.Windows.Forms.ControlPaint.Dark(colorFondoActual))
            End If

        End If


        If mPulsado AndAlso mPctReduccionPulsado > 0 Then
            ' For 10 percent, fct is 0.9 and resto is 0.05, so on a 200 pixel wide client the
            ' drawing is scaled to 90 percent and moved by 10 units.
            Dim fct As Single = (100 - mPctReduccionPulsado) / 100

            g.ScaleTransform(fct, fct)

            Dim resto As Single = (1 - fct) / 2


            g.TranslateTransform((Me.ClientSize.Width * resto), (Me.ClientSize.Height * resto))

        End If


        Dim rectGeneral As New Rectangle(0, 0, Me.ClientSize.Width, Me.ClientSize.Height)
        Dim rect As Rectangle
        ' Rounded outline of the full client area; it serves both as the clip and as the
        ' background fill.
        Dim pathV As System.Drawing.Drawing2D.GraphicsPath = UtilGraficos.damePath(rectGeneral, mRadioEsquinas)

        Using rgnClip As New Region(pathV)
            ' The clip keeps everything drawn later inside the rounded shape, including the price
            ' tag and the corners.
            g.Clip = rgnClip
        End Using

        Using brFondo As New SolidBrush(colorFondoActual)
            g.FillPath(brFondo, pathV)
        End Using
        pathV.Dispose()


        If Not MantenerSeleccion Then

            ' Circle diameter is half the shorter side; x and y both come from the height, so the
            ' circle is centered in a square of side Height at the left. On 200x80, tam is 40 and
            ' rect is (20, 20, 40, 40).
            Dim tam As Double = Math.Min(rectGeneral.Height, rectGeneral.Width)
            tam *= 0.5
            rect = New Rectangle(CInt((rectGeneral.Height - tam) / 2), CInt((rectGeneral.Height - tam) / 2), CInt(tam), CInt(tam))
            ' The selected color shows only while the option is selected, which in this mode means
            ' while the button is held.
            Dim colorRedond As Color = If(mIOpcion.Seleccionado, mIOpcion.ColorCirculoSeleccionado, mIOpcion.ColorRedonda)

            Using brRedonda As New System.Drawing.SolidBrush(colorRedond), penRedonda As New Pen(Color.DarkSlateGray, 1)
                g.FillEllipse(brRedonda, rect)
                g.DrawEllipse(penRedonda, rect)
            End Using

        Else
            ' With persistent selection a smaller rounded square is drawn instead of a circle; on
            ' 200x80, tam is 32 and rect is (24, 24, 32, 32).
            Dim tam As Double = Math.Min(rectGeneral.Height, rectGeneral.Width)
            tam *= 0.4
            rect = New Rectangle(CInt((rectGeneral.Height - tam) / 2), CInt((rectGeneral.Height - tam) / 2), CInt(tam), CInt(tam))
            Dim colorRedond As Color = If(mIOpcion.Seleccionado, mIOpcion.ColorCirculoSeleccionado, mIOpcion.ColorRedonda)
            ' Corner radius 5 gives the check box shape.
            Dim circ As Drawing2D.GraphicsPath = UtilGraficos.damePath(rect, 5)
            Using brRedonda As New System.Drawing.SolidBrush(colorRedond), penRedonda As New Pen(Color.DarkSlateGray, 1)
                g.FillPath(brRedonda, circ)
                g.DrawPath(penRedonda, circ)
            End Using
            circ.Dispose()

            If mIOpcion.Seleccionado Then
                ' The tick image is stretched to fill the check box rectangle.
                Using bmpTick As System.Drawing.Bitmap = My.Resources.ResourcesVending.ic_tick_negro
                    g.DrawImage(bmpTick, rect)
                End Using
            End If
        End If

        If Not String.IsNullOrEmpty(mIOpcion.Descripcion) Then
            ' The text starts where the left square ends and fills the remaining width; on 200x80
            ' with the circle, x is 60+20=80, y is 20, the width is 200-80-40=80 and the height is
            ' 40.
            Dim rectTexto As Rectangle = New Rectangle((rect.Right + rect.X), rect.Y, (rectGeneral.Width - rectGeneral.Height - rect.Width), rect.Height)

            formElement.Alignment = StringAlignment.Near
            ' The text is vertically centered on the indicator and left aligned.
            formElement.LineAlignment = StringAlignment.Center

            Using brLetra As New System.Drawing.SolidBrush(mIOpcion.ColorLetra)
                g.DrawString(mIOpcion.Descripcion, Me.Font, brLetra, _
                         rectTexto, _
                         formElement)
            End Using

        End If


        Dim nombreProducto As Rectangle
        If mIOpcion.Precio > 0 Then

            ' The size of a sample text in the price font, with its width raised by half, sets the
            ' price tag size whatever the actual digits are.
            Dim tamActualTexto As Size = g.MeasureString("XX.XX €", mPrecioFont).ToSize()
            tamActualTexto.Width = CInt(1.5 * tamActualTexto.Width)

            ' The tag is anchored to the bottom-right corner of the client area.
            nombreProducto = New Rectangle(New Point(rectGeneral.Right - tamActualTexto.Width, rectGeneral.Bottom - tamActualTexto.Height), tamActualTexto)

            ' Rounds one corner with the button radius minus the border size, 14 with the
            ' defaults, so the tag follows the rounded outer edge.
            Dim pathPrecio As Drawing2D.GraphicsPath = UtilGraficos.damePath(nombreProducto, 0, 0, 0, mRadioEsquinas - mTamanyoBorde)

            ' The gradient goes from the opaque price background to the same color fully
            ' transparent, at an angle of 158 degrees.
            Using lgb As Drawing2D.LinearGradientBrush = (New Drawing2D.LinearGradientBrush(nombreProducto, Color.FromArgb(255, mIOpcion.ColorFondoPrecio), Color.FromArgb(0, mIOpcion.ColorFondoPrecio), 158))
                g.FillPath(lgb, pathPrecio)
            End Using

            ' The price is right aligned inside the tag.
            formElement.Alignment = StringAlignment.Far
            Using brPrecio As New System.Drawing.SolidBrush(mIOpcion.ColorPrecio)
                ' The format can come from PrecioFormato, so the text follows whatever format was
                ' set there.
                g.DrawString(String.Format(Me.mPrecioFormato, mIOpcion.Precio), _
                             mPrecioFont, _
                             brPrecio, _
                             nombreProducto, _
                             formElement)
            End Using

            pathPrecio.Dispose()

        End If


        ' Any positive BordeTamanyo turns the border on, but the pen here is always 1.5 wide.
        If mTamanyoBorde > 0 Then
            ' The outline uses width minus one so that the right edge of the pen stays inside the
            ' client area.
            Dim v As Drawing2D.GraphicsPath = UtilGraficos.damePath(New Rectangle(0, 0, Me.ClientSize.Width - 1, Me.ClientSize.Height - 0), mRadioEsquinas)
            Using penBorde As New Pen(mColorBorde, 1.5)
                g.DrawPath(penBorde, v)

                ' An extra line two pixels above the bottom, between the corner arcs, thickens the
                ' lower edge; it is drawn only when the button is not shrunk by pressing.
                If Not (mPulsado AndAlso mPctReduccionPulsado > 0) Then
                    g.DrawLine(penBorde, CSng(mRadioEsquinas / 2), _
                           Me.ClientSize.Height - 2, CSng(Me.ClientSize.Width - 1 - (mRadioEsquinas / 2)), _
                           Me.ClientSize.Height - 2)

                End If
            End Using
            v.Dispose()
        End If


        ' The StringFormat created at the start is shared by the description and the price, so it
        ' is released only here.
        formElement.Dispose()

    End Sub

End Class
