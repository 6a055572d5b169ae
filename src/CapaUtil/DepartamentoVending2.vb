' Draws a rounded button control: a faded shadow strip, a gradient body with rounded corners, an
' optional image at the right end, left-aligned text, and a translucent white reflection while not
' pressed. Press handling, the 40x40 size floor and the IDepartamentoTPVVisualizacion members
' follow the same pattern as DepartamentoVending, so either control can take the other's colours,
' text and row through EstablecerPropiedades. Path shapes come from UtilGraficos. OnPaint reuses
' one path variable for both the shadow and the reflection and disposes its paths and brushes when
' it finishes.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D


<System.ComponentModel.DefaultEvent("Click")> _
Partial Public Class DepartamentoVending2
    Inherits UserControl
    Implements IDepartamentoTPVVisualizacion

    ''' <summary>
    ''' Unlike the other implementation this also copies the image. Text and image go straight into
    ''' fields and request no repaint; only a ForeColor that actually changes repaints here, through
    ''' OnForeColorChanged.
    ''' </summary>
    Public Sub EstablecerPropiedades(iDep As IDepartamentoTPVVisualizacion) Implements IDepartamentoTPVVisualizacion.EstablecerPropiedades
        Me.SuspendLayout()

        Me.ColorFondoOLE = iDep.ColorFondoOLE
        Me.ColorLetraOLE = iDep.ColorLetraOLE

        Me.mTexto = iDep.Descripcion
        Me.mImagen = iDep.Imagen
        Me._drDatos = iDep.drDatos

        Me.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Pressed state, set only by the mouse handlers and read by OnPaint for the shrink and to hide
    ''' the reflection.
    ''' </summary>
    Private mSeleccionado As Boolean

    'The amount of offset used to project the shadow region.
    Private mSombraTamanyo As Integer

    'The color that will be used to fill the background of the region.
    Private mColorBoton As Color

    'The angle on which the color gradient will be applied. The direction of the gradient start is dependent on this property. 
    Private mColorGradAngulo As Single


    'The radius of the corners for the region.
    Private mRadioEsquinas As Integer

    'Whether the button will display the refletion effect. 
    Private mConReflejo As Boolean

    'The opacity of the reflection effect. 0 is full transparent (unvisible), 1 is full opaque.
    Private mReflejoOpacidad As Single

    'The width of the reflection effect in multiples of the button width. For instance, a value of 2 will draw a reflection effect twice the button width.
    Private mReflejoAncho As Single

    'The height of the reflection effect. (0.5 means the reflection will range only to the half height, and 1.0 from top to bottom of the button.
    Private mReflejoAlto As Single

    'The angle on which the reflection is drawn.
    Private mReflejoAngulo As Single


    'The text of the button.
    Private mTexto As String

    ' Control de seleccionado
    Private _drDatos As DataRow
    Private _MantenerSeleccion As Boolean
    Private mImagen As Image


    ''' <summary>
    ''' Shared floor for MinimumSize, enforced per dimension by the setter.
    ''' </summary>
    Private Shared szMinimaForzada As Size = New Size(40, 40)

    Public Sub New()
        MyBase.New
        InitializeComponent()

        ' Keeps the inherited font family at a fixed 12 points.
        Me.Font = New System.Drawing.Font(Me.Font.FontFamily, 12.0!)
        ' La siguiente línea elimina parpadeos cuando se redibuja el control.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        ' Needed before BackColor is set to Color.Transparent below; without this style WinForms
        ' rejects a transparent back colour.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        MinimumSize = szMinimaForzada


        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.None
        BackColor = Color.Transparent
        mTexto = ""


        mColorBoton = Color.Silver
        ' Defaults: 45-degree body gradient, 10-pixel shadow margin, 30-pixel corner radius,
        ' reflection on at opacity 0.333, four times the width, half the height, and a 45-degree
        ' angle.
        mColorGradAngulo = 45.0
        mSombraTamanyo = 10
        mRadioEsquinas = 30
        mConReflejo = True
        mReflejoOpacidad = 0.333F
        mReflejoAncho = 4
        mReflejoAlto = 1 / 2.0
        mReflejoAngulo = 45
    End Sub


    <System.ComponentModel.Browsable(True)>
    Public Overrides Property MinimumSize() As Size

        Get
            Return MyBase.MinimumSize
        End Get
        Set(value As Size)
            ' Each dimension is clamped on its own: 30x60 becomes 40x60.
            value.Height = Math.Max(value.Height, szMinimaForzada.Height)
            value.Width = Math.Max(value.Width, szMinimaForzada.Width)
            If value <> MyBase.MinimumSize Then
                MyBase.MinimumSize = value
            End If
        End Set
    End Property

    <Category("Mireto"), Description("Tamaño de la Sombra")>
    Public Property SombraTamanyo() As Integer
        Set(value As Integer)
            mSombraTamanyo = value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
        Get
            Return Me.mSombraTamanyo
        End Get
    End Property

    <Category("Mireto"), Description("Color del botón")>
    Public Property ColorBoton() As Color
        Set(value As Color)
            ' Repaints only on a real change, and only in the designer.
            If value <> Me.mColorBoton Then
                Me.mColorBoton = value
                If Me.DesignMode Then Refresh()

            End If
        End Set
        Get
            Return Me.mColorBoton
        End Get
    End Property

    <Category("Mireto"), Description("Ángulo del gradiente del color del botón (0 de derecha a izquierda, 90 de arriba a abajo, etc.)")>
    Public Property ColorGradienteAngulo() As Single
        Set(value As Single)
            Me.mColorGradAngulo = value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
        Get
            Return Me.mColorGradAngulo
        End Get
    End Property

    <Category("Mireto"), Description("Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.")>
    Public Property RadioEsquinas() As Integer
        Set(value As Integer)
            Me.mRadioEsquinas = value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
        Get
            Return Me.mRadioEsquinas
        End Get
    End Property

    <Category("Mireto"), Description("Si el botón tiene un reflejo o no")>
    Public Property Reflejo() As Boolean
        Set(value As Boolean)
            If value <> Me.mConReflejo Then
                Me.mConReflejo = value
                If Me.DesignMode Then
                    Refresh()
                End If
            End If
        End Set
        Get
            Return Me.mConReflejo
        End Get
    End Property

    ''' <summary>
    ''' Values are mirrored and then capped: -0.4 is stored as 0.4 and 1.7 as 1. Equal values skip
    ''' the designer repaint.
    ''' </summary>
    <Category("Mireto"), Description("Opacidad del reflejo: 0 transparente (sin reflejo), 1 opaco total. Por defecto es 0.5.")>
    Public Property ReflejoOpacidad() As Single
        Set(value As Single)
            ' Limitar el valor [0,1]
            value = Math.Max(0, Math.Min(Math.Abs(value), 1))
            If value <> Me.mReflejoOpacidad Then
                Me.mReflejoOpacidad = value
                If Me.DesignMode Then
                    Refresh()
                End If
            End If
        End Set
        Get
            Return Me.mReflejoOpacidad
        End Get
    End Property

    <Category("Mireto"), Description("Ancho del reflejo del botón, en unidades de ancho del botón (o sea, un 2 significa que el reflejo es el DOBLE de ancho)")>
    Public Property ReflejoAncho() As Single
        Set(value As Single)
            Me.mReflejoAncho = value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
        Get
            Return Me.mReflejoAncho
        End Get
    End Property

    <Category("Mireto"), Description("Alto del reflejo del botón. 0.5 es que el reflejo llega hasta la mitad de la altura, 1 llega hasta abajo, etc.")>
    Public Property ReflejoAlto() As Single
        Set(value As Single)
            Me.mReflejoAlto = value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
        Get
            Return Me.mReflejoAlto
        End Get
    End Property

    <Category("Mireto"), Description("Ángulo del reflejo (0 la luz entra por la derecha, 90 entra por arriba, etc.)")>
    Public Property ReflejoAngulo() As Single
        Set(value As Single)
            Me.mReflejoAngulo = value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
        Get
            Return Me.mReflejoAngulo
        End Get
    End Property

    <Category("Mireto"), Description("Texto del botón")>
    Public Property Descripcion() As String Implements IDepartamentoTPVVisualizacion.Descripcion
        Set(value As String)
            ' Runtime text changes repaint immediately, unlike the design-only setters.
            If Me.mTexto <> value Then
                Me.mTexto = value
                Refresh()
            End If
        End Set
        Get
            Return Me.mTexto
        End Get
    End Property


    <Category("Mireto"), Description("Color Letra"), _
    Bindable(True, System.ComponentModel.BindingDirection.OneWay)> _
    Public Property ColorLetraOLE() As Integer  Implements IDepartamentoTPVVisualizacion.ColorLetraOLE
        Get
            Return ColorTranslator.ToOle(Me.ForeColor)
        End Get

        Set(value As Integer)
            SuspendLayout()
            Me.ForeColor = ColorTranslator.FromOle(value)
            ResumeLayout()
        End Set
    End Property


    <Category("Mireto"), Description("Color Fondo"), _
    Bindable(True, System.ComponentModel.BindingDirection.OneWay)> _
    Public Property ColorFondoOLE() As Integer  Implements IDepartamentoTPVVisualizacion.ColorFondoOLE
        Get
            Return ColorTranslator.ToOle(mColorBoton)
        End Get

        Set(value As Integer)
            ' ColorBoton already repaints in the designer, so the next line repaints a second time
            ' there.
            Me.ColorBoton = ColorTranslator.FromOle(value)
            If Me.DesignMode Then Refresh()

        End Set
    End Property

    Public Property drDatos() As DataRow Implements IDepartamentoTPVVisualizacion.drDatos
        Get
            Return Me._drDatos
        End Get
        Set(value As DataRow)
            Me._drDatos = value
        End Set
    End Property

    Public Property MantenerSeleccion() As Boolean
        Get
            Return Me._MantenerSeleccion
        End Get
        Set(value As Boolean)
            Me._MantenerSeleccion = value
        End Set
    End Property

    <Category("Mireto"), Description("Imagen"), _
    Bindable(True, System.ComponentModel.BindingDirection.OneWay)> _
    Public Property Imagen() As Image Implements IDepartamentoTPVVisualizacion.Imagen
        Get
            Return Me.mImagen
        End Get
        Set(value As Image)
            Me.mImagen = value
            ' Unlike Descripcion, a new image shows at runtime only on the next paint.
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' OnPaint draws mTexto, not the inherited Text; this only keeps the designer surface
    ''' refreshed.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If Me.DesignMode Then
            Refresh()
        End If
    End Sub


    Protected Overrides Sub OnMouseDown(e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' Sticky mode flips the state on each press; otherwise a press selects and OnMouseUp
        ' clears it.
        If Me._MantenerSeleccion Then
            mSeleccionado = Not mSeleccionado
        Else
            mSeleccionado = True
        End If
        Refresh()
    End Sub

    Protected Overrides Sub OnMouseUp(e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' In sticky mode the release keeps the state chosen on mouse down.
        If Me._MantenerSeleccion Then Exit Sub
        mSeleccionado = False
        Refresh()

    End Sub
    Protected Overrides Sub OnMouseLeave(e As System.EventArgs)
        MyBase.OnMouseLeave(e)
    End Sub
    ''' <summary>
    ''' Repaints at runtime, so ColorLetraOLE changes show at once.
    ''' </summary>
    Protected Overrides Sub OnForeColorChanged(e As EventArgs)
        MyBase.OnForeColorChanged(e)
        Refresh()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias

        ' The translation is prepended, so points are offset and then scaled; the pressed body
        ' stays inside the client area.
        If mSeleccionado Then
            g.ScaleTransform(0.95F, 0.9F)
            g.TranslateTransform(Me.ClientSize.Width * 0.05, Me.ClientSize.Height * 0.05)

        End If

        Dim rectFrame As New Rectangle(0, 0, Me.ClientSize.Width, Me.ClientSize.Height)
        ' Lower half of the frame at twice its width: a 120x50 control gives (0,25,240,25), so
        ' only the part inside the control shows.
        Dim rectSombra As New Rectangle(rectFrame.X, rectFrame.Y + rectFrame.Height \ 2, rectFrame.Width * 2, rectFrame.Height \ 2)

        Dim sombraPath As Drawing2D.GraphicsPath = UtilGraficos.damePath(rectSombra, rectSombra.Height)
        Dim br As Drawing2D.PathGradientBrush = New Drawing2D.PathGradientBrush(sombraPath)
        br.CenterColor = ControlPaint.DarkDark(Color.Silver)
        ' The transparent surround fades the shadow from its dark centre to nothing at the path
        ' edge.
        br.SurroundColors = New Color() {Color.FromArgb(0, Color.Gray)}
        g.FillPath(br, sombraPath)

        ' Only the brush is released here; sombraPath stays alive until it is replaced for the
        ' reflection or disposed at the end.
        br.Dispose()

        ' The body leaves mSombraTamanyo pixels at the bottom for the shadow: 50 high with 10
        ' gives 40.
        Dim rect As New Rectangle(rectFrame.X, rectFrame.Y, rectFrame.Width, rectFrame.Height - mSombraTamanyo)
        ' mRadioEsquinas goes to two of the four radius arguments and 0 to the other two, so only
        ' those corners are rounded.
        Dim rectPath As Drawing2D.GraphicsPath = UtilGraficos.damePath(rect, 0, mRadioEsquinas, mRadioEsquinas, 0)

        Dim color1 As Color = mColorBoton
        ' The second gradient colour is the base colour darkened and then lightened once.
        Dim color2 As Color = ControlPaint.Light(ControlPaint.Dark(mColorBoton))

        Dim brushGrad As Brush = New LinearGradientBrush(rect, color1, color2, mColorGradAngulo)
        g.FillPath(brushGrad, rectPath)

        ' Stays empty without an image, so its zero width leaves the text rectangle unreduced.
        Dim rImagen As Rectangle = Rectangle.Empty
        If mImagen IsNot Nothing Then

            ' A square as tall as the body, flush with its right end, then shrunk by 2 pixels per
            ' side: a 120x40 body gives (80,0,40,40) and then (82,2,36,36).
            rImagen = New Rectangle(rect.Width - rect.Height, rect.Y, rect.Height, rect.Height)

            rImagen.Inflate(New Size(-2, -2))


            g.DrawImage(mImagen, rImagen)
        End If

        ' Seguimos buscando el texto
        If Not String.IsNullOrEmpty(mTexto) Then

            Dim rString As Rectangle = rect
            ' Starts the text 2 pixels in and takes 2 plus the image width off the width: with a
            ' 120-wide body and a 36-pixel image, X is 2 and the width is 82.
            rString.Width -= (2 + rImagen.Width)
            rString.X += 2

            Dim format As New StringFormat
            format.Alignment = StringAlignment.Near
            format.LineAlignment = System.Drawing.StringAlignment.Center

            Dim sb As SolidBrush = New SolidBrush(Me.ForeColor)
            g.DrawString(mTexto, Me.Font, sb, rString, format)

            format.Dispose()
            sb.Dispose()
        End If


        ' The reflection is drawn only when it is enabled and the button is not pressed, so the
        ' pressed look is flat.
        If Not mSeleccionado And mConReflejo Then
            ' Hacer el "path" del resplandor...
            sombraPath.Dispose()
            sombraPath = UtilGraficos.damePathReflejo(rect, mRadioEsquinas, 0, mReflejoAlto, mReflejoAncho)
            ' Alpha levels truncated by Int: at the default opacity 0.333, 255 * 0.333^4 gives 3
            ' and 255 * 0.333 gives 84, so the white runs from almost clear to about one third
            ' opaque.
            Dim iNivelUno As Integer = CInt(Int(255 * Math.Pow(mReflejoOpacidad, 4)))
            Dim iNivelDos As Integer = CInt(Int(255 * mReflejoOpacidad))

            ' The body brush is disposed before the variable is reused, so the final Dispose
            ' releases whichever brush is current.
            brushGrad.Dispose()
            brushGrad = New LinearGradientBrush(rect, Color.FromArgb(iNivelUno, Color.White), Color.FromArgb(iNivelDos, Color.White), mReflejoAngulo)
            g.FillPath(brushGrad, sombraPath)
        End If

        ' Liberar los recursos
        rectPath.Dispose()
        ' Releases the body path and whichever brush and path the variables hold now; the first
        ' shadow path was already disposed if a reflection was drawn.
        brushGrad.Dispose()
        sombraPath.Dispose()


    End Sub

    ''' <summary>
    ''' This value, ColorBordeOLE and SoyBoton are only stored and returned; OnPaint reads none of
    ''' them.
    ''' </summary>
    Public Property TamanyoBorde() As Integer Implements IDepartamentoTPVVisualizacion.TamanyoBorde
        Get
            Return Me._TamanyoBorde
        End Get
        Set(value As Integer)
            Me._TamanyoBorde = value
        End Set
    End Property
    Private _TamanyoBorde As Integer


    Public Property ColorBordeOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorBordeOLE
        Get
            Return Me._ColorBordeOLE
        End Get
        Set(value As Integer)
            Me._ColorBordeOLE = value
        End Set
    End Property
    Private _ColorBordeOLE As Integer

    Public Property SoyBoton() As Boolean Implements IDepartamentoTPVVisualizacion.SoyBoton
        Get
            Return Me._SoyBoton
        End Get
        Set(value As Boolean)
            Me._SoyBoton = value
        End Set
    End Property
    Private _SoyBoton As Boolean
End Class
