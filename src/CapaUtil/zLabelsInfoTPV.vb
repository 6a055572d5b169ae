' Draws a bordered strip of information labels, each showing a translated caption followed by a
' value. CalcularAparienciaControl rebuilds every child Label whenever a layout property changes
' or the control is resized. Label widths come from a per-type table, leftover width is spread
' evenly as gaps, and each label's position index is kept in its Tag. MostrarInformacion finds a
' label by the name "Lbl" plus its type, writes the caption and value, and stores the value in
' mValoresEtiquetas so RefrescarLabels can write it again. Configurar chooses a label set from an
' application number and assigns the label count before the type array, because the array setter
' runs the layout over that count. Background painting copies the parent's drawing under the
' control to imitate transparency, then passes border and fill to zClsGraf.
Imports System.ComponentModel

<DefaultProperty("NumeroEtiquetas"), DefaultEvent("ClickLabel")>
Partial Public Class zLabelsInfoTPV
    Inherits System.Windows.Forms.Control

    ''' <summary>Propiedad privada, valores a mostrar en cada control Etiquetas</summary>
    Private mValoresEtiquetas() As String

    ''' <summary>Propiedad privada, ancho de cada tipo de label</summary>
    Private AnchoTipos(23) As Integer

    ''' <summary>Propiedad privada, indica si la cocina se maneja directamente o indirectamente (imp. auxiliar)</summary>
    Private CocinaEsImpAux As Boolean

    ''' <summary>Propiedad privada, indica si en la barra se utilizan barras o no.</summary>
    Private BarraEsBarra As Boolean

    ''' <summary>Delegado para la definición del evento ClickLabelEvent.</summary>
    Public Delegate Sub ClickLabelEventHandler(ByVal sender As Object, ByVal e As System.EventArgs, ByVal Tipo As zModTiposTPV.TiposLabelInformacion, ByVal Contenido As String)

    ''' <summary>Evento que se desencadena al hacer clic en un label.</summary>
    <Category("Mireto"), Description("Tiene lugar cuando se hace clic en un label del componente.")>
    Public Event ClickLabel As ClickLabelEventHandler

    ''' <summary>Constructor, asigna los valores por defecto del control</summary>
    Public Sub New()
        InitializeComponent()

        ' Needed so that the constructor can set the base BackColor to Color.Transparent; Windows
        ' Forms rejects a transparent back color on a control without this style.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        ' Painting the background inside WM_PAINT with double buffering keeps the parent-copy
        ' transparency and the border from flickering on each repaint.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        ' The control never takes focus; together with the shadowed TabIndex and TabStop below, it
        ' stays out of keyboard navigation.
        SetStyle(ControlStyles.Selectable, False)

        'Ancho de cada tipo de label
        AnchoTipos(0) = 90
        ' The index into this table is the numeric value of a TiposLabelInformacion member, and
        ' the entry is that label's fixed pixel width. The layout reads AnchoTipos(mEtiquetas(i)),
        ' so every type placed in Etiquetas needs a numeric value from 0 to 23.
        AnchoTipos(1) = 65
        AnchoTipos(2) = 75
        AnchoTipos(3) = 57
        AnchoTipos(4) = 64
        AnchoTipos(5) = 100
        AnchoTipos(6) = 68
        AnchoTipos(7) = 69
        AnchoTipos(8) = 53
        AnchoTipos(9) = 101
        AnchoTipos(10) = 130
        AnchoTipos(11) = 64
        AnchoTipos(12) = 64
        AnchoTipos(13) = 87
        AnchoTipos(14) = 130
        AnchoTipos(15) = 94
        AnchoTipos(16) = 73
        AnchoTipos(17) = 113
        AnchoTipos(18) = 90
        AnchoTipos(19) = 101
        AnchoTipos(20) = 93
        AnchoTipos(21) = 90
        AnchoTipos(22) = 101
        AnchoTipos(23) = 93

        ' The constructor writes backing fields directly rather than properties, so no layout is
        ' built label by label while defaults are being set.
        mEsHosteleria = True
        mEsPanaderias = False
        mEsComercio = False
        mEsPeluquerias = False
        mEsTallaColor = False
        CocinaEsImpAux = False
        BarraEsBarra = True
        mNumEtiquetas = 1
        ' This is a one-element array whose element is the enum's zero value, so by default one
        ' label of that type is shown, with width AnchoTipos(0) = 90.
        mEtiquetas = New zModTiposTPV.TiposLabelInformacion(0) {}
        ' The values array runs parallel to mEtiquetas and has the same upper bound. It is indexed
        ' by a label's position (its Tag), not by its type.
        mValoresEtiquetas = New String(mEtiquetas.GetUpperBound(0)) {}
        mMargenHor = 2
        mMargenVer = 2
        mBorderColor = Color.Black
        mBorderRadius = 0
        mBorderSize = 1
        mBorderStyle = Windows.Forms.BorderStyle.FixedSingle
        ' This colour fills the area inside the border; the base BackColor fills the area outside
        ' it.
        mBackColorInt = Color.FromArgb(192, 192, 0)
        ' The base property is set directly so that the overridden BackColor setter, which
        ' triggers a layout, is not run from the constructor.
        MyBase.BackColor = Color.Transparent
        mLabelBorderStyle = Windows.Forms.BorderStyle.FixedSingle
        mLabelBackColor = Color.FromArgb(255, 255, 255, 192)
        mLabelForeColor = Color.Black
    End Sub

#Region "Propiedades controladas"

    ''' <summary>Indicador de aplicación. Si esta activo se mostraron los datos pensados para hostelería.</summary>
    <Category("Mireto"), Description("Número de la aplicación (1 hostelería, 2 comercio, ...).")>
    Public Property EsHosteleria() As Boolean
        Get
            Return mEsHosteleria
        End Get
        Set(ByVal value As Boolean)
            ' Like the other setters in this region, this one rebuilds the labels only when the
            ' value really changes. Repeated assignments of the same value therefore cost nothing.
            If value <> Me.mEsHosteleria Then
                Me.mEsHosteleria = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    ''' <summary>Propiedad privada, guarda el valor de hostelería.</summary>
    Private mEsHosteleria As Boolean

    ''' <summary>Indica si la aplicación es pensada para panaderías.</summary>
    <Category("Mireto"), Description("Si la aplicación que tiene este control es de panaderías (Licencia.EsPanaderias).")>
    Public Property EsPanaderias() As Boolean
        Get
            Return mEsPanaderias
        End Get
        Set(ByVal value As Boolean)
            If value <> mEsPanaderias Then
                mEsPanaderias = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    Private mEsPanaderias As Boolean

    ''' <summary>Indica si la aplicación es pensada para solo comercio.</summary>
    <Category("Mireto"), Description("Si la aplicación que tiene este control es de comercio (Licencia.EsComercio).")>
    Public Property EsComercio() As Boolean
        Get
            Return mEsComercio
        End Get
        Set(ByVal value As Boolean)
            If value <> mEsComercio Then
                mEsComercio = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    Private mEsComercio As Boolean

    ''' <summary>Indica si la aplicación es pensada para peluquerías.</summary>
    <Category("Mireto"), Description("Si la aplicación que tiene este control es de peluquerias (Licencia.EsPeluquerias).")>
    Public Property EsPeluquerias() As Boolean
        Get
            Return mEsPeluquerias
        End Get
        Set(ByVal value As Boolean)
            If value <> mEsPeluquerias Then
                mEsPeluquerias = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    Private mEsPeluquerias As Boolean

    ''' <summary>Indica si la aplicación es pensada para tiendas de tallas y colores.</summary>
    <Category("Mireto"), Description("Si la aplicación que tiene este control es de talla y color (Licencia.EsTallaColor).")>
    Public Property EsTallaColor() As Boolean
        Get
            Return mEsTallaColor
        End Get
        Set(ByVal value As Boolean)
            If value <> mEsTallaColor Then
                mEsTallaColor = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    Private mEsTallaColor As Boolean

    ''' <summary>Número de etiquetas de información.</summary>
    <Category("Mireto"), Description("Cantidad de etiquetas que se visualizan en el componente.")>
    Public Property NumeroEtiquetas() As Integer
        Get
            Return mNumEtiquetas
        End Get
        Set(ByVal value As Integer)
            ' Only negative values are rejected. The layout reads mEtiquetas(i) for every i below
            ' this count, so the count must not exceed the length of the Etiquetas array when a
            ' layout runs.
            If value < 0 Then
                Throw New ArgumentOutOfRangeException("NumeroEtiquetas", "El número de etiquetas no puede ser negativo.")
            ElseIf value <> Me.mNumEtiquetas Then
                mNumEtiquetas = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    Private mNumEtiquetas As Integer

    ''' <summary>Tipo de las etiquetas en pantalla.</summary>
    <Category("Mireto"), Description("Tipos de etiquetas que se visualizan en el componente.")>
    Public Property Etiquetas() As zModTiposTPV.TiposLabelInformacion()
        Get
            Return mEtiquetas
        End Get
        Set(ByVal value As zModTiposTPV.TiposLabelInformacion())
            ' Equals on an array compares references. Assigning the same array instance after
            ' editing its contents does nothing, whereas a new array instance, even with equal
            ' contents, rebuilds everything and clears the stored values.
            If Not value.Equals(Me.mEtiquetas) Then
                Me.AsignarTiposLabel(value)
            End If
        End Set
    End Property
    Private mEtiquetas() As zModTiposTPV.TiposLabelInformacion

    ''' <summary>Distancia entre el borde y los labels.</summary>
    <Category("Mireto"), Description("Distancia entre el límite izquierdo del componente y el primer label y entre el último y el límite derecho.")>
    Public Property MargenHor() As Integer
        Get
            Return mMargenHor
        End Get
        Set(ByVal value As Integer)
            ' Each margin is applied on both sides, so MargenHor = 4 takes 8 pixels from the
            ' usable width.
            If value < 0 Then
                Throw New ArgumentOutOfRangeException("MargenHor", "El valor del margen no puede ser negativo")
            ElseIf value <> Me.mMargenHor Then
                mMargenHor = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    Private mMargenHor As Integer

    ''' <summary>Distancia entre el borde y los labels.</summary>
    <Category("Mireto"), Description("Distancia entre el límite superior del componente y la parte superior de los labels y entre la parte inferior y el límite inferior.")>
    Public Property MargenVer() As Integer
        Get
            Return mMargenVer
        End Get
        Set(ByVal value As Integer)
            If value < 0 Then
                Throw New ArgumentOutOfRangeException("MargenVer", "El valor del margen no puede ser negativo")
            ElseIf value <> Me.mMargenVer Then
                mMargenVer = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    Private mMargenVer As Integer

    ''' <summary>Color del borde.</summary>
    <Category("Mireto"), Description("Color del borde del contenedor.")>
    Public Property BorderColor() As Color
        Get
            Return mBorderColor
        End Get
        Set(ByVal value As Color)
            ' The border colour only affects the FixedSingle style, so other styles skip the
            ' rebuild.
            If value <> mBorderColor Then
                mBorderColor = value
                If mBorderStyle = Windows.Forms.BorderStyle.FixedSingle Then CalcularAparienciaControl()
            End If
        End Set
    End Property
    ''' <summary>Color del borde.</summary>
    Private mBorderColor As Color

    ''' <summary>Radio de curvatura del borde.</summary>
    <Category("Mireto"), Description("Radio de curvatura del borde (un radio de cero es un borde con esquinas cuadradas).")>
    Public Property BorderRadius() As Integer
        Get
            Return mBorderRadius
        End Get
        Set(ByVal value As Integer)
            If value <> Me.mBorderRadius Then
                Me.mBorderRadius = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    ''' <summary>Radio de curvatura del borde.</summary>
    Private mBorderRadius As Integer

    ''' <summary>Ancho del borde en pixels.</summary>
    <Category("Mireto"), Description("Tamaño en píxels de un borde de estilo FixedSingle (2D).")>
    Public Property BorderSize() As Integer
        Get
            Return mBorderSize
        End Get
        Set(ByVal value As Integer)
            If value <> mBorderSize Then
                ' A Fixed3D border is never wider than 2 pixels. For example, setting 5 while the
                ' style is Fixed3D stores 2.
                If value > 2 AndAlso mBorderStyle = BorderStyle.Fixed3D Then value = 2
                mBorderSize = value
                ' With no border the size has no effect on layout, so the value is stored without
                ' a rebuild.
                If mBorderStyle <> Windows.Forms.BorderStyle.None Then CalcularAparienciaControl()
            End If
        End Set
    End Property
    ''' <summary>Ancho del borde en pixels.</summary>
    Private mBorderSize As Integer

    ''' <summary>Estilo del borde.</summary>
    <Category("Mireto"), Description("Especifica el estilo del borde de un control.")>
    Public Property BorderStyle() As BorderStyle
        Get
            Return mBorderStyle
        End Get
        Set(ByVal value As BorderStyle)
            If value <> mBorderStyle Then
                ' Switching to Fixed3D also clamps an existing size above 2, which keeps the same
                ' invariant from the other direction.
                If value = Windows.Forms.BorderStyle.Fixed3D AndAlso mBorderSize > 2 Then
                    mBorderSize = 2
                End If
                mBorderStyle = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    ''' <summary>Estilo del borde.</summary>
    Private mBorderStyle As BorderStyle

    ''' <summary>Color de fondo que aparece por la parte exterior del borde.</summary>
    <Category("Mireto"), Description("Color de fondo del componente por el lado exterior del borde hasta el límite del componente.")>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            ' The value is kept in the base control and only the change check and the rebuild are
            ' added. This is the colour drawn outside the border.
            If value <> MyBase.BackColor Then
                MyBase.BackColor = value
                CalcularAparienciaControl()
            End If
        End Set
    End Property

    ''' <summary>Color de fondo que aparece por la parte interior del borde.</summary>
    <Category("Mireto"), Description("Color de fondo del control por el lado interior del borde.")>
    Public Property BackColorInterior() As Color
        Get
            Return mBackColorInt
        End Get
        Set(ByVal value As Color)
            If value <> Me.mBackColorInt Then
                mBackColorInt = value
                Me.CalcularAparienciaControl()
            End If
        End Set
    End Property
    ''' <summary>Color de fondo que aparece por la parte interior del borde.</summary>
    Private mBackColorInt As Color

    ''' <summary>Propiedad para los labels, estilo de borde</summary>
    <Category("MiretoLabels"), Description("Determina si los labels tienen un borde visible.")>
    Public Property BorderStyleLabels As BorderStyle
        Get
            Return mLabelBorderStyle
        End Get
        Set(value As BorderStyle)
            If value <> mLabelBorderStyle Then
                mLabelBorderStyle = value

                ' Each child is cast to Label; the controls that CalcularAparienciaControl adds
                ' are all Labels. This setter updates the labels that already exist, and later
                ' rebuilds read the field.
                For Each col As Label In Controls
                    col.BorderStyle = mLabelBorderStyle
                Next
            End If
        End Set
    End Property
    ''' <summary>Propiedad para los labels, estilo de borde</summary>
    Private mLabelBorderStyle As BorderStyle

    ''' <summary>Propiedad para los labels, color de fondo</summary>
    <Category("MiretoLabels"), Description("Color de fondo los labels.")>
    Public Property BackColorLabels As Color
        Get
            Return mLabelBackColor
        End Get
        Set(value As Color)
            If value <> mLabelBackColor Then
                mLabelBackColor = value

                ' This changes the existing labels in place without a relayout; labels created
                ' later take the colour from mLabelBackColor.
                For Each col As Label In Controls
                    col.BackColor = value
                Next
            End If
        End Set
    End Property
    ''' <summary>Propiedad para los labels, color de fondo</summary>
    Private mLabelBackColor As Color

    ''' <summary>Propiedad para los labels, color de texto</summary>
    <Category("MiretoLabels"), Description("Color de primer plano de los labels, utilizado para mostrar el texto.")>
    Public Property ForeColorLabels As Color
        Get
            Return mLabelForeColor
        End Get
        Set(value As Color)
            If value <> mLabelForeColor Then
                mLabelForeColor = value

                ' As with the back colour, existing labels are updated directly and rebuilt labels
                ' read mLabelForeColor.
                For Each col As Label In Controls
                    col.ForeColor = value
                Next
            End If
        End Set
    End Property
    ''' <summary>Propiedad para los labels, color de texto</summary>
    Private mLabelForeColor As Color

    ''' <summary>Propiedad ocultada. TabIndex</summary>
    <Browsable(False)>
    Public Shadows Property TabIndex() As Integer
        Get
            ' The getter always returns 0 and the setter discards its value, so the tab order
            ' cannot be changed from outside.
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>Propiedad ocultada. TabStop</summary>
    <Browsable(False)>
    Public Shadows Property TabStop() As Boolean
        Get
            ' The getter always reports False, and the setter is ignored for the same reason as
            ' TabIndex.
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property

#End Region

    ''' <summary> Nueva versión del Evento OnResize, redimensiona el control al añadir el borde</summary>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' Label gaps and the right-aligned last label depend on Width and Height, so every resize
        ' destroys and recreates all labels.
        MyBase.OnResize(e)
        Me.CalcularAparienciaControl()
    End Sub

    ''' <summary>Sobrecarga del evento onpaint</summary>
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(pe)

        ' Any exception from DibujarControl is swallowed so that it cannot escape the paint
        ' message.
        Try
            Me.DibujarControl(pe)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>Sobrecarga del evento OnPaintBackground, dibuja el efecto de transparencia y el borde del contenedor</summary>
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaintBackground(pevent)

        'Pintamos el fondo y el contenido del contenedor padre en la zona del control
        'para simular la transparencia
        Dim cont As Drawing2D.GraphicsContainer = pevent.Graphics.BeginContainer()
        ' Bounds is expressed in the parent's coordinates, so it serves as the clip rectangle for
        ' the parent's paint.
        Dim rect As Rectangle = Me.Bounds
        ' Shifting by -Left and -Top makes whatever the parent draws at this control's position
        ' land at this control's origin.
        pevent.Graphics.TranslateTransform(CSng(-Left), CSng(-Top))

        Dim e As New PaintEventArgs(pevent.Graphics, rect)
        ' The parent's background and then its foreground are painted into this control's
        ' Graphics, so the area outside the border shows what lies underneath.
        Me.InvokePaintBackground(Me.Parent, e)
        Me.InvokePaint(Me.Parent, e)
        ' The transform is reset and the container ended, in that order, so that the border
        ' drawing below runs in this control's own coordinates again.
        pevent.Graphics.ResetTransform()
        pevent.Graphics.EndContainer(cont)
        ' The temporary event args are disposed here because they were created only for the parent
        ' calls.
        e.Dispose()

        ' This gathers the four border settings into one value for the drawing helper.
        Dim Tmp As New zModTiposTPV.AparienciaBorde
        Tmp.EstiloBorde = mBorderStyle
        Tmp.Color = mBorderColor
        Tmp.RadioCurvatura = mBorderRadius
        Tmp.Tamanyo = mBorderSize

        ' The helper receives both colours: BackColor for outside the border (Transparent by
        ' default, so the parent copy shows through) and mBackColorInt for inside.
        zClsGraf.DibujarBordeYFondo(Me, pevent, Tmp, Me.BackColor, mBackColorInt)
    End Sub

    '''<summary>Llamado desde el evento onpaint</summary>
    ''' <param name="pe">Datos del evento onpaint</param>
    Private Sub DibujarControl(ByVal pe As PaintEventArgs)
        'Esto no es una componente con otra dentro
        'Podría hacerse, pero aquí los labels son todos iguales si importarme donde están
        'Así que los coloco en la posición que quiero por código
    End Sub

    '''<summary>Recalcula el aspecto del control</summary>
    Private Sub CalcularAparienciaControl()
        ' The layout works in a fixed order: compute the inner area, sum the widths of the shown
        ' types, split the remaining width into equal gaps, delete the old labels, then create new
        ' labels from left to right.
        Dim Borde As Integer
        Dim i As Integer
        Dim AnchoUso As Integer
        Dim Variable As Integer

        ' Borde is 0 when there is no border and otherwise BorderSize, which the setters keep at 2
        ' or less for Fixed3D.
        If mBorderStyle = Windows.Forms.BorderStyle.None Then
            Borde = 0
        Else
            Borde = mBorderSize
        End If

        ' Border and margin are subtracted on both sides. For example, Width 801 with a 1-pixel
        ' border and MargenHor 4 leaves 801 - 2 - 8 = 791.
        Dim AreaDibujo As Integer = Me.Width - (2 * Borde) - (2 * mMargenHor)
        Dim AltoDibujo As Integer = Me.Height - (2 * Borde) - (2 * mMargenVer)

        AnchoUso = 0
        ' AnchoUso is the total fixed width of the first mNumEtiquetas types; each type's numeric
        ' value selects its width in AnchoTipos.
        For i = 0 To mNumEtiquetas - 1
            AnchoUso += AnchoTipos(mEtiquetas(i))
        Next

        Dim Huecos As Integer
        Dim Hueco As Integer
        Dim ResHue As Integer
        ' With n labels there are n - 1 gaps; integer division gives each gap the same size, and
        ' ResHue is the leftover pixels. Example: 791 - (90+65+75) = 561, and with two gaps 561 \
        ' 2 = 280 with remainder 1. If the widths exceed the area, the gaps become negative and
        ' the labels overlap.
        If mNumEtiquetas > 1 Then
            Huecos = mNumEtiquetas - 1
            Dim HuecosTotal As Integer
            HuecosTotal = AreaDibujo - AnchoUso
            Hueco = HuecosTotal \ Huecos
            ResHue = HuecosTotal - (Hueco * Huecos)
        Else
            ' With zero or one label there are no gaps to share.
            Huecos = 0
            Hueco = 0
            ResHue = 0
        End If

        'Borramos los controles que hubiera
        Me.EliminarLabels()

        'Para cada etiqueta
        Variable = Borde + mMargenHor
        ' Variable holds the left edge for the next label and starts just inside the border and
        ' margin.
        For i = 0 To mNumEtiquetas - 1
            Dim Etiqueta As New Label
            Etiqueta.AutoSize = False

            'Definimos la alineación que queremos
            Etiqueta.TextAlign = ContentAlignment.MiddleCenter

            'Le asignamos los datos
            Etiqueta.Height = AltoDibujo
            ' The width comes from the label's type, not from its text, so long text is clipped
            ' rather than widening the label.
            Etiqueta.Width = AnchoTipos(mEtiquetas(i))
            Etiqueta.Top = Borde + mMargenVer
            Etiqueta.Left = Variable
            Variable = Etiqueta.Left + Etiqueta.Width + Hueco
            ' The first ResHue gaps each get one extra pixel, so the remainder is used up. In the
            ' example above, the second label starts at 5 + 90 + 280 + 1 = 376 and the third at
            ' 376 + 65 + 280 = 721.
            If i < ResHue Then Variable += 1

            ' The last label is pinned to the right edge so that rounding cannot leave it short.
            ' In the example, 801 - 1 - 4 - 75 = 721 matches the running position, and a single
            ' label ends up right-aligned.
            If i = mNumEtiquetas - 1 Then Etiqueta.Left = Me.Width - Borde - mMargenHor - Etiqueta.Width

            'Le damos el aspecto requerido
            Etiqueta.BorderStyle = mLabelBorderStyle
            Etiqueta.BackColor = mLabelBackColor
            Etiqueta.ForeColor = mLabelForeColor
            ' Each label gets its own Font instance, which EliminarLabels disposes together with
            ' the label.
            Etiqueta.Font = New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)

            'Guardamos su identificador
            Etiqueta.Tag = i.ToString

            'Le damos un nombre
            If mEtiquetas.GetUpperBound(0) >= i Then
                ' MostrarInformacion finds labels through this name ("Lbl" plus the type's name).
                ' Two labels of the same type share one name, so only the first is found.
                Etiqueta.Name = "Lbl" & mEtiquetas(i).ToString
            Else
                ' This is the fallback name when the count runs past the type array;
                ' MostrarInformacion cannot find such a label by type.
                Etiqueta.Name = "Lbl" & i.ToString
            End If

            'Lo añadimos al control
            Me.Controls.Add(Etiqueta)
            ' The handler is attached here and detached in EliminarLabels before disposal, so each
            ' rebuild leaves no handler on the old labels.
            AddHandler Etiqueta.Click, AddressOf LabelClick
            Etiqueta = Nothing
        Next

        ' A repaint is requested so that the border and backgrounds match the new size and
        ' settings.
        Me.Invalidate()
    End Sub

    ''' <summary>Asignar los tipos de los labels y llama a renovar los labels</summary>
    ''' <param name="ArrayTipos">los tipos para los labels</param>
    ''' <remarks>Redimensiona el array de valores</remarks>
    Private Sub AsignarTiposLabel(ByVal ArrayTipos() As zModTiposTPV.TiposLabelInformacion)
        ' The caller's array is stored by reference, not copied, so later edits to it by the
        ' caller change mEtiquetas without a relayout.
        Me.mEtiquetas = ArrayTipos
        ' Previously stored values are discarded; after the refresh below, each label shows only
        ' its caption until MostrarInformacion supplies new values.
        Me.mValoresEtiquetas = New String(Me.mEtiquetas.GetUpperBound(0)) {}

        If Me.mEtiquetas Is Nothing Then
            Me.EliminarLabels()
            Exit Sub
        Else
            ' The layout must run before the refresh, because RefrescarLabels writes into the
            ' labels that the layout creates.
            Me.CalcularAparienciaControl()
            Me.RefrescarLabels()
        End If
    End Sub

    ''' <summary>Elimina los labels</summary>
    Private Sub EliminarLabels()
        'Recorremos los controles borrándolos
        For i As Integer = Me.Controls.Count - 1 To 0 Step -1
            ' The loop walks backwards because RemoveAt shifts later items down; a forward loop
            ' would skip every other child.
            Dim LblTemp As Control = Me.Controls.Item(i)
            If TypeOf LblTemp Is Label Then
                ' The Click handler is detached before disposal so that the control keeps no
                ' delegate pointing at a discarded label.
                RemoveHandler CType(LblTemp, Label).Click, AddressOf LabelClick
            End If
            Me.Controls.RemoveAt(i)
            ' The label is removed from Controls first, then its per-label Font is disposed, then
            ' the label itself.
            If TypeOf LblTemp Is Label Then LblTemp.Font.Dispose()
            LblTemp.Dispose()
        Next
    End Sub

    ''' <summary>Muestra información en el componente, cambia el contenido de los label adecuados</summary>
    ''' <param name="TipoInfo">Cuál es la información a mostrar</param>
    ''' <param name="Info">Contenido de la información</param>
    ''' <param name="Parametros">Parámetros necesarios</param>
    Public Sub MostrarInformacion(ByVal TipoInfo As zModTiposTPV.TiposLabelInformacion, ByVal Info As String, Optional ByVal Parametros As String = "")
        ' The method chooses the type whose caption is shown, finds the label by TipoInfo's name,
        ' writes the caption, stores Info under the label's position, and appends Info when it is
        ' not blank. Error and types with no label in the current set change nothing.
        Dim EstamosTTLaMesa As zModTiposTPV.TiposLabelInformacion
        Dim Etiqueta As Label

        'Mira si le han llamado, para caso algunos que son "fantasma" y no muestran información
        If TipoInfo <> zModTiposTPV.TiposLabelInformacion.Error Then
            ' UltimoDocumento is a single label whose caption depends on the document code passed
            ' in Parametros.
            If TipoInfo = zModTiposTPV.TiposLabelInformacion.UltimoDocumento Then
                ' The code is trimmed and upper-cased, so " tm " selects the UltimoTicketMesa
                ' caption. Any other code leaves EstamosTTLaMesa at its default zero value.
                Select Case Parametros.Trim.ToUpper
                    Case "TB"
                        EstamosTTLaMesa = zModTiposTPV.TiposLabelInformacion.UltimoTicketBarra
                    Case "TM"
                        EstamosTTLaMesa = zModTiposTPV.TiposLabelInformacion.UltimoTicketMesa
                    Case "FM"
                        EstamosTTLaMesa = zModTiposTPV.TiposLabelInformacion.UltimaFacturaMesa
                    Case "AL"
                        EstamosTTLaMesa = zModTiposTPV.TiposLabelInformacion.UltimoAlbaran
                    Case "FA"
                        EstamosTTLaMesa = zModTiposTPV.TiposLabelInformacion.UltimaFacturaAlbaran
                    Case "FR"
                        EstamosTTLaMesa = zModTiposTPV.TiposLabelInformacion.UltimaFacturaRectificativa
                End Select
            Else
                ' For every other type, the caption comes from the type itself.
                EstamosTTLaMesa = TipoInfo
            End If

            ' The lookup uses TipoInfo, not the mapped type, so the label named for
            ' UltimoDocumento receives the mapped caption. Item returns Nothing when no child has
            ' that name, and then nothing is stored.
            Etiqueta = CType(Me.Controls.Item("Lbl" & TipoInfo.ToString), Label)
            If Etiqueta IsNot Nothing Then
                Select Case EstamosTTLaMesa
                    Case zModTiposTPV.TiposLabelInformacion.Empleado
                        Etiqueta.Text = Traducs.Traducs.Traduc(8129) 'Empleado:
                    Case zModTiposTPV.TiposLabelInformacion.EmpleadoNombre
                        Etiqueta.Text = ""
                    Case zModTiposTPV.TiposLabelInformacion.Cliente
                        Etiqueta.Text = Traducs.Traducs.Traduc(4634) 'Cliente:
                    Case zModTiposTPV.TiposLabelInformacion.ClienteNombre
                        Etiqueta.Text = ""
                    Case zModTiposTPV.TiposLabelInformacion.Cubiertos
                        Etiqueta.Text = Traducs.Traducs.Traduc(8130) 'Cubierto:
                    Case zModTiposTPV.TiposLabelInformacion.ImprimirCocina
                        ' The ImprimirCocina caption depends on CocinaEsImpAux, which Configurar
                        ' sets to True for every application number except 1, 3 and 5.
                        Etiqueta.Text = IIf(CocinaEsImpAux, Traducs.Traducs.Traduc(8136), Traducs.Traducs.Traduc(8131)).ToString 'On:, COcina:
                    Case zModTiposTPV.TiposLabelInformacion.ImprimirTicket
                        Etiqueta.Text = Traducs.Traducs.Traduc(8139) 'Ticket:
                    Case zModTiposTPV.TiposLabelInformacion.Terminal
                        Etiqueta.Text = Traducs.Traducs.Traduc(8140) 'Terminal:
                    Case zModTiposTPV.TiposLabelInformacion.TipoPrecio
                        Etiqueta.Text = Traducs.Traducs.Traduc(13013) 'Precios:
                    Case zModTiposTPV.TiposLabelInformacion.Turno
                        Etiqueta.Text = Traducs.Traducs.Traduc(8141) 'Turno:
                    Case zModTiposTPV.TiposLabelInformacion.UltimoTicketBarra
                        Etiqueta.Text = Traducs.Traducs.Traduc(8143) 'Ultimo T. Barra:
                    Case zModTiposTPV.TiposLabelInformacion.UltimoTicketMesa
                        Etiqueta.Text = Traducs.Traducs.Traduc(8145) 'Último T. Mesa:
                    Case zModTiposTPV.TiposLabelInformacion.UltimaFacturaMesa
                        Etiqueta.Text = Traducs.Traducs.Traduc(8146) 'Ult. Factura:
                    Case zModTiposTPV.TiposLabelInformacion.UltimaFacturaAlbaran
                        Etiqueta.Text = Traducs.Traducs.Traduc(8146) 'Ult. Factura:
                    Case zModTiposTPV.TiposLabelInformacion.UltimoAlbaran
                        Etiqueta.Text = Traducs.Traducs.Traduc(8149) 'Ult. Albaran:
                    Case zModTiposTPV.TiposLabelInformacion.UltimaFacturaRectificativa
                        Etiqueta.Text = Traducs.Traducs.Traduc(8150) 'Ult. Rectif.:
                    Case zModTiposTPV.TiposLabelInformacion.UltimoDocumento
                        Etiqueta.Text = "" 'Ult. Doc:
                    Case zModTiposTPV.TiposLabelInformacion.Salon
                        Etiqueta.Text = Traducs.Traducs.Traduc(8151) 'Salon:
                    Case zModTiposTPV.TiposLabelInformacion.HoraFeliz
                        Etiqueta.Text = Traducs.Traducs.Traduc(8152) 'Hora Feliz:
                    Case zModTiposTPV.TiposLabelInformacion.SalonModo
                        'Cogemos el parámetro, indica el tipo de salón
                        Select Case Parametros.Trim.ToUpper
                            ' For SalonModo, Parametros holds a one-letter service mode from the
                            ' TiposComanda overload: B, D, R or A selects a specific caption.
                            Case "B"
                                Etiqueta.Text = IIf(BarraEsBarra, Traducs.Traducs.Traduc(4398), Traducs.Traducs.Traduc(4488)).ToString 'Barra
                                ' Setting Info to Nothing means the stored value is also Nothing
                                ' and nothing is appended after the caption.
                                Info = Nothing 'El nombre del salón no lo mostraremos
                            Case "D"
                                Etiqueta.Text = Traducs.Traducs.Traduc(1550) 'Domicilio:
                                Info = Nothing 'El nombre del salón no lo mostraremos
                            Case "R"
                                Etiqueta.Text = Traducs.Traducs.Traduc(8153) 'Recoger:
                                Info = Nothing 'El nombre del salón no lo mostraremos
                            Case "A"
                                Etiqueta.Text = Traducs.Traducs.Traduc(16) 'Ahora
                                Info = Nothing 'El nombre del salón no lo mostraremos
                            ' Any other code, including the "M" produced for mesa, keeps the
                            ' generic salon caption and appends the given Info.
                            Case Else
                                Etiqueta.Text = Traducs.Traducs.Traduc(8151) 'Salon:
                        End Select

                    ' Types with no case here show an empty caption, so only the value appears.
                    Case Else
                        Etiqueta.Text = ""
                End Select

                ' The value is stored under the label's position taken from its Tag, which keeps
                ' it in line with mEtiquetas for RefrescarLabels.
                Me.mValoresEtiquetas(CInt(Etiqueta.Tag)) = Info

                If TipoInfo <> zModTiposTPV.TiposLabelInformacion.Error AndAlso
                    Info IsNot Nothing AndAlso
                    Info.Trim <> "" Then

                    ' The value follows the caption after one space, for example the Turno caption
                    ' followed by " 2". Blank or Nothing values leave only the caption.
                    Etiqueta.Text &= " " & Info
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This overload shows an Integer through its ToString text, with the same Parametros handling
    ''' as the string version.
    ''' </summary>
    Public Sub MostrarInformacion(ByVal TipoInfo As zModTiposTPV.TiposLabelInformacion, ByVal Info As Integer, Optional ByVal Parametros As String = "")
        Me.MostrarInformacion(TipoInfo, Info.ToString, Parametros)
    End Sub

    Public Sub MostrarInformacion(ByVal TipoInfo As zModTiposTPV.TiposLabelInformacion, ByVal Info As Decimal, Optional ByVal Parametros As String = "")
        Me.MostrarInformacion(TipoInfo, Info.ToString, Parametros)
    End Sub

    ''' <summary>
    ''' TiposComanda is mapped to the one-letter codes that the SalonModo branch reads: Barra to B,
    ''' Comanda to D, Rectificativa to R, Albaran to A, and anything else to M.
    ''' </summary>
    Public Sub MostrarInformacion(ByVal TipoInfo As zModTiposTPV.TiposLabelInformacion, ByVal Info As Decimal, ByVal Parametros As ModTiposTpv.TiposComanda)
        Dim tParam As String
        Select Case Parametros
            Case ModTiposTpv.TiposComanda.Barra
                tParam = "B"
            Case ModTiposTpv.TiposComanda.Comanda
                tParam = "D"
            Case ModTiposTpv.TiposComanda.Rectificativa
                tParam = "R"
            Case ModTiposTpv.TiposComanda.Albaran
                tParam = "A"
            Case Else
                tParam = "M" 'Mesa
        End Select

        Me.MostrarInformacion(TipoInfo, Info.ToString, tParam)
    End Sub

    ''' <summary>
    ''' A Boolean is shown as the letter S or N, with no Parametros.
    ''' </summary>
    Public Sub MostrarInformacion(ByVal TipoInfo As zModTiposTPV.TiposLabelInformacion, ByVal Info As Boolean)
        Dim tBools As String = ""

        If Info Then
            tBools = "S"
        Else
            tBools = "N"
        End If

        Me.MostrarInformacion(TipoInfo, tBools)
    End Sub

    ''' <summary>
    ''' The text sent for a Date depends on the label type it is for.
    ''' </summary>
    Public Sub MostrarInformacion(ByVal TipoInfo As zModTiposTPV.TiposLabelInformacion, ByVal Info As Date)
        Select Case TipoInfo
            Case zModTiposTPV.TiposLabelInformacion.Hora
                ' The hour is not padded but the minutes are, so 9:05 shows as "9:05".
                Me.MostrarInformacion(TipoInfo, Info.Hour.ToString & ":" & Info.Minute.ToString("00"))
            Case zModTiposTPV.TiposLabelInformacion.Fecha
                Me.MostrarInformacion(TipoInfo, Info.ToShortDateString)
            Case zModTiposTPV.TiposLabelInformacion.FechaHora
                ' For FechaHora only the short time string is sent.
                Me.MostrarInformacion(TipoInfo, Info.ToShortTimeString)
            Case Else
                Me.MostrarInformacion(TipoInfo, Info.ToString)
        End Select
    End Sub

    ''' <summary>Refresca los labels con los datos que estén guardados</summary>
    Public Sub RefrescarLabels()
        ' Each stored value is written again through the string overload with an empty Parametros.
        ' UltimoDocumento therefore takes the default caption branch, and SalonModo uses its
        ' generic salon caption.
        For i As Integer = 0 To mNumEtiquetas - 1
            Me.MostrarInformacion(Me.mEtiquetas(i), Me.mValoresEtiquetas(i))
        Next
    End Sub

    ''' <summary>Llama a la rutina de clic del componente desde el label</summary>
    Private Sub LabelClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The Tag holds the label's position as text, which maps it back to its type in
        ' mEtiquetas.
        Dim Etiqueta As Label = CType(sender, Label)
        ' Subscribers receive the type and the full displayed text, caption included.
        RaiseEvent ClickLabel(sender, e, mEtiquetas(CInt(Etiqueta.Tag)), Etiqueta.Text)
    End Sub

    '''<summary>Ajusta el componente para adecuarse a lo necesario</summary>
    ''' <param name="Aplicacion">Cual es la aplicación que quiero que salga</param>
    ''' <param name="BalanzaPC">Si se utiliza BalanzaPc</param>
    Public Sub Configurar(ByVal Aplicacion As String, ByVal BalanzaPC As Boolean)
        ' MargenVer is set through its property, so a change rebuilds the current labels before
        ' the new set is assigned.
        Me.MargenVer = 1
        Dim Apli As Integer = 1
        ' Integer.TryParse writes 0 when parsing fails, overwriting the initial 1. A non-numeric
        ' Aplicacion therefore reaches Case Else.
        Integer.TryParse(Aplicacion, Apli)
        Select Case Apli
            Case 1, 3, 5 'Hosteleria
                ' Flags and the horizontal margin are written to fields to avoid one rebuild per
                ' change; the Etiquetas assignment below performs a single layout that uses them.
                Me.mEsHosteleria = True
                Me.mEsComercio = False
                Me.mEsPanaderias = False
                Me.mEsPeluquerias = False
                Me.mEsTallaColor = False
                Me.CocinaEsImpAux = False
                Me.BarraEsBarra = True
                Me.mMargenHor = 4

                Dim EtiquetasMuestra() As zModTiposTPV.TiposLabelInformacion = {
                    zModTiposTPV.TiposLabelInformacion.Terminal,
                    zModTiposTPV.TiposLabelInformacion.Turno,
                    zModTiposTPV.TiposLabelInformacion.FechaHora,
                    zModTiposTPV.TiposLabelInformacion.SalonModo,
                    zModTiposTPV.TiposLabelInformacion.TipoPrecio,
                    zModTiposTPV.TiposLabelInformacion.HoraFeliz,
                    zModTiposTPV.TiposLabelInformacion.Cubiertos,
                    zModTiposTPV.TiposLabelInformacion.Cliente,
                    zModTiposTPV.TiposLabelInformacion.UltimoDocumento,
                    zModTiposTPV.TiposLabelInformacion.Empleado,
                    zModTiposTPV.TiposLabelInformacion.ImprimirTicket,
                    zModTiposTPV.TiposLabelInformacion.ImprimirCocina
                }

                ' The count is set before the array, because the Etiquetas setter lays out
                ' mNumEtiquetas labels and would index past the new array if the old, larger count
                ' were still in place.
                Me.mNumEtiquetas = EtiquetasMuestra.Length
                Me.Etiquetas = EtiquetasMuestra
            Case 6
                Me.mEsHosteleria = True
                Me.mEsComercio = False
                Me.mEsPanaderias = False
                Me.mEsPeluquerias = False
                Me.mEsTallaColor = False
                Me.CocinaEsImpAux = True
                Me.BarraEsBarra = False
                Me.mMargenHor = 10
                ' Application 6 shows 11 labels, with separate Fecha and Hora in place of
                ' FechaHora and without HoraFeliz and Cubiertos.
                Dim EtiquetasMuestra() As zModTiposTPV.TiposLabelInformacion = {zModTiposTPV.TiposLabelInformacion.Terminal,
                    zModTiposTPV.TiposLabelInformacion.Turno,
                    zModTiposTPV.TiposLabelInformacion.Fecha,
                    zModTiposTPV.TiposLabelInformacion.Hora,
                    zModTiposTPV.TiposLabelInformacion.SalonModo,
                    zModTiposTPV.TiposLabelInformacion.TipoPrecio,
                    zModTiposTPV.TiposLabelInformacion.Cliente,
                    zModTiposTPV.TiposLabelInformacion.UltimoDocumento,
                    zModTiposTPV.TiposLabelInformacion.Empleado,
                    zModTiposTPV.TiposLabelInformacion.ImprimirTicket,
                    zModTiposTPV.TiposLabelInformacion.ImprimirCocina}
                Me.mNumEtiquetas = EtiquetasMuestra.Length
                Me.Etiquetas = EtiquetasMuestra
            ' Application numbers 9 and 19 share one configuration, in which ImprimirCocina uses
            ' the alternative caption and the B salon mode uses the non-Barra caption.
            Case 9, 19 'Panaderia
                Me.mEsHosteleria = False
                Me.mEsComercio = False
                Me.mEsPanaderias = True
                Me.mEsPeluquerias = False
                Me.mEsTallaColor = False
                Me.CocinaEsImpAux = True
                Me.BarraEsBarra = False
                Me.mMargenHor = 4
                ' Without BalanzaPC this list equals the 12-label hospitality set.
                If BalanzaPC = False Then
                    Dim EtiquetasMuestra() As zModTiposTPV.TiposLabelInformacion = {zModTiposTPV.TiposLabelInformacion.Terminal,
                        zModTiposTPV.TiposLabelInformacion.Turno,
                        zModTiposTPV.TiposLabelInformacion.FechaHora,
                        zModTiposTPV.TiposLabelInformacion.SalonModo,
                        zModTiposTPV.TiposLabelInformacion.TipoPrecio,
                        zModTiposTPV.TiposLabelInformacion.HoraFeliz,
                        zModTiposTPV.TiposLabelInformacion.Cubiertos,
                        zModTiposTPV.TiposLabelInformacion.Cliente,
                        zModTiposTPV.TiposLabelInformacion.UltimoDocumento,
                        zModTiposTPV.TiposLabelInformacion.Empleado,
                        zModTiposTPV.TiposLabelInformacion.ImprimirTicket,
                        zModTiposTPV.TiposLabelInformacion.ImprimirCocina}
                    Me.mNumEtiquetas = EtiquetasMuestra.Length
                    Me.Etiquetas = EtiquetasMuestra
                Else
                    ' With BalanzaPC there are 11 labels: Cliente is dropped and Empleado becomes
                    ' EmpleadoNombre.
                    Dim EtiquetasMuestra() As zModTiposTPV.TiposLabelInformacion = {zModTiposTPV.TiposLabelInformacion.Terminal,
                        zModTiposTPV.TiposLabelInformacion.Turno,
                        zModTiposTPV.TiposLabelInformacion.FechaHora,
                        zModTiposTPV.TiposLabelInformacion.SalonModo,
                        zModTiposTPV.TiposLabelInformacion.TipoPrecio,
                        zModTiposTPV.TiposLabelInformacion.HoraFeliz,
                        zModTiposTPV.TiposLabelInformacion.Cubiertos,
                        zModTiposTPV.TiposLabelInformacion.UltimoDocumento,
                        zModTiposTPV.TiposLabelInformacion.EmpleadoNombre,
                        zModTiposTPV.TiposLabelInformacion.ImprimirTicket,
                        zModTiposTPV.TiposLabelInformacion.ImprimirCocina}
                    Me.mNumEtiquetas = EtiquetasMuestra.Length
                    Me.Etiquetas = EtiquetasMuestra
                End If
            Case 2, 7, 8, 12 'Comercio/Peluquerias/Tallas y Colores/Licencia Electrónica
                Me.mEsHosteleria = False
                Me.mEsPanaderias = False
                ' Each flag is derived from the number: 2 and 12 set EsComercio, 7 sets
                ' EsPeluquerias, and 8 sets EsTallaColor.
                Me.mEsComercio = (Apli = 2 OrElse Apli = 12)
                Me.mEsPeluquerias = (Apli = 7)
                Me.mEsTallaColor = (Apli = 8)
                Me.CocinaEsImpAux = True
                Me.BarraEsBarra = False
                Me.mMargenHor = 10
                ' Without BalanzaPC there are 10 labels with separate date and time and
                ' ClienteNombre. With it there are 9 labels, using FechaHora and Cliente.
                If BalanzaPC = False Then
                    Dim EtiquetasMuestra() As zModTiposTPV.TiposLabelInformacion = {zModTiposTPV.TiposLabelInformacion.Terminal,
                        zModTiposTPV.TiposLabelInformacion.Turno,
                        zModTiposTPV.TiposLabelInformacion.Fecha,
                        zModTiposTPV.TiposLabelInformacion.Hora,
                        zModTiposTPV.TiposLabelInformacion.SalonModo,
                        zModTiposTPV.TiposLabelInformacion.TipoPrecio,
                        zModTiposTPV.TiposLabelInformacion.ClienteNombre,
                        zModTiposTPV.TiposLabelInformacion.UltimoDocumento,
                        zModTiposTPV.TiposLabelInformacion.EmpleadoNombre,
                        zModTiposTPV.TiposLabelInformacion.ImprimirTicket}
                    Me.mNumEtiquetas = EtiquetasMuestra.Length
                    Me.Etiquetas = EtiquetasMuestra
                Else
                    Dim EtiquetasMuestra() As zModTiposTPV.TiposLabelInformacion = {zModTiposTPV.TiposLabelInformacion.Terminal,
                        zModTiposTPV.TiposLabelInformacion.Turno,
                        zModTiposTPV.TiposLabelInformacion.FechaHora,
                        zModTiposTPV.TiposLabelInformacion.SalonModo,
                        zModTiposTPV.TiposLabelInformacion.TipoPrecio,
                        zModTiposTPV.TiposLabelInformacion.Cliente,
                        zModTiposTPV.TiposLabelInformacion.UltimoDocumento,
                        zModTiposTPV.TiposLabelInformacion.EmpleadoNombre,
                        zModTiposTPV.TiposLabelInformacion.ImprimirTicket}
                    Me.mNumEtiquetas = EtiquetasMuestra.Length
                    Me.Etiquetas = EtiquetasMuestra
                End If
            ' Unrecognised numbers, including 0 from a failed parse, leave the flags, margins and
            ' label set as they were; only MargenVer has changed.
            Case Else

        End Select
    End Sub
End Class
