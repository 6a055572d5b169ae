' Draws a dining table as a transparent Windows Forms control, with its chairs, plates, a number
' badge and small status boxes, and lets it be dragged inside its parent while in edit mode.
' Property setters store a value, adjust related values such as diner count, shape, size and end
' seats, and then call Refresh. OnPaint picks the round or rectangular drawing routine. Each
' routine first recomputes every measurement from the size and diner count, which may resize the
' control. The zOcupada, zFacturada, zComprobante and zReservada flags are pushed from a main
' table to the tables joined to it through zAnyadirMesaAsociada, and zSepararMesas clears them
' again.
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Drawing
Imports System.ComponentModel


Partial Public Class Taula
    Implements zIDisenyoSalonElemento


    ''' <summary>
    ''' Sets up a round table of the smallest size with four diners, a random texture angle and
    ''' transparent, double-buffered painting. The texture brush is created last, and both painting
    ''' and the zForma setter use it.
    ''' </summary>
    Public Sub New()
        ' Llamada necesaria para el Diseñador de componentes.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        SuspendLayout()
        ' Goes through the zTamanyo setter, which picks the 10 px badge font and sizes the control
        ' to 40 by 40; the next line sets the same size again.
        zTamanyo = enumTamanyoMesa.Tamanyo1
        Size = New Drawing.Size(CInt(zTamanyo), CInt(zTamanyo))

        ' Randomize seeds Rnd from the clock, so each table gets its own angle between 0 and 360
        ' degrees. The round drawing rotates the whole table by this angle and the rectangular
        ' drawing rotates the texture by it, so the texture differs between tables.
        Randomize()
        mAnguloRotacionTexturaMesa = CInt(Rnd() * 360)


        MinimumSize = New Size(4, 4)
        ' All painting happens in OnPaint into an off-screen buffer, which avoids flicker while
        ' tables are refreshed or dragged.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        ' Set through MyBase because the overridden BackColor below ignores assignments. Together
        ' with SupportsTransparentBackColor, this lets the parent show through wherever the table
        ' draws nothing.
        MyBase.BackColor = Color.Transparent
        SetStyle(ControlStyles.Selectable, False)


        ' Shared format for the number badge: centred horizontally, aligned to the top of its box
        ' and kept on one line.
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Near
        sf.FormatFlags = StringFormatFlags.NoWrap

        mTexturaMesa = New TextureBrush(My.Resources.maderamesabdp)

        ResumeLayout()

    End Sub
#Region "Enumeraciones"
    ''' <summary>
    ''' The values are pixel sizes as well as identities. CInt gives the side of the control, and
    ''' the sizing routines multiply them by the proportions below, so size 80 gives a chair width
    ''' of CInt(80 * 0.14) = 11.
    ''' </summary>
    Enum enumTamanyoMesa
        Tamanyo1 = 40
        Tamanyo2 = 80
        Tamanyo3 = 120
    End Enum
    ''' <summary>
    ''' Horizontal lays a rectangular table's long side along X and puts a round table's first chair
    ''' at the top; Vertical swaps the control's width and height.
    ''' </summary>
    Public Enum enumOrientacion As Short
        Horizontal = 0
        Vertical = 1
    End Enum
    Enum enumForma As Short
        Redonda = 0
        Rectangular = 1
    End Enum
#End Region
#Region "Variables"
    ''' <summary>
    ''' Proportions of the table size (40, 80 or 120) used by the sizing routines; for example,
    ''' propRadioPlato gives a plate radius of CInt(120 * 0.08) = 10 on the largest rectangular
    ''' table.
    ''' </summary>
    Const PropDiametroMesa As Single = 0.6
    Const propSillaAncho As Single = 0.14
    Const propSepSillaBordeMesa As Single = 0.04
    Const propSepPlatoBordeMesa As Single = 0.02
    Const propRadioPlato As Single = 0.08
    Const propSillaLargo As Single = 0.6
    Const propSepEntreComensales As Single = 0.4

    ''' <summary>
    ''' Badge font; zTamanyo replaces it with a 10, 12 or 14 px bold font and disposes the old one.
    ''' PintarReservada uses its own local 14 px font instead.
    ''' </summary>
    Dim f As New Drawing.Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Pixel, 0)
    Dim sf As New StringFormat()


    ''' <summary>
    ''' Drag state: set on a left press in edit mode and cleared on release; the offset is the grab
    ''' point in control coordinates.
    ''' </summary>
    Dim m_Moviendo As Boolean = False
    Dim mOffsetMovimiento As Point

    ''' <summary>
    ''' Drawing measurements; these start values are overwritten by CalcularTamanyosRedonda or
    ''' CalcularTamanyosRectangular before each paint.
    ''' </summary>
    Dim mRadioMesa As Integer = 30
    Dim mSeparacionPlatoBordeMesa As Integer = 2
    Dim mRadioPlato As Integer = 8
    Dim mSeparacionSillaBordeMesa As Integer = 4
    Dim mSeparacionComensales As Integer = 12
    Dim mTamanyoSilla As New Size(14, 24)
    Dim mTexturaMesa As TextureBrush
    Dim mAnguloRotacionTexturaMesa As Integer

    Dim mNumero As Integer = 0
    Dim mOcupada As Boolean = False
    Dim mComprobante As Boolean
    ''' <summary>
    ''' State colours have alpha 210 (about 82% opaque), so the texture under them still shows
    ''' faintly.
    ''' </summary>
    Dim mColorComprobante As Drawing.Color = Color.FromArgb(210, 32, 79, 105)
    Dim mColorOcupada As Drawing.Color = Color.FromArgb(210, 240, 240, 240)
    Dim mColorFacturada As Color = Color.FromArgb(210, 167, 26, 18)
    Dim mSeleccion As Boolean = False
    Dim mMostrarNumero As Boolean = True
    Dim mMostrarComensales As Boolean = False
    Dim mComensalesSentados As Integer
    Dim mMostrarTiempoOcupacion As Boolean = False
    Dim mTiempoOcupacion As String
    Dim mNumeroSalon As Integer
    Dim mModoEdicion As Boolean = False
    Dim mColorBorde As Color = Color.Black
    ''' <summary>
    ''' Custom serves as the no-border value: OnPaint draws a frame only for any other dash style.
    ''' </summary>
    Dim mBorde As Drawing.Drawing2D.DashStyle = Drawing2D.DashStyle.Custom
    Dim mComensales As Integer = 4
    Dim mTamanyo As enumTamanyoMesa = enumTamanyoMesa.Tamanyo1
    Dim mForma As enumForma = enumForma.Redonda
    Dim mPuntas As Boolean = False
    Dim mOrientacion As enumOrientacion = enumOrientacion.Horizontal
    Dim mMostrarPlatos As Boolean = True
    Dim mFacturada As Boolean
    Dim mReservada As Boolean
    ''' <summary>
    ''' Tables joined to this one. A non-empty list makes this the main table (zEsPrincipal), and
    ''' state changes flow down to every table in it.
    ''' </summary>
    Dim mMesasAsociadas As New List(Of Taula)
    ''' <summary>
    ''' Number of the main table this one is joined to, or 0. When it is above 0, the badge shows
    ''' that number in blue instead of the table's own number in brown.
    ''' </summary>
    Dim mNumeroMesaPpal As Integer = 0
