' Paints a button-like WinForms control: a faded shadow strip, a pill-shaped body with a vertical
' gradient, an optional gradient rim, and right-aligned text. Mouse down and up set a pressed
' flag, and OnPaint reads it to draw the body shrunk. MantenerSeleccion chooses between a
' momentary press and a sticky toggle. Colours, text and a data row are exposed through
' IDepartamentoTPVVisualizacion as OLE colour integers, so EstablecerPropiedades can copy them
' from any other implementation. Design setters repaint only in the designer; at runtime the new
' value shows on the next paint.
Imports System.ComponentModel

<System.ComponentModel.DefaultEvent("Click")> _
Partial Public Class DepartamentoVending
    Inherits UserControl
    Implements IDepartamentoTPVVisualizacion

    Public Sub New()
        MyBase.New

        InitializeComponent()

        ' La siguiente línea elimina parpadeos cuando se redibuja el control.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        ' SupportsTransparentBackColor must be on before BackColor is set to Color.Transparent
        ' below, because WinForms rejects a transparent back colour on a control without this
        ' style.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        ' Keeps the inherited font family but fixes the size at 16 points.
        Me.Font = New System.Drawing.Font(Me.Font.FontFamily, 16.0!)



        Me.mSombraTamanyo = 10
        Me.mTamanyoBorde = 0

        mBotonColor = Color.Silver
        ' The gradient end colour is three LightLight steps of the base colour, so it is close to
        ' white; the BotonColor setter recomputes it the same way so the pair never drifts apart.
        mBotonColorFinGradiente = ControlPaint.LightLight(ControlPaint.LightLight(ControlPaint.LightLight(mBotonColor)))

        BackColor = Color.Transparent


        ' Goes through the overridden MinimumSize setter, so the shared 40x40 floor is applied
        ' from construction on.
        MinimumSize = szMinimaForzada


        mTexto = ""
        ' Turns off automatic scaling so the fixed sizes and font set here stay as given.
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.None
    End Sub


    ''' <summary>
    ''' Pixels taken off the bottom of the client area in OnPaint to leave room for the shadow.
    ''' </summary>
    Private mSombraTamanyo As Integer
    Private mTamanyoBorde As Integer
    Private mBotonColorFinGradiente As Color
    Private mBotonColor As Color

    ''' <summary>
    ''' Pressed state that OnPaint reads to shrink the button; it is set only by the mouse handlers.
    ''' </summary>
    Private mSeleccionado As Boolean

    Private mTexto As String
    Private _MantenerSeleccion As Boolean
    ''' <summary>
    ''' Row handed over by the caller and returned unchanged; painting never reads it.
    ''' </summary>
    Private _drDatos As DataRow

    '********************************************
    ' Controlar el click del botón
    '********************************************
    ' Elegir si, al clickar el control, este pasará a estado
    ' seleccionado (y se quedará en ese estado) o deselecconado.
    ' Aprovechamos para hacer el hack de por qué a veces no
    ' ocurre el evento de soltar el ratón, y el estado de "click" se
    ' queda pillado
    Protected Overrides Sub OnMouseDown(e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)

        ' In sticky mode each press flips the state, so two presses select and then deselect;
        ' otherwise a press always selects and OnMouseUp clears it again.
        If Me._MantenerSeleccion = True Then
            mSeleccionado = Not mSeleccionado
        Else
            mSeleccionado = True
        End If
        ' Refresh paints synchronously, so the shrunk look appears while the button is still held
        ' down.
        Refresh()


    End Sub

    Protected Overrides Sub OnMouseUp(e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' In sticky mode the release is ignored and the state chosen on mouse down is kept.
        If Me._MantenerSeleccion = True Then Exit Sub
        mSeleccionado = False
        Refresh()
    End Sub
    Protected Overrides Sub OnMouseLeave(e As System.EventArgs)
        MyBase.OnMouseLeave(e)
    End Sub


    ''' <summary>
    ''' Shared floor for MinimumSize, which the setter enforces on both dimensions independently.
    ''' </summary>
    Private Shared szMinimaForzada As Size = New Size(40, 40)

    <System.ComponentModel.Browsable(True)> _
     Public Overrides Property MinimumSize() As Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(value As Size)
            ' Each dimension is clamped separately: a request of 30x60 becomes 40x60.
            value.Height = Math.Max(value.Height, szMinimaForzada.Height)
            value.Width = Math.Max(value.Width, szMinimaForzada.Width)
            ' Assigns only on a real change, so the base class does not get redundant size
            ' updates.
            If value <> MyBase.MinimumSize Then
                MyBase.MinimumSize = value
            End If
        End Set
    End Property

    '********************************************
    ' Parámetros de diseño del botón
    '********************************************
    <Category("Mireto"), Description("Tamaño de la Sombra")> _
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

    <Category("Mireto"), Description("Grosor del borde ")> _
    Public Property BordeTamanyo() As Integer
        Set(value As Integer)
            mTamanyoBorde = value
            If Me.DesignMode Then
                Refresh()
            End If
        End Set
        Get
            Return Me.mTamanyoBorde
        End Get
    End Property

    <Category("Mireto"), Description("Color inicial Gradiente del fondo habilitado/Deshabilitado ")> _
    Public Property BotonColor() As Color
        Set(value As Color)
            If value <> Me.mBotonColor Then
                Me.mBotonColor = value
                ' The end colour is derived only here and in the constructor, so assigning
                ' mBotonColor directly elsewhere would leave a stale gradient.
                Me.mBotonColorFinGradiente = ControlPaint.LightLight(ControlPaint.LightLight(ControlPaint.LightLight(mBotonColor)))
                If Me.DesignMode Then Refresh()

            End If
        End Set
        Get
            Return Me.mBotonColor
        End Get
    End Property

    Public Property MantenerSeleccion() As Boolean
        Get
            Return _MantenerSeleccion
        End Get
        Set(value As Boolean)
            _MantenerSeleccion = value
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias


        ' r1 starts as the whole client area and is trimmed for the shadow further down.
        Dim r1 As Rectangle = New Rectangle(0, 0, Me.ClientSize.Width, Me.ClientSize.Height)

        ' Aplicar transformaciones si procede
        ' (hacer pequeño al botón cuando está seleccioando)
        If mSeleccionado Then
            ' Because TranslateTransform prepends, points are offset first and scaled second: on a
            ' 100x60 control the origin lands at (4.75, 2.7) and the right edge at 99.75, so the
            ' pressed button shrinks inside the client area.
            g.ScaleTransform(0.95F, 0.9F)

            g.TranslateTransform(Me.ClientSize.Width * 0.05, Me.ClientSize.Height * 0.05)

        End If

        ' Calcular los rectángulos que necesitaremos
        ' (rectangulo de la "sombra", rectangulo del resalte, rectángulo interior)
        Dim r2 As Rectangle



        ' Dar la discontinuidad de las sombras
        r2 = r1
        ' The shadow rectangle is twice the control width and covers its lower half (100x60 gives
        ' 0,30,200,30); only the part inside the client area shows.
        r2.Width *= 2
        r2.Height = r2.Height \ 2
        r2.Y += r2.Height

        ' Dibujar la "sombra"
        Dim sombraPath As Drawing2D.GraphicsPath = UtilGraficos.damePath(r2, r2.Height)
        Dim br As Drawing2D.PathGradientBrush = New Drawing2D.PathGradientBrush(sombraPath)
        br.CenterColor = ControlPaint.DarkDark(Color.Silver)
        ' A fully transparent surround colour makes the shadow fade from dark at the centre to
        ' nothing at the edge of the path.
        br.SurroundColors = New Color() {Color.FromArgb(0, Color.Gray)}
        g.FillPath(br, sombraPath)
        br.Dispose()
        sombraPath.Dispose()

        ' Dar altura al rectangulo de resalte, para tener margen de la sombra
        r1.Height -= mSombraTamanyo
        ' From here r2 is the button body: a 60-pixel-high control with the default shadow of 10
        ' leaves 50 pixels.
        r2 = r1

        ' Aplicar margen según el ancho para que el pincel (centrado) no saque el resaltado fuera del rectángulo.
        If mTamanyoBorde > 0 Then r2.Inflate(-mTamanyoBorde \ 2, -mTamanyoBorde \ 2)

        ' Forzar altura par
        r2.Height -= r2.Height Mod 2
        ' Even height lets H \ 2 split exactly, and an even X keeps the arc start on a whole
        ' pixel; for example, X = 3 becomes 4.
        r2.X += r2.X Mod 2


        ' H is both the diameter of the left semicircle and the inset of the straight edges, which
        ' gives a round left end and a square right end.
        Dim H As Integer = r2.Height

        ' Dibujar el botón
        Dim botonPath As New System.Drawing.Drawing2D.GraphicsPath()
        ' For r2 = (0,0,100,50) the lines run (25,0) to (100,0) to (100,50) to (25,50), and the
        ' arc in box (0,0,50,50) sweeps 180 degrees from the bottom through the left back to the
        ' top, closing the shape.
        Dim bpts() As Point = New Point() {New Point(r2.X + H \ 2, r2.Y), New Point(r2.Right, r2.Y), _
                              New Point(r2.Right, r2.Bottom), New Point(r2.X + H \ 2, r2.Bottom)}
        botonPath.AddLines(bpts)
        botonPath.AddArc(r2.X, r2.Y + r2.Height - H, H, H, 90, 180)



        Dim rBrocha As Rectangle = r2
        ' At 90 degrees the gradient runs from the base colour at the top to the light colour at
        ' the bottom.
        Dim brPincel As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(rBrocha, mBotonColor, mBotonColorFinGradiente, 90)
        brPincel.SetSigmaBellShape(0.9)
        g.FillPath(brPincel, botonPath)


        ' The rim uses the reverse angle (270), so its light end is at the top, opposite to the
        ' fill, which gives a raised edge.
        If mTamanyoBorde > 0 Then
            Dim RectBrochaGradiente As Rectangle = r2
            RectBrochaGradiente.Height += 1  ' Esto es para solucionar un error por el que el gradiente no cubre toda la altura de la región, y se ve un hilo de fondo entre la brocha gradening y el resaltado
            Dim brochaGradiente As New Drawing2D.LinearGradientBrush(RectBrochaGradiente, mBotonColor, mBotonColorFinGradiente, 90 + 180)
            brochaGradiente.SetSigmaBellShape(0.9)

            Dim pincel As New Pen(brochaGradiente, mTamanyoBorde)
            ' A centred pen puts half its width outside the path, which is why r2 was shrunk by
            ' half the border before the path was built.
            pincel.Alignment = Drawing2D.PenAlignment.Center
            g.DrawPath(pincel, botonPath)

            ' Ahora podemos liberar brocha
            pincel.Dispose()
            brochaGradiente.Dispose()
            ' Ajustar el rectángulo interior para dar lugar al trazo del borde resaltado
            r2.Inflate(-mTamanyoBorde \ 2 + 1, -mTamanyoBorde \ 2 + 1)
        End If

        ' Podemos liberar brochas
        botonPath.Dispose()

        brPincel.Dispose()

        '' ¿El texto del botón, si no es blanco?
        If Not String.IsNullOrEmpty(mTexto) Then

            ' Text is right-aligned 4 pixels in from the body's right edge and centred vertically.
            Dim rString As Rectangle = r2
            rString.Width -= 4
            Dim format As New StringFormat
            format.Alignment = StringAlignment.Far
            format.LineAlignment = System.Drawing.StringAlignment.Center

            Dim sb As SolidBrush = New SolidBrush(Me.ForeColor)
            g.DrawString(mTexto, Me.Font, sb, rString, format)
            sb.Dispose()
            format.Dispose()

        End If

    End Sub

