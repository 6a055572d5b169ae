' Draws a custom button with rounded corners, a soft drop shadow, a gradient border and either a
' scaled image or a gradient face with a highlight, plus up to three centered text lines. Mouse
' down sets a pressed flag that OnPaint reads to draw the whole button shrunk and shifted, and
' mouse up and click clear it. The size, border, radius and color properties only store values.
' OnPaint derives every rectangle from them on each repaint, so all geometry follows the current
' ClientSize. The image setter keeps its own resized copy and disposes the one it replaces.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

<System.ComponentModel.DefaultEvent("Click")> _
Partial Public Class BotonVending
    Inherits UserControl

    ''' <summary>
    ''' Pixels cut from the right and bottom of the button body to leave room for the shadow band.
    ''' </summary>
    Private mSombraTamanyo As Integer
    Private mRadioEsquinas As Integer
    Private mTamanyoBorde As Integer
    ''' <summary>
    ''' Light end of the face and border gradients, always derived from mBotonColor by three
    ''' LightLight passes, so it must be recomputed whenever the base color changes.
    ''' </summary>
    Private mBotonColorFinGradiente As Color
    Private mBotonColor As Color
    Private mTexto1 As String
    Private mTexto2 As String
    Private mTexto3 As String
    ''' <summary>
    ''' Resized copy owned by this control; the Imagen setter disposes the previous one.
    ''' </summary>
    Private mImagen As Image
    ''' <summary>
    ''' True from mouse down until mouse up or click; while set, OnPaint draws the pressed look.
    ''' </summary>
    Private mPulsado As Boolean

    ''' <summary>
    ''' Floor applied by the MinimumSize override, shared by every instance.
    ''' </summary>
    Shared szMinimaForzada As New Size(40, 40)

    Public Sub New()

        InitializeComponent()
        Me.FontHeight = 16

        ' Double buffering, with all painting done in WM_PAINT under UserPaint, avoids flicker
        ' from the layered fills in OnPaint.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        ' This must be set before BackColor becomes Transparent below, because WinForms rejects a
        ' transparent BackColor without this style.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        Me.Font = New Font(Font.FontFamily, 16)

        mSombraTamanyo = 10
        mTamanyoBorde = 5
        mRadioEsquinas = 20
        mBotonColor = Color.Silver
        ' Three LightLight passes push the base color close to white.
        mBotonColorFinGradiente = ControlPaint.LightLight(ControlPaint.LightLight(ControlPaint.LightLight(mBotonColor)))
        BackColor = Color.Transparent
        MinimumSize = szMinimaForzada
        mTexto1 = ""
        mTexto2 = ""
        mTexto3 = ""
        mImagen = Nothing
        mPulsado = False
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)

        MyBase.OnMouseDown(e)

        ' Refresh repaints at once, so the pressed look shows while the button is held down.
        mPulsado = True

        Me.Refresh()

    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)

        ' The flag is cleared and the control repainted before the base raises MouseUp to
        ' listeners.
        mPulsado = False
        Me.Refresh()

        MyBase.OnMouseUp(e)

    End Sub

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)

        ' The flag is cleared here as well, so the button is drawn unpressed whenever Click is
        ' raised.
        mPulsado = False
        Me.Refresh()

        MyBase.OnClick(e)

    End Sub

    <Description("Descripcion de debajo del PLU"), Category("Mireto")> _
    Public Property Imagen() As Image
        Get
            Return mImagen
        End Get
        Set(ByVal value As Image)

            ' The old image is kept until the new copy exists and is then disposed. mImagen stays
            ' Nothing when value is Nothing.
            Dim anterior As Image = mImagen
            mImagen = Nothing

            If Not value Is Nothing Then

                Dim sz As Size = Size

                ' This keeps the source aspect ratio at the control's width: a 400x300 image on a
                ' control 200 wide gives fr 0.75 and a 200x150 copy.
                Dim fr As Double = CSng(value.Size.Height / value.Size.Width)
                sz.Height = sz.Width * fr

                Dim bmp As New Bitmap(value, sz)
                mImagen = bmp

            End If

            If Not anterior Is Nothing Then anterior.Dispose()

            Me.Refresh()

        End Set
    End Property


    Public Overrides Property MinimumSize() As System.Drawing.Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(ByVal value As System.Drawing.Size)
            ' Requested sizes are raised to at least 40x40, so setting 30x60 stores 40x60. The
            ' base is only set when the result differs from the current minimum.
            value.Height = Math.Max(value.Height, szMinimaForzada.Height)
            value.Width = Math.Max(value.Width, szMinimaForzada.Width)
            If (value <> MinimumSize) Then MyBase.MinimumSize = value
        End Set
    End Property

    <Description("Tamaño de la Sombra"), Category("Mireto")> _
    Public Property SombraTamanyo() As Integer
        Get
            Return mSombraTamanyo
        End Get
        Set(ByVal value As Integer)

            mSombraTamanyo = value

            ' Outside design mode the new value shows only at the next repaint; the same holds for
            ' RadioEsquinas, BordeTamanyo and FondoColor.
            If Me.DesignMode Then Me.Refresh()

        End Set

    End Property

    <Description("Radio de las esquinas. En sentido de la agujas del reloj."), Category("Mireto")> _
    Public Property RadioEsquinas() As Integer
        Get
            Return mRadioEsquinas
        End Get
        Set(ByVal value As Integer)

            mRadioEsquinas = value

            If Me.DesignMode Then Me.Refresh()

        End Set

    End Property

    <Description("Grosor del borde "), Category("Mireto")> _
    Public Property BordeTamanyo() As Integer
        Get
            Return mTamanyoBorde

        End Get
        Set(ByVal value As Integer)

            mTamanyoBorde = value

            If Me.DesignMode Then Me.Refresh()

        End Set

    End Property

    <Description("Color de fondo del boton"), Category("Mireto")> _
    Public Property FondoColor() As Color
        Get
            Return mBotonColor
        End Get
        Set(ByVal value As Color)

            ' An equal color skips recomputing the gradient end.
            If Not value.Equals(mBotonColor) Then

                mBotonColor = value
                mBotonColorFinGradiente = ControlPaint.LightLight(ControlPaint.LightLight(ControlPaint.LightLight(mBotonColor)))

                If Me.DesignMode Then Me.Refresh()

            End If

        End Set
    End Property

    <Description("Texto1"), Category("Mireto")> _
    Public Property LinGraf1() As String
        Get
            Return mTexto1
        End Get
        Set(ByVal value As String)

            ' Unlike the geometry properties, a changed text repaints at once at run time too.
            If mTexto1 <> value Then
                mTexto1 = value
                Me.Refresh()
            End If


        End Set
    End Property


    <Description("Text2"), Category("Mireto")> _
    Public Property LinGraf2() As String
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


    <Description("Text3"), Category("Mireto")> _
    Public Property LinGraf3() As String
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

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        MyBase.OnPaint(e)

        Dim Y As Graphics = e.Graphics

        Y.SmoothingMode = Drawing.Drawing2D.SmoothingMode.AntiAlias

        Dim rectBase As New Rectangle(0, 0, ClientSize.Width, ClientSize.Height)

        If mPulsado Then
            ' When pressed, the whole drawing is scaled to 80% and shifted down and to the right,
            ' so it looks pushed in.
            Y.ScaleTransform(0.8F, 0.8F)
            Y.TranslateTransform(ClientSize.Width * 0.1, ClientSize.Height * 0.1)
        End If

        Dim rectSombra As Rectangle = rectBase
        rectSombra.Offset(mSombraTamanyo, mSombraTamanyo)
        'Dibujar Sombra. 
        Dim gp As GraphicsPath = UtilGraficos.damePath(rectBase, mRadioEsquinas)
        ' The shadow is a path gradient over the full client rounded rectangle, dark at the center
        ' and fading to transparent white at the edges. The body drawn over it later hides all but
        ' the bottom-right band.
        Dim pgb As New PathGradientBrush(gp)
        pgb.CenterColor = ControlPaint.DarkDark(Color.Silver)
        pgb.SurroundColors = {Color.FromArgb(0, Color.White)}
        Y.FillRectangle(pgb, rectBase)
        pgb.Dispose()
        gp.Dispose()
        ' The body loses the shadow size from its width and height, so a 100x100 client with
        ' shadow 10 leaves a 90x90 body at the top left.
        rectBase.Height -= mSombraTamanyo
        rectBase.Width -= mSombraTamanyo

        ' The border is the whole body filled with a diagonal gradient. The face drawn inset over
        ' it leaves a ring mTamanyoBorde pixels wide, and with a zero border this fill is skipped.
        If mTamanyoBorde > 0 Then
            Dim rect As Rectangle = rectBase
            rect.Height += 1
            Dim gpGrosor As GraphicsPath = UtilGraficos.damePath(rect, mRadioEsquinas)
            rect.Height -= 1
            Dim lgbGrosor As New LinearGradientBrush(rect, mBotonColor, mBotonColorFinGradiente, 225)
            Y.FillPath(lgbGrosor, gpGrosor)
            lgbGrosor.Dispose()
            gpGrosor.Dispose()
        End If

        Dim rectTodo As Rectangle = rectBase
        ' Inner area, inset by the border on every side: a 90x90 body with border 5 becomes
        ' (5,5,80,80).
        rectTodo.Inflate(0 - mTamanyoBorde, 0 - mTamanyoBorde)

        If Not mImagen Is Nothing Then

            Dim sz As Size = mImagen.Size

            ' mImagen was already resized to the control width, so only its aspect ratio is used
            ' here. It is stretched to the inner width and centered vertically: at width 80, a 2:1
            ' image gets height 40 and Y moves by (80-40)/2 = 20.
            Dim ratio As Single = sz.Height / sz.Width
            Dim rectDestino As Rectangle = rectTodo
            rectDestino.Height = rectDestino.Width * ratio

            rectDestino.Y += (rectTodo.Height - rectDestino.Height) / 2

            Y.DrawImage(mImagen, rectDestino)

        Else
            'Fondo . 
            Dim gpFondo As GraphicsPath = UtilGraficos.damePath(rectTodo, mRadioEsquinas - mTamanyoBorde)
            ' The face path uses the radius minus the border, so its corners follow the inner edge
            ' of the border ring.
            Dim rect As Rectangle = rectTodo
            rect.Height += 1
            Dim lgb As New LinearGradientBrush(rect, mBotonColor, mBotonColorFinGradiente, 100)
            rect.Height -= 1
            Y.FillPath(lgb, gpFondo)
            gpFondo.Dispose()
            lgb.Dispose()

            'Brillo
            Dim rectBrillo As Rectangle = rectTodo
            ' The highlight is narrowed on each side by 4, the border and an eighth of the radius,
            ' and made a sixth as tall. With inner area (5,5,80,80), border 5 and radius 20, this
            ' gives X 16, width 58, height 13 and Y 7.
            rectBrillo.Inflate(-4 - mTamanyoBorde - (mRadioEsquinas \ 8), 0)

            rectBrillo.Height = rectBrillo.Height \ 6
            rectBrillo.Y += 2

            Dim gpBrillo As GraphicsPath = UtilGraficos.damePath(rectBrillo, mRadioEsquinas - mTamanyoBorde)

            ' The brush spans 5 pixels more than the path. In the example the alpha fade from 160
            ' to 0 runs over 18 pixels, so the 13-pixel path ends before reaching full
            ' transparency.
            rectBrillo.Height += 5
            Dim lgbBrillo As New LinearGradientBrush(rectBrillo, Color.FromArgb(160, Color.White), Color.FromArgb(0, Color.White), LinearGradientMode.Vertical)

            Y.FillPath(lgbBrillo, gpBrillo)

            ' A small extra highlight ellipse sits a quarter of the way in. With brush rectangle
            ' (16,7,58,18) it comes to (30,10,9,3), and its brush is one pixel taller.
            Dim rectBrilloRotPuntos As New Rectangle(rectBrillo.X + (rectBrillo.Width \ 4), rectBrillo.Y + 3, rectBrillo.Width \ 6, rectBrillo.Height \ 6)
            rectBrilloRotPuntos.Height += 1
            Dim lgbBrilloRotPuntos As New LinearGradientBrush(rectBrilloRotPuntos, Color.FromArgb(160, Color.White), Color.FromArgb(0, Color.White), LinearGradientMode.Vertical)
            rectBrilloRotPuntos.Height -= 1
            Y.FillEllipse(lgbBrilloRotPuntos, rectBrilloRotPuntos)

            gpBrillo.Dispose()
            lgbBrillo.Dispose()
            lgbBrilloRotPuntos.Dispose()
        End If

        'Ahora dibujamos el Texto. 
        Dim rectF As New RectangleF(New PointF(rectTodo.X, rectTodo.Y), rectTodo.Size)
        ' The text area is the inner area inset by half the corner radius on every side, which
        ' keeps the lines clear of the curves.
        rectF.Inflate(-mRadioEsquinas \ 2, -mRadioEsquinas \ 2)

        Dim Brush As New SolidBrush(ForeColor)
        Dim Formato As New StringFormat()

        Formato.Alignment = StringAlignment.Center

        ' All three lines share one rectangle and format, and only the vertical alignment changes,
        ' placing them at the top, middle and bottom. Empty strings draw nothing visible.
        Formato.LineAlignment = StringAlignment.Near
        Y.DrawString(mTexto1, Font, Brush, rectF, Formato)

        Formato.LineAlignment = StringAlignment.Center
        Y.DrawString(mTexto2, Font, Brush, rectF, Formato)

        Formato.LineAlignment = StringAlignment.Far
        Y.DrawString(mTexto3, Font, Brush, rectF, Formato)

        Brush.Dispose()
        Formato.Dispose()

    End Sub

End Class