#End Region

    ''' <summary>
    ''' Values outside 0 to 999 are ignored, which matches the three-digit width the badge reserves
    ''' by measuring "999".
    ''' </summary>
    <Category("MIRETO")> _
    Public Property zNumero() As Integer Implements zIDisenyoSalonElemento.zNumero
        Get
            Return mNumero
        End Get
        Set(ByVal Value As Integer)
            If Value <> mNumero Then
                If Value <= 999 AndAlso Value >= 0 Then
                    mNumero = Value
                    Me.Refresh()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The new value is stored before the loop, so each joined table, and in turn its own joined
    ''' tables, takes the same value. Any path that leads back to an already updated table stops at
    ''' the unchanged-value check.
    ''' </summary>
    <Category("MIRETO")> _
    Public Property zOcupada() As Boolean Implements zIDisenyoSalonElemento.zOcupada
        Get
            Return mOcupada
        End Get
        Set(ByVal Value As Boolean)
            Dim m As Taula
            If Value <> mOcupada Then
                mOcupada = Value
                For Each m In mMesasAsociadas
                    m.zOcupada = Value
                Next

                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Propagates to joined tables in the same way as zOcupada.
    ''' </summary>
    <Category("MIRETO")> _
    Public Property zComprobante() As Boolean Implements zIDisenyoSalonElemento.zComprobante
        Get
            Return mComprobante
        End Get
        Set(ByVal Value As Boolean)
            Dim m As Taula
            If Value <> mComprobante Then
                mComprobante = Value
                For Each m In mMesasAsociadas
                    m.zComprobante = Value
                Next
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zColorComprobante() As Color Implements zIDisenyoSalonElemento.zColorComprobante
        Get
            Return mColorComprobante
        End Get
        Set(ByVal Value As Color)
            If Value = mColorComprobante Then Exit Property
            mColorComprobante = Value
            Me.Refresh()
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zColorOcupada() As Color Implements zIDisenyoSalonElemento.zColorOcupada
        Get
            Return mColorOcupada
        End Get
        Set(ByVal Value As Color)
            If Value = mColorOcupada Then Exit Property
            mColorOcupada = Value
            Me.Refresh()
        End Set
    End Property

    <Category("MIRETO")>
    Public Property zColorFacturada() As Color Implements zIDisenyoSalonElemento.zColorFacturada
        Get
            Return mColorFacturada
        End Get
        Set(ByVal Value As Color)
            If Value = mColorFacturada Then Exit Property
            mColorFacturada = Value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Colour laid over the texture: transparent when the table is free. Otherwise mFacturada takes
    ''' precedence over mComprobante, which takes precedence over plain occupancy, so the billed or
    ''' voucher flags never show on a free table.
    ''' </summary>
    Protected ReadOnly Property ColorActual() As Color
        Get
            If mOcupada = False Then
                Return Color.Transparent
            Else
                If mFacturada Then
                    Return mColorFacturada
                Else
                    If mComprobante Then
                        Return mColorComprobante
                    Else
                        Return mColorOcupada
                    End If
                End If
            End If

        End Get
    End Property

    <Category("MIRETO")> _
    Public Property zSeleccion() As Boolean Implements zIDisenyoSalonElemento.zSeleccion
        Get
            Return mSeleccion
        End Get
        Set(ByVal Value As Boolean)
            If mSeleccion <> Value Then
                mSeleccion = Value
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("MIRETO")> _
    Public Property zMostrarNumero() As Boolean Implements zIDisenyoSalonElemento.zMostrarNumero
        Get
            Return mMostrarNumero
        End Get
        Set(ByVal Value As Boolean)
            If mMostrarNumero <> Value Then
                mMostrarNumero = Value
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zMostrarComensalesSentados() As Boolean Implements zIDisenyoSalonElemento.zMostrarComensalesSentados
        Get
            Return mMostrarComensales
        End Get
        Set(ByVal Value As Boolean)
            If mMostrarComensales <> Value Then
                mMostrarComensales = Value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Painted by PintarReservada only when zMostrarComensalesSentados is on, the table is occupied
    ''' and the count is above 0.
    ''' </summary>
    <Category("MIRETO")> _
    Public Property zComensalesSentados() As Integer
        Get
            Return mComensalesSentados
        End Get
        Set(ByVal Value As Integer)
            If mComensalesSentados <> Value Then
                mComensalesSentados = Value
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zMostrarTiempoOcupacionMesa() As Boolean Implements zIDisenyoSalonElemento.zMostrarTiempoOcupacionMesa
        Get
            Return mMostrarTiempoOcupacion
        End Get
        Set(ByVal Value As Boolean)
            If mMostrarTiempoOcupacion <> Value Then
                mMostrarTiempoOcupacion = Value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text for the orange box. Nothing and "" both count as empty there, because VB compares a
    ''' Nothing string as equal to "".
    ''' </summary>
    <Category("MIRETO")> _
     Public Property zTiempoOcupacion() As String
        Get
            Return mTiempoOcupacion
        End Get
        Set(ByVal Value As String)
            If mTiempoOcupacion <> Value Then
                mTiempoOcupacion = Value
                Me.Refresh()
            End If
        End Set
    End Property
    <Category("MIRETO")> _
     Public Property zNumeroSalon() As Integer Implements zIDisenyoSalonElemento.zNumeroSalon
        Get
            Return mNumeroSalon
        End Get
        Set(ByVal Value As Integer)
            mNumeroSalon = Value
        End Set
    End Property
    ''' <summary>
    ''' Checked only when a mouse button goes down, so turning it off mid-drag leaves the drag
    ''' running until release.
    ''' </summary>
    <Bindable(True), Category("MIRETO")> _
    Public Property ModoEdicion() As Boolean
        Get
            Return mModoEdicion
        End Get
        Set(ByVal Value As Boolean)
            mModoEdicion = Value
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zColorBorde() As Color
        Get
            Return mColorBorde
        End Get
        Set(ByVal Value As Color)
            If Value = mColorBorde Then Exit Property
            mColorBorde = Value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Custom hides the frame; any other style draws a zColorBorde frame around the whole control,
    ''' 1, 2 or 3 px wide depending on size.
    ''' </summary>
    <Bindable(True), Category("MIRETO")> _
    Public Property zBorde() As Drawing.Drawing2D.DashStyle
        Get
            Return mBorde
        End Get
        Set(ByVal Value As Drawing.Drawing2D.DashStyle)
            If mBorde <> Value Then
                mBorde = Value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Counts outside 2 to 99 are ignored. The control size is not recalculated here: Refresh
    ''' repaints, and the drawing routine recomputes the measurements and resizes the control.
    ''' </summary>
    <Bindable(True), Category("MIRETO")> _
    Public Property zComensales() As Integer
        Get
            Return mComensales
        End Get
        Set(ByVal Value As Integer)
            If Value >= 2 And Value <= 99 Then
                If zForma = enumForma.Rectangular Then
                    ' Rectangular tables need an even count, so an odd one is rounded down: 7
                    ' becomes 6. The zForma setter rounds up instead.
                    Value = Value - Value Mod 2
                End If
                ' The smallest rectangular table holds at least 4 diners and, at exactly 4, gets
                ' one seat at each end. A request for 3 becomes 2 above, then 4 here, with end
                ' seats on.
                If mTamanyo = enumTamanyoMesa.Tamanyo1 And mForma = enumForma.Rectangular Then
                    If Value < 4 Then Value = 4

                    If Value = 4 Then mPuntas = True
                End If
                ' Two diners never use end seats; the round drawing does not read mPuntas at all.
                If Value = 2 Then mPuntas = False
                mComensales = Value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Changing size also swaps the badge font (10, 12 or 14 px) and sets a control size. Round
    ''' tables get a provisional square of the enum value, which the next CalcularTamanyosRedonda
    ''' replaces with one derived from the diner count; rectangular tables are computed straight
    ''' away.
    ''' </summary>
    <Bindable(True), Category("MIRETO")> _
    Public Property zTamanyo() As enumTamanyoMesa
        Get
            Return mTamanyo
        End Get
        Set(ByVal Value As enumTamanyoMesa)
            ' Applies the same minimum as zComensales for the smallest rectangular table. The
            ' fields are set directly, so no extra Refresh runs.
            If Value = enumTamanyoMesa.Tamanyo1 And mForma = enumForma.Rectangular Then
                If mComensales < 4 Then mComensales = 4
                If mComensales = 4 Then mPuntas = True
            End If

            mTamanyo = Value
            Dim fAnterior As Font = f
            If Value = enumTamanyoMesa.Tamanyo1 Then
                f = New Font(f.FontFamily, 10, FontStyle.Bold, GraphicsUnit.Pixel)
            ElseIf Value = enumTamanyoMesa.Tamanyo2 Then
                f = New Font(f.FontFamily, 12, FontStyle.Bold, GraphicsUnit.Pixel)
            ElseIf Value = enumTamanyoMesa.Tamanyo3 Then
                f = New Font(f.FontFamily, 14, FontStyle.Bold, GraphicsUnit.Pixel)
            End If
            ' A value outside the three enum members leaves f unchanged, and this check keeps that
            ' font from being disposed while it is still in use.
            If f IsNot fAnterior Then fAnterior.Dispose()

            If mForma = enumForma.Redonda Then Me.Size = New Size(CInt(mTamanyo), CInt(mTamanyo)) Else CalcularTamanyosRectangular()
            Me.Refresh()
        End Set
    End Property

    <Bindable(True), Category("MIRETO")> _
    Public Property zForma() As enumForma
        Get
            Return mForma
        End Get
        Set(ByVal Value As enumForma)
            ' Switching the smallest table to rectangular raises 2 or 3 diners to 4 and then turns
            ' end seats on.
            If mTamanyo = enumTamanyoMesa.Tamanyo1 And Value = enumForma.Rectangular And mComensales < 4 Then
                mComensales = 4
            End If
            If mTamanyo = enumTamanyoMesa.Tamanyo1 And Value = enumForma.Rectangular And mComensales = 4 Then
                mPuntas = True
            End If
            mForma = Value
            ' Going through zPuntas forces mPuntas to False for a round table.
            If mForma = enumForma.Redonda Then zPuntas = False
            ' Odd counts are rounded up here, so 5 diners become 6; zComensales rounds down
            ' instead.
            If mForma = enumForma.Rectangular And mComensales Mod 2 = 1 Then
                mComensales += 1
            End If
            ' A round table rotates the Graphics itself by the same angle, so its brush is left
            ' untransformed. The rectangular drawing resets and rotates the brush again on every
            ' paint.
            mTexturaMesa.ResetTransform()
            If mForma = enumForma.Rectangular Then mTexturaMesa.RotateTransform(mAnguloRotacionTexturaMesa)

            Me.Refresh()
        End Set
    End Property

    <Bindable(True), Category("MIRETO")> _
    Public Property zPuntas() As Boolean
        Get
            Return mPuntas
        End Get
        Set(ByVal Value As Boolean)
            ' The smallest rectangular table with 4 or fewer diners always keeps end seats. Round
            ' tables and tables with fewer than 3 diners never get them, and Refresh runs only on
            ' a real change.
            If mForma = enumForma.Rectangular And mComensales <= 4 And mTamanyo = enumTamanyoMesa.Tamanyo1 Then Value = True
            If Not mPuntas = Value Then
                If mForma = enumForma.Redonda Or mComensales < 3 Then
                    mPuntas = False
                    Exit Property
                End If
                mPuntas = Value
                Me.Refresh()
            End If
        End Set
    End Property

    <Bindable(True), Category("MIRETO")> _
    Public Property zOrientacion() As enumOrientacion
        Get
            Return mOrientacion
        End Get
        Set(ByVal Value As enumOrientacion)
            If Not Value = mOrientacion Then
                SuspendLayout()
                Dim h As Integer
                ' Swapping width and height keeps the footprint. A rectangular table recomputes
                ' its size for the new orientation on the next paint, while a round one only
                ' shifts its chair angles by 90 degrees.
                h = Me.Width
                Me.Width = Me.Height
                Me.Height = h
                ResumeLayout()

                mOrientacion = Value
                Me.Refresh()
            End If
        End Set
    End Property

    <Bindable(True), Category("MIRETO")> _
    Public Property zMostrarPlatos() As Boolean
        Get
            Return mMostrarPlatos
        End Get
        Set(ByVal Value As Boolean)
            If Not Value = mMostrarPlatos Then
                mMostrarPlatos = Value
                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Propagates like zOcupada, but only shows, as the red colour, while the table is occupied.
    ''' </summary>
    <Category("MIRETO")>
    Public Property zFacturada() As Boolean
        Get
            Return mFacturada
        End Get
        Set(ByVal Value As Boolean)
            If Not Value = mFacturada Then
                Dim m As Taula
                mFacturada = Value
                For Each m In mMesasAsociadas
                    m.zFacturada = Value
                Next

                Me.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Propagates like zOcupada; the yellow R box is drawn whether or not the table is occupied.
    ''' </summary>
    <Category("MIRETO")>
    Public Property zReservada() As Boolean
        Get
            Return mReservada
        End Get
        Set(ByVal Value As Boolean)
            If Not Value = mReservada Then
                Dim m As Taula
                mReservada = Value
                For Each m In mMesasAsociadas
                    m.zReservada = Value
                Next
                Me.Refresh()
            End If
        End Set
    End Property

    Public Property zNumeroMesaPrincipal() As Integer
        Get
            Return mNumeroMesaPpal
        End Get
        Set(ByVal Value As Integer)
            ' A table can't name itself as its main table: a value equal to its own number is
            ' ignored.
            If Not Value = zNumero Then
                mNumeroMesaPpal = Value
                Me.Refresh()
            End If
        End Set
    End Property

    Public ReadOnly Property zEsPrincipal() As Boolean
        Get
            Return mMesasAsociadas.Count > 0
        End Get
    End Property

    ''' <summary>
    ''' Draws the body, chairs, plates and badges through the shape-specific routine. On top of
    ''' these it draws the selection frame and tint, then the optional border, both in untransformed
    ''' control coordinates.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        pe.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        If zForma = enumForma.Redonda Then
            Me.DibujarMesaRedonda(pe.Graphics)
        Else
            Me.DibujarMesaRectangular(pe.Graphics)
        End If

        pe.Graphics.ResetTransform()
        If mSeleccion Then
            Dim p As Pen
            Dim b As SolidBrush
            p = New Pen(Drawing.Color.FromArgb(255, 32, 32, 32))
            Select Case mTamanyo
                Case enumTamanyoMesa.Tamanyo2
                    p.Width = 2
                Case enumTamanyoMesa.Tamanyo3
                    p.Width = 3
            End Select
            p.DashStyle = Drawing2D.DashStyle.Dash

            b = New SolidBrush(Drawing.Color.FromArgb(64, Color.DarkGreen))
            pe.Graphics.DrawRectangle(p, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
            ' The tint fills the clip rectangle, so a partial repaint covers only the invalidated
            ' area; after Refresh that area is the whole control.
            pe.Graphics.FillRectangle(b, pe.ClipRectangle)
            b.Dispose()
            p.Dispose()
        End If
        If Not mBorde = Drawing2D.DashStyle.Custom Then
            Dim p As New Pen(mColorBorde)
            Select Case mTamanyo
                Case enumTamanyoMesa.Tamanyo2
                    p.Width = 2
                Case enumTamanyoMesa.Tamanyo3
                    p.Width = 3
            End Select
            p.DashStyle = mBorde
            pe.Graphics.DrawRectangle(p, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
            p.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Draws the round table centred in the control. Texture, state colour and shading are three
    ''' fills of the same circle. Then one chair, plus a plate when shown, is drawn per diner on
    ''' spokes evenly spaced around the centre, and the badges come last.
    ''' </summary>
    Protected Sub DibujarMesaRedonda(ByVal g As Graphics)
        Dim mCentro As Point
        Dim mRectangulo As Rectangle
        Dim mBrocha As SolidBrush
        Dim mPathGradiente As GraphicsPath
        Dim mBrochaGradiente As PathGradientBrush
        Dim mNumeroSilla As Integer
        Dim mAngulo As Single
        Dim mRectanguloPlato As Rectangle
        Dim mRectanguloPlatoEfecto As Rectangle
        Dim mBrochaPlato As LinearGradientBrush
        Dim mRectanguloSilla As Rectangle
        Dim mBrochaSilla As LinearGradientBrush
        Dim mPathSillaRodilla As GraphicsPath
        Dim mPathSillaExtremo As GraphicsPath
        Dim mLapizSilla As Pen
        ' Must run first: it sets mRadioMesa and the chair, plate and gap sizes, and may resize
        ' the control, and the centre below is read from the new size.
        Call CalcularTamanyosRedonda()
        mCentro = New Point(CInt(Me.Width / 2), CInt(Me.Height / 2))
        ' The circle is centred on the origin, so after the translate and rotate below it sits in
        ' the middle of the control, and the rotation only turns the texture.
        mRectangulo = New Rectangle(-mRadioMesa, -mRadioMesa, 2 * mRadioMesa, 2 * mRadioMesa)
        g.TranslateTransform(mCentro.X, mCentro.Y)
        g.RotateTransform(mAnguloRotacionTexturaMesa)
        g.FillEllipse(mTexturaMesa, mRectangulo)

        mBrocha = New SolidBrush(ColorActual)
        g.FillEllipse(mBrocha, mRectangulo)
        mBrocha.Dispose()
        mPathGradiente = New GraphicsPath
        mPathGradiente.AddArc(mRectangulo, 0, 360)
        mBrochaGradiente = New PathGradientBrush(mPathGradiente)
        mPathGradiente.Dispose()
        mBrochaGradiente.CenterColor = Color.Transparent
        mBrochaGradiente.SurroundColors = New Color() {Color.FromArgb(64, 16, 16, 16)}
        mBrochaGradiente.SetSigmaBellShape(0.5)
        ' Moving the gradient's centre to the corner of the circle's bounding box, in the rotated
        ' frame, makes the shading lopsided, and its direction follows the table's random angle.
        mBrochaGradiente.CenterPoint = New Point(-mRadioMesa, -mRadioMesa)

        g.FillEllipse(mBrochaGradiente, mRectangulo)
        mBrochaGradiente.Dispose()
        g.ResetTransform()

        ' The plate box starts at the local origin and extends outward along X, centred on the
        ' spoke. The effect box is the same box shrunk by a quarter radius on each side, so 16 by
        ' 16 with radius 8 becomes 12 by 12.
        mRectanguloPlato = New Rectangle(0, -mRadioPlato, 2 * mRadioPlato, 2 * mRadioPlato)
        mRectanguloPlatoEfecto = mRectanguloPlato
        mRectanguloPlatoEfecto.Inflate(-0.25 * mRadioPlato, -0.25 * mRadioPlato)

        ' The chair box is centred on the local origin and is twice the chair width wide. The arcs
        ' below cover the right half of its ellipse, so the chair bulges one chair width outward
        ' from where it is placed. The outline arc, from 260 to 100 degrees, runs 10 degrees past
        ' the filled half at each end.
        mRectanguloSilla = New Rectangle(-mTamanyoSilla.Width, -mTamanyoSilla.Height / 2, mTamanyoSilla.Width * 2, mTamanyoSilla.Height)
        mBrochaSilla = New LinearGradientBrush(mRectanguloSilla, Color.FromArgb(255, 255, 255), Color.FromArgb(0, 0, 0), 180)
        mPathSillaRodilla = New GraphicsPath
        mPathSillaRodilla.AddArc(mRectanguloSilla, 260, 200)
        mPathSillaExtremo = New GraphicsPath
        mPathSillaExtremo.AddArc(mRectanguloSilla, 270, 180)

        mLapizSilla = New Pen(Color.Black)
        Select Case mTamanyo
            Case enumTamanyoMesa.Tamanyo2
                mLapizSilla.Width = 2
            Case enumTamanyoMesa.Tamanyo3
                mLapizSilla.Width = 3
        End Select

        ' Each diner gets a spoke at 360 / n degrees times its index, and horizontal tables
        ' subtract 90. With 6 diners the chairs sit at -90, -30, 30, 90, 150 and 210 degrees, the
        ' first at the top. The transform is rebuilt from identity for each chair.
        For mNumeroSilla = 0 To (mComensales - 1)
            mAngulo = CSng(360 / mComensales) * mNumeroSilla
            If zOrientacion = enumOrientacion.Horizontal Then mAngulo = mAngulo - 90
            g.TranslateTransform(mCentro.X, mCentro.Y)
            g.RotateTransform(mAngulo)
            ' Moves to where the plate, which extends 2 * mRadioPlato outward from here, ends
            ' mSeparacionPlatoBordeMesa inside the table's edge.
            g.TranslateTransform(CInt(mRadioMesa - mSeparacionPlatoBordeMesa - 2 * mRadioPlato), 0)
            If mMostrarPlatos Or mOcupada Then
                g.FillEllipse(Brushes.White, mRectanguloPlato)
                ' Subtracting the spoke angle cancels the rotation, so every plate is lit from the
                ' same 45 degree screen direction.
                mBrochaPlato = New LinearGradientBrush(mRectanguloPlatoEfecto, Color.FromArgb(168, 168, 168), Color.FromArgb(255, 255, 255), 360 - mAngulo + 45)
                g.FillEllipse(mBrochaPlato, mRectanguloPlatoEfecto)
                mBrochaPlato.Dispose()
                Using mLapizEfecto As New Pen(Color.FromArgb(240, 240, 240)), mLapizPlato As New Pen(Color.FromArgb(220, 220, 220))
                    g.DrawEllipse(mLapizEfecto, mRectanguloPlatoEfecto)
                    g.DrawEllipse(mLapizPlato, mRectanguloPlato)
                End Using
            End If

            ' The two moves add up to mRadioMesa + mSeparacionSillaBordeMesa from the centre, so
            ' the chair always starts that gap outside the table's edge, whatever the plate size.
            g.TranslateTransform(CInt(mSeparacionSillaBordeMesa + mSeparacionPlatoBordeMesa + 2 * mRadioPlato), 0)
            g.DrawPath(mLapizSilla, mPathSillaRodilla)
            g.FillPath(mBrochaSilla, mPathSillaExtremo)
            g.TranslateTransform(CInt((mTamanyoSilla.Width / 2)), 0)
            g.ResetTransform()

        Next
        mLapizSilla.Dispose()
        mPathSillaRodilla.Dispose()
        mPathSillaExtremo.Dispose()
        mBrochaSilla.Dispose()
        ' Badges are painted last so they sit over the chairs; the transform has already been
        ' reset, so they use control coordinates.
        Call PintarNumeroMesa(g)
        Call PintarReservada(g)
    End Sub

    ''' <summary>
    ''' Draws the rectangular table: the body fill, then pairs of chairs and plates facing each
    ''' other across the long sides, then, with end seats, one more pair on the short ends, and
    ''' finally the badges. Positions are worked out for the horizontal case, and the vertical case
    ''' repeats the same steps in a frame turned 90 degrees.
    ''' </summary>
    Protected Sub DibujarMesaRectangular(ByVal g As Graphics)
        Dim mRectangulo As Rectangle
        Dim mLargoLado As Integer
        Dim mLargoSilla As Integer
        Dim mComensalesPorLado As Integer
        Dim mDistanciaExtremosMesa As Integer
        Dim mDistanciaEntreSillas As Integer
        Dim mPosicionInicioMesaVertical As Integer

        ' Sets the chair, plate and gap sizes and the control size before any position is derived
        ' from Width and Height.
        Call CalcularTamanyosRectangular()
        ' Margin from each edge to the body: chair width plus its gap plus 2, the same value
        ' CalcularTamanyosRectangular adds at each end for end seats. Each seat along a long side
        ' takes one slot of mLargoSilla.
        mDistanciaExtremosMesa = mTamanyoSilla.Width + mSeparacionSillaBordeMesa + 2
        mLargoSilla = mTamanyoSilla.Height + mSeparacionComensales
        ' With end seats, two diners go to the ends. The body spans mComensales / 2 slots, and the
        ' side chairs start half a slot in, which centres them. At size 40 with 4 diners the
        ' margin is 10 and the slot 12, so the body runs from 10 to 34 and the single side pair
        ' sits at 0.5 * 12 + 16 = 22, its middle.
        If mPuntas Then
            mComensalesPorLado = mComensales - 2
            If mOrientacion = enumOrientacion.Horizontal Then
                mRectangulo = New Rectangle(mDistanciaExtremosMesa, mDistanciaExtremosMesa, CInt(mLargoSilla * mComensales / 2), Height - (mDistanciaExtremosMesa * 2))
            Else
                mRectangulo = New Rectangle(mDistanciaExtremosMesa, mDistanciaExtremosMesa, Width - (mDistanciaExtremosMesa * 2), CInt(mLargoSilla * mComensales / 2))
            End If
            mPosicionInicioMesaVertical = mDistanciaExtremosMesa + CInt(mLargoSilla / 2)
        Else
            ' mComensalesPorLado counts the chairs on both long sides together; the loop below
            ' draws one facing pair per step.
            mComensalesPorLado = mComensales
            If mOrientacion = enumOrientacion.Horizontal Then
                mRectangulo = New Rectangle(0, mDistanciaExtremosMesa, Width, Height - (mDistanciaExtremosMesa * 2))
            Else
                mRectangulo = New Rectangle(mDistanciaExtremosMesa, 0, Width - (mDistanciaExtremosMesa * 2), Height)
            End If
            mPosicionInicioMesaVertical = 0
        End If
        ' Turning 180 degrees about the control's centre leaves the centred body where it is, but
        ' flips the texture and the shading origin for vertical tables.
        If mOrientacion = enumOrientacion.Vertical Then
            g.TranslateTransform(Width, Height)
            g.RotateTransform(180)
        End If

        ' The brush transform is reset after the fill, so the brush is left without a transform.
        mTexturaMesa.ResetTransform()
        mTexturaMesa.RotateTransform(mAnguloRotacionTexturaMesa)
        g.FillRectangle(mTexturaMesa, mRectangulo)
        mTexturaMesa.ResetTransform()
        Dim mBrocha As New SolidBrush(ColorActual)
        g.FillRectangle(mBrocha, mRectangulo)
        mBrocha.Dispose()
        Dim mPathGradiente As New GraphicsPath
        mPathGradiente.AddRectangle(mRectangulo)
        Dim mBrochaGradiente As New PathGradientBrush(mPathGradiente)
        mBrochaGradiente.CenterColor = Color.Transparent
        mBrochaGradiente.SurroundColors = New Color() {Color.FromArgb(64, 16, 16, 16)}
        mBrochaGradiente.SetSigmaBellShape(0.5)
        ' (0, 0) is the control's top-left corner, or its bottom-right in the turned frame, so the
        ' shading is weighted off-centre from that corner.
        mBrochaGradiente.CenterPoint = New Point(0, 0)
        g.FillPath(mBrochaGradiente, mPathGradiente)
        mBrochaGradiente.Dispose()
        mPathGradiente.Dispose()

        g.ResetTransform()
        Dim mRectanguloPlato As Rectangle
        Dim mRectanguloPlatoEfecto As Rectangle
        ' The plate boxes match the round table's. The plate gradient angle is fixed per
        ' orientation: 315 for horizontal, 225 for vertical.
        mRectanguloPlato = New Rectangle(0, -mRadioPlato, 2 * mRadioPlato, 2 * mRadioPlato)
        mRectanguloPlatoEfecto = mRectanguloPlato
        mRectanguloPlatoEfecto.Inflate(-0.25 * mRadioPlato, -0.25 * mRadioPlato)
        Dim mBrochaPlato As LinearGradientBrush
        If mOrientacion = enumOrientacion.Horizontal Then
            mBrochaPlato = New LinearGradientBrush(mRectanguloPlatoEfecto, Color.FromArgb(168, 168, 168), Color.FromArgb(255, 255, 255), 315)
        Else
            mBrochaPlato = New LinearGradientBrush(mRectanguloPlatoEfecto, Color.FromArgb(168, 168, 168), Color.FromArgb(255, 255, 255), 225)
        End If

        ' The chair box starts at the local origin and extends one chair width along X. The
        ' outline is open on the x = 0 side, which faces the table once placed.
        Dim mRectanguloSilla As New Rectangle(0, CInt(-mTamanyoSilla.Height / 2), mTamanyoSilla.Width, mTamanyoSilla.Height)
        Dim mBrochaSilla As New LinearGradientBrush(mRectanguloSilla, Color.FromArgb(255, 255, 255), Color.FromArgb(75, 75, 75), 180)
        Dim mPathSillaRodilla As New GraphicsPath
        mPathSillaRodilla.AddLine(mRectanguloSilla.X, mRectanguloSilla.Y, mRectanguloSilla.X + mRectanguloSilla.Width, mRectanguloSilla.Y) 'rodilla
        mPathSillaRodilla.AddLine(mRectanguloSilla.Width + mRectanguloSilla.X, mRectanguloSilla.Y, mRectanguloSilla.Width + mRectanguloSilla.X, mRectanguloSilla.Height + mRectanguloSilla.Y)
        mPathSillaRodilla.AddLine(mRectanguloSilla.Width, mRectanguloSilla.Height + mRectanguloSilla.Y, mRectanguloSilla.X, mRectanguloSilla.Height + mRectanguloSilla.Y)
        Dim mPathSillaFrente As New GraphicsPath
        Dim mLapizSilla As New Pen(Color.Black)
        Select Case mTamanyo
            Case enumTamanyoMesa.Tamanyo2
                mLapizSilla.Width = 2
            Case enumTamanyoMesa.Tamanyo3
                mLapizSilla.Width = 3
        End Select
        Dim mRectanguloFrente As Rectangle
        mRectanguloFrente = mRectanguloSilla
        ' The fill starts one pen width in from the open side and ends on the outline's far edge;
        ' at size 120 the pen is 3 px wide.
        mRectanguloFrente.Width -= CInt(mLapizSilla.Width)
        mRectanguloFrente.X += CInt(mLapizSilla.Width)
        mPathSillaFrente.AddRectangle(mRectanguloFrente)
        Dim mSilla As Integer
        ' Runs mComensalesPorLado / 2 times, one facing pair per step. For 4 diners without end
        ' seats that is twice, with chairs at x = 6 and 18 when the slot is 12.
        For mSilla = 0 To (CInt((mComensalesPorLado) / 2) - 1)
            ' For vertical tables the frame moves to the top-right corner and turns 90 degrees.
            ' Local X then runs down the control and local Y runs leftward, so the horizontal
            ' layout lands along the height.
            If mOrientacion = enumOrientacion.Vertical Then
                g.TranslateTransform(Width, 0)
                g.RotateTransform(90)
            End If

            ' The origin goes to the middle of the slot, mSeparacionSillaBordeMesa outside the
            ' body's near edge. Turning 270 points local X away from the table, so the chair is
            ' drawn outward from there.
            g.TranslateTransform(CSng(mSilla + 0.5) * mLargoSilla + mPosicionInicioMesaVertical, CInt(mDistanciaExtremosMesa - mSeparacionSillaBordeMesa))
            g.RotateTransform(270)

            g.DrawPath(mLapizSilla, mPathSillaRodilla)
            g.FillPath(mBrochaSilla, mPathSillaFrente)
            ' Half turn: local X now points across the table, so the next moves step over the gap
            ' to the first plate, just inside the edge.
            g.RotateTransform(180)

            g.TranslateTransform(mSeparacionSillaBordeMesa + mSeparacionPlatoBordeMesa, 0)
            If mMostrarPlatos Or mOcupada Then
                g.FillEllipse(Brushes.White, mRectanguloPlato)
                g.FillEllipse(mBrochaPlato, mRectanguloPlatoEfecto)
            End If
            ' Steps across the body's depth, less both plate margins and one plate, so the second
            ' plate ends mSeparacionPlatoBordeMesa before the far edge; in the turned vertical
            ' frame that depth is the body's width. At size 40 with 4 diners the body runs from 10
            ' to 30, so the plates span 11 to 17 and 23 to 29.
            If mOrientacion = enumOrientacion.Horizontal Then
                g.TranslateTransform(mRectangulo.Height - (2 * mSeparacionPlatoBordeMesa) - mRectanguloPlato.Height, 0)
            Else
                g.TranslateTransform(mRectangulo.Width - (2 * mSeparacionPlatoBordeMesa) - mRectanguloPlato.Height, 0)

            End If
            If mMostrarPlatos Or mOcupada Then
                g.FillEllipse(Brushes.White, mRectanguloPlato)
                g.FillEllipse(mBrochaPlato, mRectanguloPlatoEfecto)
            End If
            ' Passes the plate and both gaps, which places the second chair
            ' mSeparacionSillaBordeMesa outside the far edge; X still points away from the first
            ' side, so this chair faces outward too.
            g.TranslateTransform(mSeparacionPlatoBordeMesa + mSeparacionSillaBordeMesa + mRectanguloPlato.Height, 0)
            g.DrawPath(mLapizSilla, mPathSillaRodilla)
            g.FillPath(mBrochaSilla, mPathSillaFrente)
            g.ResetTransform()
        Next
        ' End seats: one chair and plate at each short end, placed with the same steps as a side
        ' pair but along the length. The plate brush is turned 270 degrees about its box centre so
        ' its gradient turns with the end plates.
        If mPuntas Then
            mBrochaPlato.TranslateTransform(CInt(mRectanguloPlatoEfecto.Width / 2), CInt(mRectanguloPlatoEfecto.Height / 2))
            mBrochaPlato.RotateTransform(270)
            If mOrientacion = enumOrientacion.Horizontal Then
                ' The chair origin sits chair width plus 2 in from the right edge. Because the
                ' margin is chair width plus gap plus 2, that is mSeparacionSillaBordeMesa outside
                ' the body's end; the chair extends to the right.
                g.TranslateTransform(Width - mTamanyoSilla.Width - 2, CInt(Height / 2))
            Else
                g.TranslateTransform(Width, 0)
                g.RotateTransform(90)
                g.TranslateTransform(Height - mTamanyoSilla.Width - 2, CInt(Width / 2))
            End If
            g.DrawPath(mLapizSilla, mPathSillaRodilla)
            g.FillPath(mBrochaSilla, mPathSillaFrente)
            g.RotateTransform(180)
            g.TranslateTransform(mSeparacionSillaBordeMesa + mSeparacionPlatoBordeMesa, 0)
            If mMostrarPlatos Or mOcupada Then
                g.FillEllipse(Brushes.White, mRectanguloPlato)
                g.FillEllipse(mBrochaPlato, mRectanguloPlatoEfecto)
            End If
            ' Crosses the body length, less both plate margins, to mSeparacionPlatoBordeMesa
            ' inside the far end.
            If mOrientacion = enumOrientacion.Horizontal Then
                g.TranslateTransform(mRectangulo.Width - (2 * mSeparacionPlatoBordeMesa), 0)
            Else
                g.TranslateTransform(mRectangulo.Height - (2 * mSeparacionPlatoBordeMesa), 0)
            End If
            ' From here the far plate box would extend outward, so both the frame and the brush
            ' are turned half round to draw it inward, then the frame is turned back.
            If mMostrarPlatos Or mOcupada Then
                g.RotateTransform(180)
                mBrochaPlato.RotateTransform(180)
                g.FillEllipse(Brushes.White, mRectanguloPlato)
                g.FillEllipse(mBrochaPlato, mRectanguloPlatoEfecto)
                g.RotateTransform(180)
            End If
            g.TranslateTransform(mSeparacionPlatoBordeMesa + mSeparacionSillaBordeMesa, 0)
            g.DrawPath(mLapizSilla, mPathSillaRodilla)
            g.FillPath(mBrochaSilla, mPathSillaFrente)
            g.ResetTransform()

        End If
        mLapizSilla.Dispose()
        mPathSillaRodilla.Dispose()
        mPathSillaFrente.Dispose()
        mBrochaSilla.Dispose()
        mBrochaPlato.Dispose()
        Call PintarNumeroMesa(g)
        Call PintarReservada(g)
    End Sub

    ''' <summary>
    ''' Draws the number badge near the top-left corner: a shaded ellipse sized for three digits in
    ''' the current font. It shows the table's own number in brown or, for a joined table, the main
    ''' table's number in blue.
    ''' </summary>
    Protected Sub PintarNumeroMesa(ByVal g As Graphics)
        If mMostrarNumero Then
            Dim mFont As Drawing.Font
            Dim mTamanyoNumero As Size
            Dim mUbicacionNumero As Point
            Dim mTamanyoCaja As Size
            Dim mRectanguloNumero As Rectangle
            Dim mRectanguloNumeroEfecto As Rectangle
            Dim mRectanguloEfecto As Rectangle
            Dim textoMesa As String
            Dim mColorBorde As Color
            ' Measures "999" so the box fits any number zNumero accepts, whatever number is
            ' actually shown.
            mTamanyoNumero = g.MeasureString("999", f).ToSize()

            ' El criterio de punto medio funciona si el número de pixels es par
            mTamanyoNumero.Height = CInt(mTamanyoNumero.Height / 2)
            ' Halving and doubling makes both sides even, and the extra pixel widens the box by 1
            ' to 3 px: a measured width of 23 gives CInt(11.5) + 1 = 13, doubled to 26.
            mTamanyoNumero.Width = CInt(mTamanyoNumero.Width / 2) + 1
            mUbicacionNumero = New Drawing.Point(0, 0)
            mTamanyoCaja = New Drawing.Size(2 * mTamanyoNumero.Width, 2 * mTamanyoNumero.Height)
            ' The offset from the top-left corner grows with the table size; size 40 uses (2, 2).
            Select Case mTamanyo
                Case enumTamanyoMesa.Tamanyo1
                    mUbicacionNumero = New Point(2, 2)
                Case enumTamanyoMesa.Tamanyo2
                    mUbicacionNumero = New Point(3, 6)
                Case enumTamanyoMesa.Tamanyo3
                    mUbicacionNumero = New Point(5, 12)
            End Select
            mRectanguloNumero = New Rectangle(mUbicacionNumero, mTamanyoCaja)
            mRectanguloNumeroEfecto = mRectanguloNumero

            ' Inflo el rectángulo para pintar las sombras
            mRectanguloNumero.Inflate(1, 1)
            mRectanguloEfecto = mRectanguloNumero
            ' The gradient path is 20 px larger than the badge on every side, so the badge shows
            ' only the inner part of the gradient: mostly white, tinted toward the border colour
            ' at its rim.
            mRectanguloEfecto.Inflate(20, 20)
            Dim mPathGradiente As New GraphicsPath
            mPathGradiente.AddEllipse(mRectanguloEfecto)
            Dim mBrochaGradiente As New PathGradientBrush(mPathGradiente)
            mPathGradiente.Dispose()
            mBrochaGradiente.CenterColor = Color.White
            If mNumeroMesaPpal > 0 Then
                textoMesa = mNumeroMesaPpal.ToString()
                mColorBorde = Color.FromArgb(255, 0, 0, 200)
            Else
                textoMesa = mNumero.ToString()
                ' se pinta en marrón
                mColorBorde = Color.FromArgb(255, 165, 42, 42)
            End If

            Dim mLapiz As New Pen(mColorBorde)
            mBrochaGradiente.SurroundColors = New Color() {mColorBorde}

            g.FillEllipse(mBrochaGradiente, mRectanguloNumero)
            g.DrawEllipse(mLapiz, mRectanguloNumero)
            mLapiz.Dispose()
            mBrochaGradiente.Dispose()

            mRectanguloNumeroEfecto.X += 1                      ' se inicia donde termina el borde
            mRectanguloNumeroEfecto.Y += 1
            ' When the badge is drawn, antialiasing stays off for the rest of this paint,
            ' including the status boxes and the selection and border frames that OnPaint draws
            ' afterwards.
            g.SmoothingMode = SmoothingMode.Default
            g.DrawString(textoMesa, f, Brushes.Black, mRectanguloNumeroEfecto, sf)
        End If

    End Sub

    ''' <summary>
    ''' Draws up to three status boxes in a row near the bottom-right corner, right to left: the
    ''' yellow R when reserved, then the seated-diner count, then the occupation time. It uses its
    ''' own 14 px font and format, which are local variables that hide the fields and are disposed
    ''' at the end.
    ''' </summary>
    Protected Sub PintarReservada(ByVal g As Graphics)
        Dim f As New Drawing.Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Pixel, 0)
        Dim sf As New StringFormat()
        Dim mTamanyoCaja As Size
        ' Starts from control coordinates, whatever transform the drawing routine left behind.
        g.ResetTransform()

        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Near
        sf.FormatFlags = StringFormatFlags.NoWrap

        ' The R box is the measured size of "R" less 2 px each way. Its position is used even when
        ' the R is not drawn, so the other boxes always line up from the same spot.
        mTamanyoCaja = g.MeasureString("R", f, New PointF(0, 0), sf).ToSize
        mTamanyoCaja.Height -= 2
        mTamanyoCaja.Width -= 2
        Dim mExtra As Integer = 0
        ' Extra inset for larger layouts: round tables use 5 at size 80 and 15 at size 120,
        ' rectangular ones use 10 only at size 120 with end seats, and all others use 0.
        If mTamanyo = enumTamanyoMesa.Tamanyo3 And mPuntas = True Then mExtra = 10
        If mForma = enumForma.Redonda Then
            If mTamanyo = enumTamanyoMesa.Tamanyo3 Then mExtra = 15
            If mTamanyo = enumTamanyoMesa.Tamanyo2 Then mExtra = 5
        End If
        ' The origin becomes the top-left of the R box: 5 px plus the inset in from the
        ' bottom-right corner, less the box size.
        g.TranslateTransform(CInt(Me.Width - mTamanyoCaja.Width - 5) - mExtra, CInt(Me.Height - mTamanyoCaja.Height - 5) - mExtra)
        If mReservada Then
            Dim mRectanguloNumero As Rectangle
            mRectanguloNumero = New Rectangle(New Point(0, 0), mTamanyoCaja)
            g.FillRectangle(Brushes.Yellow, mRectanguloNumero)
            g.DrawRectangle(Pens.Orange, mRectanguloNumero)
            g.DrawString("R", f, Brushes.Black, mRectanguloNumero, sf)
        End If

        If mMostrarComensales And mOcupada And mComensalesSentados > 0 Then
            Dim mTamanyoCaja2 As Size
            mTamanyoCaja2 = g.MeasureString(mComensalesSentados.ToString, f, New PointF(0, 0), sf).ToSize()
            ' Each further box shifts the origin left by its own measured width, so it ends where
            ' the previous box starts; the translations add up.
            g.TranslateTransform(-mTamanyoCaja2.Width, 0)
            mTamanyoCaja2.Width -= 1
            mTamanyoCaja2.Height -= 1
            Dim mRectanguloNumero As Rectangle
            mRectanguloNumero = New Rectangle(New Point(0, 0), mTamanyoCaja2)
            g.FillRectangle(Brushes.Black, mRectanguloNumero)
            g.DrawRectangle(Pens.Red, mRectanguloNumero)
            ' The box is drawn 1 px smaller than measured, and the text rectangle is then 1 px
            ' wider than measured.
            mRectanguloNumero.Width += 2
            g.DrawString(mComensalesSentados.ToString, f, Brushes.White, mRectanguloNumero, sf)
        End If

        ' Shown only when enabled, occupied and non-empty. It sits left of the count box, or
        ' directly left of the R position when the count is hidden.
        If mMostrarTiempoOcupacion And mOcupada And mTiempoOcupacion <> "" Then
            Dim mTamanyoCaja2 As Size
            mTamanyoCaja2 = g.MeasureString(mTiempoOcupacion, f, New PointF(0, 0), sf).ToSize()
            g.TranslateTransform(-mTamanyoCaja2.Width, 0)
            mTamanyoCaja2.Width -= 1
            mTamanyoCaja2.Height -= 1
            Dim mRectanguloNumero As Rectangle
            mRectanguloNumero = New Rectangle(New Point(0, 0), mTamanyoCaja2)
            g.FillRectangle(Brushes.Orange, mRectanguloNumero)
            g.DrawRectangle(Pens.Black, mRectanguloNumero)
            mRectanguloNumero.Width += 2
            g.DrawString(mTiempoOcupacion, f, Brushes.Black, mRectanguloNumero, sf)
        End If

        sf.Dispose()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Derives the rectangular layout from the table size. The size is the control's depth (0.8 of
    ''' it for 2 diners), and the length grows with mComensales / 2 slots, plus both end margins
    ''' with end seats. Chair, plate and gap sizes are proportions of the size, and the control is
    ''' resized only when the result differs.
    ''' </summary>
    Protected Sub CalcularTamanyosRectangular()
        Dim mLargo As Integer
        Dim mAncho As Integer

        Dim mMedidasControl As Size
        If mPuntas Then
            Dim mDistanciaExtremosMesa As Integer
            ' Worked example, size 40 with 4 diners and end seats: margin CInt(5.6) + CInt(1.6) +
            ' 2 = 10, gap CInt(32 / 7) = 5 and chair length CInt(48 / 7) = 7. The length is (7 +
            ' 5) * 2 + 20 = 44, so the control becomes 44 by 40.
            mDistanciaExtremosMesa = CInt(mTamanyo * propSillaAncho) + CInt(mTamanyo * propSepSillaBordeMesa) + 2
            mSeparacionComensales = CInt(2 * mTamanyo * propSepEntreComensales / 7)
            ' La longitud de la silla (con las sillas girada rectangular) es la que define el tamayo de la mesa y no el ancho como debería ser en un modelo
            ' más realista que seria elevar la altura de la mesa de forma que de pie
            mTamanyoSilla.Height = CInt(2 * mTamanyo * propSillaLargo / 7)
            mLargo = (mTamanyoSilla.Height + mSeparacionComensales) * CInt(mComensales / 2) + 2 * mDistanciaExtremosMesa
        Else
            mSeparacionComensales = CInt(2 * mTamanyo * propSepEntreComensales / 7)
            mTamanyoSilla.Height = CInt(2 * mTamanyo * propSillaLargo / 7)
            ' Without end seats, the same size-40 table with 4 diners is (7 + 5) * 2 = 24 long,
            ' giving 24 by 40 horizontally.
            mLargo = (mTamanyoSilla.Height + mSeparacionComensales) * CInt(mComensales / 2)
        End If

        ' Two diners sit one on each long side, so the control is only 0.8 of the size deep: 32
        ' for size 40.
        If mComensales = 2 Then
            If mOrientacion = enumOrientacion.Horizontal Then
                mMedidasControl = New Size(mLargo, CInt(mTamanyo * 0.8))
            Else
                mMedidasControl = New Size(CInt(mTamanyo * 0.8), mLargo)
            End If
        Else
            If mOrientacion = enumOrientacion.Horizontal Then
                mMedidasControl = New Size(mLargo, mTamanyo)
            Else
                mMedidasControl = New Size(mTamanyo, mLargo)
            End If
        End If
        ' From here the size acts as the table's depth: at size 40 it gives a plate radius of
        ' CInt(3.2) = 3, a plate gap of CInt(0.8) = 1 and a chair width of CInt(5.6) = 6.
        mAncho = mTamanyo
        ' relación diámeteo mesa/alto mesa 3.5/2 (section pixaria) x/86 en la mesa que he medido, unidades en mm
        mRadioMesa = CInt(mAncho * PropDiametroMesa / 2)
        ' relación diámetro plato/alto mesa 1/2.5
        mRadioPlato = CInt(mAncho * propRadioPlato)
        mSeparacionPlatoBordeMesa = CInt(mAncho * propSepPlatoBordeMesa)
        mSeparacionSillaBordeMesa = CInt(mAncho * propSepSillaBordeMesa)
        mTamanyoSilla.Width = CInt(mAncho * propSillaAncho)
        If Me.Size <> mMedidasControl Then
            Me.Size = mMedidasControl
        End If
    End Sub

    ''' <summary>
    ''' Derives the round layout from the size and diner count. Chair length plus gap sets a slot
    ''' per diner, the radius is chosen so the slots roughly fill the table's circumference, and the
    ''' control becomes a square just big enough for the chairs around it.
    ''' </summary>
    Protected Sub CalcularTamanyosRedonda()
        ' El número de sillas determina el radio de la mesa y por lo tanto el el tamanyo de la mesa
        ' Primero se determina el tamanyo de separacion ntre sillas adecuado a las 
        ' proporciones de la mesa
        Dim ProporcionAlto As Single
        Dim mDimensionesControl As Size

        Dim mDistanciaEjeSillas As Integer
        Dim mDiametroCirculoPlatosSillas As Integer
        ' Calculo las distancias entre sillas y el alto de la silla

        mSeparacionSillaBordeMesa = CInt(mTamanyo * propSepSillaBordeMesa)
        ' At size 40 the chair is CInt(8) = 8 long and CInt(16 / 3) = 5 wide.
        mTamanyoSilla.Height = CInt(2 * mTamanyo * propSillaLargo / 6)


        ' El ancho de la silla oscila de 1 a 2/3 de la silla
        mTamanyoSilla.Width = CInt((mTamanyoSilla.Height * 2) / 3)

        ' The gap shrinks as diners increase: at size 40 it is CInt(16 / 4) = 4 for 4 diners and
        ' CInt(16 / 8) = 2 for 8.
        mSeparacionComensales = CInt(mTamanyo * propSepEntreComensales / mComensales)
        ProporcionAlto = mTamanyoSilla.Height + mSeparacionComensales
        ' Distancia del centro de la mesa al eje de las sillas según la separacion entre sillas
        mRadioMesa = CInt(ProporcionAlto * mComensales / (2 * Math.PI))
        ' Fewer than 6 diners get 5 px more radius, so the 4-diner example ends at 13.
        If mComensales < 6 Then mRadioMesa += 5

        ' The square's side is the diameter of the chair ring plus 2 px each side: 2 * (13 + 2 + 5
        ' + 2) = 44 for the example.
        mDiametroCirculoPlatosSillas = 2 * (mRadioMesa + mSeparacionSillaBordeMesa + mTamanyoSilla.Width + 2)
        ' The plate radius is 0.7 of half the chair length, CInt(2.8) = 3, and the plate gap is 2%
        ' of the diameter, CInt(0.88) = 1.
        mRadioPlato = CInt(((mTamanyoSilla.Height / 2) * 0.7))
        mSeparacionPlatoBordeMesa = CInt(mDiametroCirculoPlatosSillas * propSepPlatoBordeMesa)
        mDimensionesControl = New Size(mDiametroCirculoPlatosSillas, mDiametroCirculoPlatosSillas)

        If Me.Size <> mDimensionesControl Then
            Me.Size = mDimensionesControl
        End If
    End Sub

    Public Sub zCentrarRespectoParent()
        'CENTRA EL DISEÑO RESPECTO A SU CONTROL PADRE
        Dim posicion As Point
        Dim ex As NullReferenceException
        ' With no parent, the NullReferenceException from Me.Parent is caught and the location
        ' stays as it was. Otherwise each axis gets half the difference, e.g. (500 - 44) / 2 =
        ' 228.
        Try
            posicion = New Point(CInt((Me.Parent.Width - Me.Width) / 2), CInt((Me.Parent.Height - Me.Height) / 2))
            Me.Location = posicion
        Catch ex

        End Try
    End Sub

    ''' <summary>
    ''' Copies this table's number and state flags to the joined table before adding it, so it shows
    ''' the main number and the same colour; later changes reach it through the propagating setters.
    ''' Duplicates are not checked, so adding the same table twice lists it twice.
    ''' </summary>
    Public Sub zAnyadirMesaAsociada(ByVal Mesa As Taula)
        Mesa.zNumeroMesaPrincipal = mNumero
        Mesa.zFacturada = mFacturada
        Mesa.zComprobante = mComprobante
        Mesa.zOcupada = mOcupada
        Mesa.zReservada = mReservada
        mMesasAsociadas.Add(Mesa)
    End Sub
    ''' <summary>
    ''' Resets every joined table to free and unlinked, then empties the list, so zEsPrincipal
    ''' becomes False; this table's own flags stay as they are.
    ''' </summary>
    Public Sub zSepararMesas()
        For Each m As Taula In mMesasAsociadas
            m.zNumeroMesaPrincipal = 0
            m.zOcupada = False
            m.zReservada = False
            m.zComprobante = False
            m.zFacturada = False
        Next
        mMesasAsociadas.Clear()

    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' Outside edit mode, any press cancels a drag.
        If Not mModoEdicion Then Me.m_Moviendo = False : Exit Sub

        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.m_Moviendo = True

            Me.Refresh()
            ' Grab point in control coordinates, kept under the pointer while moving.
            Me.mOffsetMovimiento = e.Location
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)

        If Me.m_Moviendo Then
            Me.BackColor = Color.DarkGray
            ' Adds the pointer's offset from the grab point to the current location: Left 100,
            ' pointer X 30 and grab X 10 give 120.
            Dim newPos As New Point(Me.Left + e.X - Me.mOffsetMovimiento.X, _
                                    Me.Top + e.Y - Me.mOffsetMovimiento.Y)
            ' Keeps the table inside the parent's size. The top and left checks run last, so a
            ' table larger than its parent ends up at 0.
            If newPos.Y + Me.Height > Me.Parent.Size.Height Then
                newPos.Y = Me.Parent.Size.Height - Me.Height
            End If

            If newPos.Y < 0 Then
                newPos.Y = 0
            End If

            If newPos.X + Me.Width > Me.Parent.Size.Width Then
                newPos.X = Me.Parent.Size.Width - Me.Width
            End If

            If newPos.X < 0 Then
                newPos.X = 0
            End If

            Me.Location = newPos
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        m_Moviendo = False
    End Sub

    ''' <summary>
    ''' Assignments are ignored, so the background stays the transparent colour set through MyBase
    ''' in the constructor.
    ''' </summary>
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
        End Set
    End Property

End Class
