' Draws a warning banner whose background and text colors depend on an urgency level. Nivel picks
' one of three fixed palettes set in the constructor, or, for Indistinto, the colors exposed
' through ColorFondo and ColorLetra. Each setter that changes a color or the level invalidates the
' control, and OnPaint then fills the whole surface and pushes the chosen colors down to LblAviso
' and Panel1. Text and Font are forwarded to LblAviso, and clicks on the control or either child
' are re-raised as ClickBueno.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

<DefaultProperty("Text")>
Public Class zAvisoTpv

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()
        'Use own double buffering.
        SetStyle(ControlStyles.Opaque, True)
        ' With Opaque set the background is not erased before painting, so OnPaint must fill the
        ' entire rectangle itself; double buffering keeps that fill from flickering.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        ' The control cannot take focus, which matches the hidden TabIndex and TabStop below.
        SetStyle(ControlStyles.Selectable, False)
        ' The children cover most of the surface, so their clicks are wired to the same handler as
        ' the control's own click.
        AddHandler Me.Click, AddressOf ClickControl
        AddHandler Panel1.Click, AddressOf ClickControl
        AddHandler LblAviso.Click, AddressOf ClickControl
        Me.Size = New Size(550, 300)


        ColorFondoBajo = Color.Blue
        ColorLetraBajo = Color.White
        ColorFondoMedio = Color.Red
        ColorLetraMedio = Color.White
        ColorFondoAlto = Color.Black
        ColorLetraAlto = Color.Yellow

        ' The Indistinto colors start as the Bajo palette, blue background with white text, until
        ' ColorFondo or ColorLetra is set.
        mColorFondoIndistinto = ColorFondoBajo
        mColorLetraIndistinto = ColorLetraBajo

        mNivel = NivelUrgencia.Indistinto
    End Sub

#End Region

    ''' <summary>
    ''' Palette for the three fixed levels; assigned only in the constructor and not exposed for
    ''' change.
    ''' </summary>
    Dim ColorFondoBajo As Color
    Dim ColorLetraBajo As Color
    Dim ColorFondoMedio As Color
    Dim ColorLetraMedio As Color
    Dim ColorFondoAlto As Color
    Dim ColorLetraAlto As Color

    <DefaultValue(0)>
    Public Enum NivelUrgencia As Short
        Indistinto = 0
        Bajo
        Medio
        Alto
    End Enum
    Public Event ClickBueno(ByVal sender As Object, ByVal e As System.EventArgs)
    Private mNivel As NivelUrgencia
    Private mColorFondoIndistinto As Color
    Private mColorLetraIndistinto As Color


    <Category("Mireto"), _
        Description("Devuelve o establece el nivel de urgencia del aviso. El nivel 0 (Indistinto) permite configurar el BackColor y el ForeColor.")>
    Public Property Nivel() As NivelUrgencia
        Get
            Return mNivel
        End Get
        Set(ByVal Value As NivelUrgencia)
            ' Repaints only when the level actually changes; setting the same level does nothing.
            If Value <> mNivel Then
                mNivel = Value
                Me.Invalidate()
            End If
        End Set
    End Property

    <Category("Mireto"), _
      Description("Texto asociado al control.")>
    Public Overrides Property Text() As String
        Get
            Return LblAviso.Text
        End Get
        Set(ByVal Value As String)
            LblAviso.Text = Value
        End Set
    End Property


    <Category("Mireto"),
        Description("El color de fondo del componente cuando el nivel es indistinto.")>
    Public Property ColorFondo() As Color
        Get
            Return mColorFondoIndistinto
        End Get
        Set(ByVal Value As Color)
            ' These colors are used only while Nivel is Indistinto, so changing them at another
            ' level invalidates the control without altering what is shown.
            If Value <> mColorFondoIndistinto Then
                mColorFondoIndistinto = Value
                Me.Invalidate()
            End If
        End Set
    End Property


    <Category("Mireto"), _
       Description("Color de primer plano de este componente, utilizado para mostrar texto, cuando el nivel es indistinto.")>
    Public Property ColorLetra() As Color
        Get
            Return mColorLetraIndistinto
        End Get
        Set(ByVal Value As Color)
            If Value <> mColorLetraIndistinto Then
                mColorLetraIndistinto = Value
                Me.Invalidate()
            End If
        End Set
    End Property


    <Category("Mireto"), _
     Description("Color de primer plano de este componente, utilizado para mostrar texto.")>
    Public Overrides Property Font() As Font
        Get
            Return LblAviso.Font
        End Get
        Set(ByVal Value As Font)
            LblAviso.Font = Value
        End Set
    End Property


    <Browsable(False)>
    Public Shadows Property TabIndex() As Integer
        Get
            ' Always reports 0 and the setter discards the value, keeping the control out of the
            ' tab order.
            Return 0
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    <Browsable(False)>
    Public Shadows Property TabStop() As Boolean
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property


    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim colorFondoNivel As Color
        Dim colorLetraNivel As Color

        Select Case mNivel
            Case NivelUrgencia.Bajo
                colorFondoNivel = ColorFondoBajo
                colorLetraNivel = ColorLetraBajo

            Case NivelUrgencia.Medio
                colorFondoNivel = ColorFondoMedio
                colorLetraNivel = ColorLetraMedio

            Case NivelUrgencia.Alto
                colorFondoNivel = ColorFondoAlto
                colorLetraNivel = ColorLetraAlto

            ' Covers Indistinto and also any other number cast into the Short-based enum, which
            ' then shows the configurable colors.
            Case Else
                colorFondoNivel = mColorFondoIndistinto
                colorLetraNivel = mColorLetraIndistinto
        End Select

        Dim rectangulo As Rectangle = Rectangle.FromLTRB(0, 0, Me.Width, Me.Height)

        Dim brush As SolidBrush
        brush = New SolidBrush(colorFondoNivel)
        e.Graphics.FillRectangle(brush, rectangulo)
        brush.Dispose()

        ' Panel1 takes the text color, so with Nivel = Medio the surface and label background are
        ' red while the label text and Panel1 are white.
        Panel1.BackColor = colorLetraNivel
        LblAviso.BackColor = colorFondoNivel
        LblAviso.ForeColor = colorLetraNivel

    End Sub

    ''' <summary>
    ''' The sender passed on is the element actually clicked, which may be Panel1 or LblAviso rather
    ''' than this control.
    ''' </summary>
    Private Sub ClickControl(sender As Object, e As EventArgs)
        RaiseEvent ClickBueno(sender, e)

    End Sub

 
End Class