#Region " Propiedades para el grid de ultima venta "

    <Category("Mireto"), Description("Color Letra"), _
    Bindable(True, System.ComponentModel.BindingDirection.OneWay)> _
    Public Property ColorLetraOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorLetraOLE
        Get
            ' OLE colours are integers in the form ColorTranslator uses; the conversion can be
            ' lossy for named or alpha colours.
            Return ColorTranslator.ToOle(Me.ForeColor)
        End Get

        Set(value As Integer)
            SuspendLayout()
            Me.ForeColor = ColorTranslator.FromOle(value)
            ResumeLayout()
        End Set
    End Property


    Public Property ColorFondoOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorFondoOLE
        Get
            Return ColorTranslator.ToOle(mBotonColor)
        End Get

        Set(value As Integer)
            ' Goes through BotonColor so the gradient end colour is recomputed as well.
            BotonColor = ColorTranslator.FromOle(value)
            If Me.DesignMode Then Refresh()
        End Set
    End Property

    Public Property Descripcion() As String Implements IDepartamentoTPVVisualizacion.Descripcion
        Get
            Return mTexto
        End Get

        Set(value As String)
            ' Refreshes only when the text really changes.
            If Not mTexto = value Then
                mTexto = value
                Refresh()
            End If
        End Set
    End Property


    Public Property drDatos() As DataRow Implements IDepartamentoTPVVisualizacion.drDatos
        Get
            Return _drDatos
        End Get
        Set(value As DataRow)
            _drDatos = value
        End Set
    End Property


    Private mImagen As Image
    Public Property Imagen() As Image Implements IDepartamentoTPVVisualizacion.Imagen
        Get
            Return Me.mImagen
        End Get
        Set(value As Image)
            Me.mImagen = value
            Refresh()
        End Set
    End Property


    ''' <summary>
    ''' This interface value is stored separately from BordeTamanyo; painting uses only
    ''' mTamanyoBorde.
    ''' </summary>
    Public Property TamanyoBorde() As Integer Implements IDepartamentoTPVVisualizacion.TamanyoBorde
        Get
            Return _TamanyoBorde
        End Get
        Set(value As Integer)
            _TamanyoBorde = value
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

#End Region
    ''' <summary>
    ''' Colours go through their setters, so the gradient end is recomputed, while text and row are
    ''' written straight to fields, bypassing Descripcion's Refresh; the image, border and SoyBoton
    ''' values are not copied.
    ''' </summary>
    Public Sub EstablecerPropiedades(iDep As IDepartamentoTPVVisualizacion) Implements IDepartamentoTPVVisualizacion.EstablecerPropiedades
        Me.SuspendLayout()

        Me.ColorFondoOLE = iDep.ColorFondoOLE
        Me.ColorLetraOLE = iDep.ColorLetraOLE

        Me.mTexto = iDep.Descripcion
        Me._drDatos = iDep.drDatos
        Me.ResumeLayout()
    End Sub


End Class
