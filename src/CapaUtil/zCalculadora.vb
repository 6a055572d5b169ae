Imports System.ComponentModel

<DefaultProperty("LabCal")>
Public Partial Class zCalculadora
    Inherits UserControl

#Region "Constructor y métodos compartidos"

    Private Const RatioAltoLabCal As Double = 0.0957746478873239
    Private Const RatioFuenteLab As Single = 0.4632353F
    ''' <summary>
    ''' Set by RedibujarControl and cleared by OnPaint. Property setters only mark the layout as
    ''' pending, so several changes in a row cost a single layout on the next paint.
    ''' </summary>
    Private mRecalcularApariencia As Boolean

    Public Sub New()

        'Llamada necesaria para el Diseñador de Windows.
        InitializeComponent()

        'optimizaciones para dibujar en tiempo de ejecución
        SetStyle(ControlStyles.Opaque, True)
        ' With Opaque set and OnPaintBackground empty, Windows Forms never erases the background,
        ' so OnPaint has to cover every pixel. AllPaintingInWmPaint with double buffering keeps
        ' that repaint free of flicker.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        ' Assigned on the base directly because the BackColor override below ignores
        ' Color.Transparent and requests a new layout on every change.
        MyBase.BackColor = Color.Black
        ' The control never takes focus. Keyboard input reaches it only through
        ' EnlazarAEventosTecladoDelFormulario, which previews the form's keys.
        SetStyle(ControlStyles.Selectable, False)
        SetStyle(ControlStyles.SupportsTransparentBackColor, False)

        ' Created after InitializeComponent and before any member that reads it. Assigning the
        ' WithEvents field also attaches Calcu_Display through its Handles clause.
        Calcu = New zClsCalculadora

        mMargenIzq = 3
        mMargenDer = 3
        mMargenSup = 3
        mMargenInf = 4
        mSepHorBtn = 0
        mSepVerBtn = 0
        mSepVerPant = 5
        mPantallaHeight = 25
        mPantallaVisible = True
        mLabCalBackColor = Color.Black
        mLabCalForeColor = Color.White
        ' Setting Width and Height raises Resize, which only marks the layout as pending. The keys
        ' are placed on the first paint.
        Width = 306
        Height = 266
        mBorderColor = Color.Black
        mBorderRadius = 0
        mBorderSize = 1
        mBorderStyle = BorderStyle.FixedSingle
        mBackColorInt = Color.FromArgb(192, 0, 0)
        BackColor = Color.Transparent
        mPasswordChar = Nothing
        ' These fields are assigned directly, not through the properties, so nothing is passed on
        ' to the keys. Each key keeps its own designer values until the matching property is set.
        mTeclaTamanyoSombra = 2
        mTeclaAnguloGrad = 40
        mTeclaBordeExterno = 3
        mTeclaBordeInterno = 2
        mTeclaRadio = 4
        mTeclaForma = zModTiposTPV.FormasTecla.Cuadrada
        mTeclaEstilo = zModTiposTPV.EstilosTecla.Grafico
        mEnabledTeclas = True
        ' This copies the interior colour as it is now. Later changes to BackColorInterior do not
        ' reach BackColorTeclas or the keys.
        mTeclaBackColor = mBackColorInt

    End Sub

#End Region

    'VARIABLES DE TRABAJO
    Private BtnsXFil As Integer = 5     'nº de botones por fila
    ''' <summary>
    ''' In the layout maths BtnsXFil is the number of columns and BtnsXCol the number of rows.
    ''' Completo uses 5 x 4, the square layouts 3 x 4 and the single-row layouts 10 x 1. Both values
    ''' are overwritten at the start of every layout.
    ''' </summary>
    Private BtnsXCol As Integer = 4     ' " " columna
    Private WithEvents Calcu As zClsCalculadora
    Private BtnH, BtnW As Integer       'ancho y alto de cada botón
    ''' <summary>
    ''' Distance from one key to the next: the key size plus the separation.
    ''' </summary>
    Private BtnDeltaL, BtnDeltaT As Integer
    Private TamanyoBorde As Integer     'tamaño del borde
    Private TamLetra As Single          'tamaño de letra de la pantalla

#Region "Propiedades del diseñador adicionales"

    'EVENTO CLICK OPCIONAL PARA QUE EL USUARIO PUEDA PONER DATOS CONCRETOS SIN PASAR POR LA OTRA PANTALLAY LUEGO VOLVER A ESTA
    <Category("Mireto"), Description("Tiene lugar cuando se hace clic en una tecla de la botonera")>
    Public Event ClickTecla(ByVal Funcion As zModTiposTPV.FuncionesTecla, ByRef Cancel As Boolean)

    'EVENTO CLICK OPCIONAL PARA QUE EL USUARIO PUEDA PONER DATOS CONCRETOS SIN PASAR POR LA OTRA PANTALLAY LUEGO VOLVER A ESTA
    <Category("Mireto"), Description("Tiene lugar cuando se hace clic en una tecla de la botonera")>
    Public Event ClickPantalla(ByVal sender As Object, ByVal e As EventArgs)

    Private mEstiloVisual As TipoEstiloVisual
    '*****************************************************************************
    'NOMBRE   : EstiloVisual
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el tipo de visualización de la zCalculadora.
    '*****************************************************************************
    <Category("Mireto"), Description("Forma que tiene el control (cuadrado/horizontal).")>
    Public Property EstiloVisual() As TipoEstiloVisual
        Get
            Return mEstiloVisual
        End Get
        Set(value As TipoEstiloVisual)
            mEstiloVisual = value
            ' There is no equality check, so assigning the current layout again still forces a
            ' full relayout.
            RedibujarControl(True)
        End Set
    End Property

    Private mMargenIzq As Integer
    '*****************************************************************************
    'NOMBRE   :MargenIzq
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el margen izquierdo en la zCalculadora.
    '*****************************************************************************
    <Category("Mireto"), Description("Margen entre el borde izquierdo de la calculadora y la primera columna de teclas.")> _
    Public Property MargenIzq() As Integer
        Get
            Return mMargenIzq
        End Get
        Set(value As Integer)
            If value <> mMargenIzq Then
                mMargenIzq = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mMargenDer As Integer
    '*****************************************************************************
    'NOMBRE   : MargenDer
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el margen derecho de la zCalculadora.
    '*****************************************************************************
    <Category("Mireto"), Description("Margen entre el borde derecho de la calculadora y la última columna de teclas.")> _
    Public Property MargenDer() As Integer
        Get
            Return mMargenDer
        End Get
        Set(value As Integer)
            If value <> mMargenDer Then
                mMargenDer = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mMargenSup As Integer
    '*****************************************************************************
    'NOMBRE   : MargenSup
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el margen superior de la zCalculadora.
    '*****************************************************************************
    <Category("Mireto"), Description("Margen entre el borde superior de la calculadora y la pantalla de la calculadora.")> _
    Public Property MargenSup() As Integer
        Get
            Return mMargenSup
        End Get
        Set(value As Integer)
            If value <> mMargenSup Then
                mMargenSup = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mMargenInf As Integer
    '*****************************************************************************
    'NOMBRE   : MargenInf
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el margen inferior de la zCalculadora.
    '*****************************************************************************
    <Category("Mireto"), Description("Margen entre el borde inferior de la calculadora y la última fila de teclas.")>
    Public Property MargenInf() As Integer
        Get
            Return mMargenInf
        End Get
        Set(value As Integer)
            If value <> mMargenInf Then
                mMargenInf = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mSepHorBtn As Integer
    '*****************************************************************************
    'NOMBRE   : SeperacionHorBtn
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define la separación horizontal de las teclas.
    '*****************************************************************************
    <Category("Mireto"), Description("Espacio horizontal entre las columnas de teclas.")>
    Public Property SeperacionHorBtn() As Integer
        Get
            Return mSepHorBtn
        End Get
        Set(value As Integer)
            If value <> mSepHorBtn Then
                mSepHorBtn = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mSepVerBtn As Integer
    '*****************************************************************************
    'NOMBRE   : SeperacionVerBtn
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define la separación vertical de las los botones
    '*****************************************************************************
    <Category("Mireto"), Description("Espacio vertical entre las filas de teclas.")>
    Public Property SeparacionVerBtn() As Integer
        Get
            Return mSepVerBtn
        End Get
        Set(value As Integer)
            If value <> mSepVerBtn Then
                mSepVerBtn = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mSepVerPant As Integer
    '*****************************************************************************
    'NOMBRE   : SeparacionVerPant
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define la separación vertical de la pantalla
    '*****************************************************************************
    <Category("Mireto"), Description("Espacio vertical entre la pantalla y las teclas.")>
    Public Property SeparacionVerPant() As Integer
        Get
            Return mSepVerPant
        End Get
        Set(value As Integer)
            If value <> mSepVerPant Then
                mSepVerPant = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mBorderColor As Color
    '*****************************************************************************
    'NOMBRE   : BorderColor
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el color del borde.
    '*****************************************************************************
    <Category("Mireto"), Description("Color del borde")>
    Public Property BorderColor() As Color
        Get
            Return mBorderColor
        End Get
        Set(value As Color)
            If value <> mBorderColor Then
                mBorderColor = value
                ' The colour is stored under every style but only triggers a repaint for
                ' FixedSingle. Under the other styles the change shows at the next repaint caused
                ' by something else.
                If Me.mBorderStyle = BorderStyle.FixedSingle Then
                    RedibujarControl(True)
                End If
            End If
        End Set
    End Property

    Private mBorderRadius As Integer
    '*****************************************************************************
    'NOMBRE   : BorderRadius
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el radio de curvatura del borde.
    '*****************************************************************************
    <Category("Mireto"), Description("Radio de curvatura del borde (un radio de cero es un borde con esquinas cuadradas).")>
    Public Property BorderRadius() As Integer
        Get
            Return mBorderRadius
        End Get
        Set(value As Integer)
            If value <> mBorderRadius Then
                mBorderRadius = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   : BorderSize
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el tamaño del borde.
    '*****************************************************************************
    Private mBorderSize As Integer
    <Category("Mireto"), Description("Tamaño en píxels de un borde de estilo FixedSingle (2D).")>
    Public Property BorderSize() As Integer
        Get
            Return mBorderSize
        End Get
        Set(value As Integer)
            If value <> mBorderSize Then
                ' Under Fixed3D the size is capped at 2, so setting 5 stores 2. The BorderStyle
                ' setter applies the same cap when switching to Fixed3D, so mBorderSize never
                ' exceeds 2 while the style is Fixed3D.
                If value > 2 AndAlso mBorderStyle = BorderStyle.Fixed3D Then
                    value = 2
                End If
                mBorderSize = value
                ' With no border the layout treats TamanyoBorde as 0, so the size change has no
                ' visible effect and no repaint is queued.
                If mBorderStyle <> BorderStyle.None Then
                    RedibujarControl(True)
                End If
            End If
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   : BorderStyle
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el estilo del borde.
    '*****************************************************************************
    Private mBorderStyle As BorderStyle
    <Category("Mireto"), Description("Especifica el estilo del borde de un control.")>
    Public Property BorderStyle() As BorderStyle
        Get
            Return mBorderStyle
        End Get
        Set(value As BorderStyle)
            If value <> mBorderStyle Then
                ' A larger size chosen for another style is lost here. Switching back from Fixed3D
                ' does not restore it.
                If value = BorderStyle.Fixed3D AndAlso mBorderSize > 2 Then
                    mBorderSize = 2
                End If
                mBorderStyle = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    'color de fondo del componente
    '*****************************************************************************
    'NOMBRE   : BackColor
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el color de fondo.
    '*****************************************************************************
    <Category("Mireto"), Description("Color de fondo del componente por el lado exterior del borde hasta el límite del componente.")> _
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(value As Color)
            ' Color.Transparent is dropped without notice. With SupportsTransparentBackColor off,
            ' the base setter would throw an ArgumentException for it.
            If value <> MyBase.BackColor AndAlso value <> Color.Transparent Then
                MyBase.BackColor = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   : BackColorInterior
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el color de fondo interior.
    '*****************************************************************************
    Private mBackColorInt As Color
    <Category("Mireto"), Description("Color de fondo del componente por el lado interior del borde.")>
    Public Property BackColorInterior() As Color
        Get
            Return mBackColorInt
        End Get
        Set(value As Color)
            If value <> mBackColorInt Then
                mBackColorInt = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   : BackColorPantalla
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el color de fondo de la pantalla.
    '*****************************************************************************
    Private mLabCalBackColor As Color
    <Category("MiretoLabels"), Description("Color de fondo de la pantalla.")>
    Public Property BackColorPantalla() As Color
        Get
            Return mLabCalBackColor
        End Get
        Set(value As Color)
            If value <> mLabCalBackColor Then
                mLabCalBackColor = value
                ' Screen colours go straight to the label, so no relayout is needed.
                LblPantalla.BackColor = value
            End If
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   : ForeColorPantalla
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el color de primer plano de la pantalla.
    '*****************************************************************************
    Private mLabCalForeColor As Color
    <Category("MiretoLabels"), Description("Color de primer plano de la pantalla.")>
    Public Property ForeColorPantalla() As Color
        Get
            Return mLabCalForeColor
        End Get
        Set(value As Color)
            If value <> mLabCalForeColor Then
                mLabCalForeColor = value
                LblPantalla.ForeColor = value
            End If
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   : LabCal
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define la cadena que ha introducido el usuario.
    '*****************************************************************************
    <Category("Mireto"), Description("Devuelve o establece el contenido de la pantalla de la calculadora (LabCal.Caption).")>
    Public Property LabCal() As String
        Get
            Return Calcu.Pantalla
        End Get
        Set(value As String)
            Calcu.Pantalla = value
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   : PasswordChar
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define si se podra ocultar lo que se escribe, sino no se ocultara.
    '*****************************************************************************
    Private mPasswordChar As Char
    <Category("Mireto"), Description("Carácter para ocultar lo que se muestra en la pantalla de la calculadora. Si no se especifica ninguno, no se oculta.")>
    Public Property PasswordChar() As Char
        Get
            Return mPasswordChar
        End Get
        Set(value As Char)
            ' Only the field changes here. The current screen text is not masked or unmasked until
            ' the calculator next raises Display.
            mPasswordChar = value
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   :PantallaVisible
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define si la pantalla es visible.
    '*****************************************************************************
    Private mPantallaVisible As Boolean
    <Category("Mireto"), Description("Devuelve o establece el alto, en píxels, de la pantalla de la calculadora.")>
    Public Property PantallaVisible() As Boolean
        Get
            Return mPantallaVisible
        End Get
        Set(value As Boolean)
            mPantallaVisible = value
            ' Hiding the screen forces PantallaHeight to 0 so the keys take its space. Showing it
            ' again leaves the height at 0, so PantallaHeight has to be set again afterwards.
            If mPantallaVisible = False Then
                mPantallaHeight = 0
            End If
            RedibujarControl(True)
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   :PantallaHeight
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el alto de la pantalla.
    '*****************************************************************************
    Private mPantallaHeight As Integer
    <Category("Mireto"), Description("Alto, en píxels, de la pantalla de la calculadora.")>
    Public Property PantallaHeight() As Integer
        Get
            Return mPantallaHeight
        End Get
        Set(value As Integer)
            If value <> mPantallaHeight Then
                ' Negative heights are stored as 0.
                If value < 0 Then value = 0
                mPantallaHeight = value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mTeclaTamanyoSombra As Integer
    '*****************************************************************************
    'NOMBRE   : TamanyoSombraTeclas
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el tamaño de la sombra de cada tecla
    '           si se le pone cero la tecla no se calculara la sombra.
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("Tamaño en píxels de la sombra a la derecha y debajo de las teclas.")>
    Public Property TamanyoSombraTeclas() As Integer
        Get
            Return mTeclaTamanyoSombra
        End Get
        Set(value As Integer)
            ' Negative sizes throw here, whereas PantallaHeight clamps them to 0. When this
            ' throws, the keys are left unchanged.
            If value < 0 Then
                Throw New ArgumentOutOfRangeException("value", "El tamaño de la sombra no puede ser negativo.")
            Else
                mTeclaTamanyoSombra = value
                'pasar los cambios del objeto interno a cada tecla
                'de la botonera
                For Each Ctr As Control In Me.Controls
                    If TypeOf Ctr Is zTeclaBase Then
                        DirectCast(Ctr, zTeclaBase).TamanyoSombra = value
                    End If
                Next
            End If
        End Set
    End Property

    Private mTeclaAnguloGrad As Single
    '*****************************************************************************
    'NOMBRE   : AnguloGradienteTeclas
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el angulo de gradiente de la tecla
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("Dirección de los gradientes de colores de las teclas. Ángulo expresado en grados en sentido horario desde el eje X.")>
    Public Property AnguloGradienteTeclas() As Single
        Get
            Return mTeclaAnguloGrad
        End Get
        Set(value As Single)
            ' VB Mod keeps the sign of the dividend, so 400 becomes 40 but -30 stays -30. The
            ' stored angle therefore lies strictly between -360 and 360.
            value = value Mod 360.0F
            mTeclaAnguloGrad = value
            'pasar los cambios del objeto interno a cada tecla
            'de la botonera
            For Each Ctr As Control In Me.Controls
                If TypeOf Ctr Is zTeclaBase Then
                    DirectCast(Ctr, zTeclaBase).AnguloGradiente = value
                End If
            Next
        End Set
    End Property

    '*****************************************************************************
    'NOMBRE   : ColorTexto
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el color del texto de la tecla.
    '*****************************************************************************
    Private mColorTexto As Color
    <Category("Mireto"), Description("Color del texto de la tecla.")>
    Public Property ColorTexto() As Color
        Get
            Return mColorTexto
        End Get
        Set(value As Color)
            If value <> mColorTexto Then
                mColorTexto = value
                'pasar los cambios del objeto interno a cada tecla
                'de la botonera
                For Each Ctr As Control In Me.Controls
                    If TypeOf Ctr Is zTeclaBase Then
                        DirectCast(Ctr, zTeclaBase).ColorTexto = value
                    End If
                Next
            End If
        End Set
    End Property

    Protected Sub ResetColorTexto()
        ' At run time Reset takes the key's current style colour instead of the design default.
        ' The keys themselves are not updated here.
        If DesignMode Then
            mColorTexto = zTeclaBase.DefectoEstiloColorRestylingTexto()
        Else
            mColorTexto = zTeclaBase.EstiloColorRestylingTexto
        End If
    End Sub

    Protected Function ShouldSerializeColorTexto() As Boolean
        ' The designer writes ColorTexto into the form's code only when it differs from the key's
        ' design-time default. That default is also what Reset restores in design mode.
        If mColorTexto = zTeclaBase.DefectoEstiloColorRestylingTexto() Then
            Return False
        Else
            Return True
        End If
    End Function

    '*****************************************************************************
    'NOMBRE   : ColorBaseRestyling
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el color base de restyling del botón.
    '*****************************************************************************
    Private mColorBaseRestyling As Color
    <Category("Mireto"), Description("Color base a partir del cual se pintará la tecla. Sustituye a los colores exterior, de bisel e interior, que ahora están DEPRECATED!")>
    Public Property ColorBaseRestyling() As Color
        Get
            Return mColorBaseRestyling
        End Get
        Set(value As Color)
            If value <> mColorBaseRestyling Then
                mColorBaseRestyling = value
                'pasar los cambios del objeto interno a cada tecla
                'de la botonera
                For Each Ctr As Control In Me.Controls
                    If TypeOf Ctr Is zTeclaBase Then
                        DirectCast(Ctr, zTeclaBase).ColorBaseRestyling = value
                    End If
                Next
            End If
        End Set
    End Property

    Protected Sub ResetColorBaseRestyling()
        If DesignMode Then
            mColorBaseRestyling = zTeclaBase.DefectoEstiloColorRestylingFondo()
        Else
            mColorBaseRestyling = zTeclaBase.EstiloColorRestylingFondo
        End If
    End Sub

    Protected Function ShouldSerializeColorBaseRestyling() As Boolean
        ' Same serialization rule as ColorTexto, compared against the design-time default
        ' background.
        If mColorBaseRestyling = zTeclaBase.DefectoEstiloColorRestylingFondo() Then
            Return False
        Else
            Return True
        End If
    End Function

    Private mTeclaForma As zModTiposTPV.FormasTecla
    '*****************************************************************************
    'NOMBRE   : FormasTeclas
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define la forma de la tecla.
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("Forma de las tecla: cuadradas o redondas.")>
    Public Property FormasTeclas() As zModTiposTPV.FormasTecla
        Get
            Return mTeclaForma
        End Get
        Set(value As zModTiposTPV.FormasTecla)
            mTeclaForma = value
            'pasar los cambios del objeto interno a cada tecla
            'de la botonera
            For Each Ctr As Control In Me.Controls
                If TypeOf Ctr Is zTeclaBase Then
                    DirectCast(Ctr, zTeclaBase).FormaTecla = value
                End If
            Next
        End Set
    End Property

    Private mTeclaBordeExterno As Integer
    '*****************************************************************************
    'NOMBRE   : BordeExternoTeclas
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define del borde externo de la tecla.
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("Tamaño del borde externo de las teclas: ancho de la zona llana entre el borde de la tecla y el bisel.")>
    Public Property BordeExternoTeclas() As Integer
        Get
            Return mTeclaBordeExterno
        End Get
        Set(value As Integer)
            mTeclaBordeExterno = value
            'pasar los cambios del objeto interno a cada tecla
            'de la botonera
            For Each Ctr As Control In Me.Controls
                If TypeOf Ctr Is zTeclaBase Then
                    DirectCast(Ctr, zTeclaBase).BordeExterno = value
                End If
            Next
        End Set
    End Property

    Private mTeclaBordeInterno As Integer
    '*****************************************************************************
    'NOMBRE   : BordeInternoTeclas
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el borde interno de la tecla.
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("Tamaño del borde interno de las teclas: profundidad del bisel.")>
    Public Property BordeInternoTeclas() As Integer
        Get
            Return mTeclaBordeInterno
        End Get
        Set(value As Integer)
            mTeclaBordeInterno = value
            'pasar los cambios del objeto interno a cada tecla
            'de la botonera
            For Each Ctr As Control In Me.Controls
                If TypeOf Ctr Is zTeclaBase Then
                    DirectCast(Ctr, zTeclaBase).BordeInterno = value
                End If
            Next
        End Set
    End Property

    Private mTeclaRadio As Integer
    '*****************************************************************************
    'NOMBRE   : RadioTeclas
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el radio de las teclas.
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("Radio de curvatura, en píxels, de las esquinas redondeadas de las teclas.")>
    Public Property RadioTeclas() As Integer
        Get
            Return mTeclaRadio
        End Get
        Set(value As Integer)
            If value < 0 Then
                Throw New ArgumentOutOfRangeException("value", "El radio de curvatura no puede ser negativo.")
            Else
                mTeclaRadio = value
                'pasar los cambios del objeto interno a cada tecla
                'de la botonera
                For Each Ctr As Control In Me.Controls
                    If TypeOf Ctr Is zTeclaBase Then
                        DirectCast(Ctr, zTeclaBase).Radio = value
                    End If
                Next
            End If
        End Set
    End Property

    Private mTeclaBackColor As Color
    '*****************************************************************************
    'NOMBRE   : BackColorTecla
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el color de fondo de las teclas.
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("olor de las teclas (parte de fuera de las esquinas redondeadas).")>
    Public Shadows Property BackColorTeclas() As Color
        Get
            Return mTeclaBackColor
        End Get
        Set(value As Color)
            mTeclaBackColor = value
            'pasar los cambios del objeto interno a cada tecla
            'de la botonera
            For Each Ctr As Control In Me.Controls
                If TypeOf Ctr Is zTeclaBase Then
                    DirectCast(Ctr, zTeclaBase).BackColor = value
                End If
            Next
        End Set
    End Property

    Private mTeclaEstilo As zModTiposTPV.EstilosTecla
    '*****************************************************************************
    'NOMBRE   : EstiloTeclas
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define el estilo de teclas
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("Estilo de las teclas: letra / gráfico / ambos.")>
    Public Property EstiloTeclas() As zModTiposTPV.EstilosTecla
        Get
            Return mTeclaEstilo
        End Get
        Set(value As zModTiposTPV.EstilosTecla)
            mTeclaEstilo = value
            'pasar los cambios del objeto interno a cada tecla
            'de la botonera
            For Each Ctr As Control In Me.Controls
                If TypeOf Ctr Is zTeclaBase Then
                    DirectCast(Ctr, zTeclaBase).EstiloTecla = value
                End If
            Next
        End Set
    End Property

    Private mEnabledTeclas As Boolean
    '*****************************************************************************
    'NOMBRE   :EnabledTeclas
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se define si las teclas están habilitadas o no.
    '*****************************************************************************
    <Category("MiretoTeclas"), Description("Habilita/deshabilita las teclas de la botonera.")>
    Public Property EnabledTeclas() As Boolean
        Get
            Return mEnabledTeclas
        End Get
        Set(value As Boolean)
            mEnabledTeclas = value
            'pasar los cambios del objeto interno a cada tecla
            'de la botonera
            For Each Ctr As Control In Me.Controls
                If TypeOf Ctr Is zTeclaBase Then
                    DirectCast(Ctr, zTeclaBase).Enabled = value
                    ' Invalidated so each key repaints in its enabled or disabled look at once.
                    DirectCast(Ctr, zTeclaBase).Invalidate()
                End If
            Next
        End Set
    End Property

    <Category("Mireto"), Description("Devuelve o establece si se pueden acumular ceros a la izquierda (para poder entrar códigos y contraseñas numéricas).")>
    Public Property CerosALaIzquierda() As Boolean
        Get
            Return Calcu.CerosALaIzquierda
        End Get
        Set(value As Boolean)
            Calcu.CerosALaIzquierda = value
        End Set
    End Property

    'queremos ocultar isas propiedades del diseñador de formularios
    <Browsable(False)> _
    Public Overloads Property TabIndex() As Integer
        Get
            ' TabIndex and TabStop shadow Control's members only for code typed as zCalculadora.
            ' Through a Control reference the base members are still reached. The getters always
            ' return 0 and False, and the setters discard the value.
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    <Browsable(False)> _
    Public Overloads Property TabStop() As Boolean
        Get
            Return False
        End Get
        Set(value As Boolean)

        End Set
    End Property

#End Region

#Region "Eventos del control"

    '*****************************************************************************
    'NOMBRE   : RedibujarControl()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Marca la apariencia para recalcularla e invalida el control.
    '*****************************************************************************
    Private Sub RedibujarControl(ByVal Recalcular As Boolean)
        ' Passing False only repaints and leaves any pending layout flag as it was.
        If Recalcular Then mRecalcularApariencia = True
        Me.Invalidate()
    End Sub

    '*****************************************************************************
    'NOMBRE   : OnResize()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Redibuja el control si es redimensionado por el usuario.
    '*****************************************************************************
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        'la apariencia se ha de recalcular. No es suficiente con invalidar el control. Redibujarlo
        RedibujarControl(True)
    End Sub

    '*****************************************************************************
    'NOMBRE   : OnPaint().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se encarga de pintar el borde y el fondo del control.
    '*****************************************************************************
    Protected Overrides Sub OnPaint(ByVal pe As PaintEventArgs)
        'Si se ha redimensionado o ha cambiado alguna propiedad, que afecta a la apariencia, se recalculan las propiedades del dibujo
        If mRecalcularApariencia Then
            ' The flag is cleared before the layout runs, so an exception during layout is not
            ' retried on the next paint. The layout moves and resizes the child keys, which is why
            ' it runs here once per batch of changes and not in every setter.
            mRecalcularApariencia = False
            CalcularAparienciaControl()
        End If
        ' Every exception while painting is swallowed and that frame is left unpainted. This
        ' includes a control without a Parent, whose BackColor is read below.
        Try

            Dim aborde As zModTiposTPV.AparienciaBorde

            aborde.EstiloBorde = mBorderStyle
            aborde.Color = mBorderColor
            aborde.RadioCurvatura = mBorderRadius
            aborde.Tamanyo = mBorderSize

            zClsGraf.DibujarBordeYFondo(Me, pe, aborde, Parent.BackColor, mBackColorInt)

            DibujarControl(pe)
        Catch ex As Exception

        End Try

    End Sub

    '*****************************************************************************
    'NOMBRE   : OnPaintBackground()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : No pinta el fondo; se pinta en OnPaint.
    '*****************************************************************************
    Protected Overrides Sub OnPaintBackground(ByVal pevent As PaintEventArgs)
        'no pintar el fondo aqui para evitar el parpadeo
    End Sub

    '*****************************************************************************
    'NOMBRE   : zCalculadora_Resize()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se encarga de redibujar el control.
    '*****************************************************************************
    Private Sub zCalculadora_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' OnResize already sets the same flag. Setting it again only adds an invalidate that
        ' Windows merges into the same paint.
        RedibujarControl(True)
    End Sub

#End Region

#Region "Métodos privados"

    '*****************************************************************************
    'NOMBRE   : DibujarControl()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Dibujo adicional del control.
    '*****************************************************************************
    Private Sub DibujarControl(ByVal pe As PaintEventArgs)

    End Sub

    '*****************************************************************************
    'NOMBRE   : CalcularAparienciaControl()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se encarga de crear y colocar el label al igual que cada tecla
    '           de la calculadora.
    '*****************************************************************************
    Private Sub CalcularAparienciaControl()

        'Se inicializa el numero de teclas y las columnas y filas de la calculadora
        Select Case mEstiloVisual
            ' Completo is a 5 x 4 grid. The digits fill the left three columns with 7, 8 and 9 at
            ' the top, and BS, C and the operators fill columns 4 and 5.
            Case TipoEstiloVisual.Completo
                'Estilo visual 1
                'elegimos el estilo visual
                BtnsXFil = 5
                BtnsXCol = 4

                CalculaLabel_y_VariablesDeAjuste()

                AjustaTecla(Tecla0, 4, 1, True)
                AjustaTecla(Tecla1, 3, 1, True)
                AjustaTecla(Tecla2, 3, 2, True)
                AjustaTecla(Tecla3, 3, 3, True)
                AjustaTecla(Tecla4, 2, 1, True)
                AjustaTecla(Tecla5, 2, 2, True)
                AjustaTecla(Tecla6, 2, 3, True)
                AjustaTecla(Tecla7, 1, 1, True)
                AjustaTecla(Tecla8, 1, 2, True)
                AjustaTecla(Tecla9, 1, 3, True)

                AjustaTecla(TeclaPunto, 4, 3, True)
                AjustaTecla(TeclaBS, 1, 4, True)
                AjustaTecla(TeclaC, 1, 5, True)
                AjustaTecla(Tecla00, 4, 2, True)

                AjustaTecla(TeclaMultiplicar, 2, 5, True)
                AjustaTecla(TeclaDividir, 2, 4, True)

                AjustaTecla(TeclaSumar, 3, 5, True)
                AjustaTecla(TeclaRestar, 3, 4, True)
                AjustaTecla(TeclaPorcentaje, 4, 4, True)
                AjustaTecla(TeclaIgual, 4, 5, True)

            Case TipoEstiloVisual.SimpleCuadrado, TipoEstiloVisual.SimpleCuadradoSinDecimales, TipoEstiloVisual.SimpleCuadradoTelefono

                'Estilo visual 2
                'elegimos el estilo visual
                BtnsXFil = 3
                BtnsXCol = 4

                CalculaLabel_y_VariablesDeAjuste()

                AjustaTecla(Tecla0, 4, 1, True)
                AjustaTecla(Tecla1, 3, 1, True)
                AjustaTecla(Tecla2, 3, 2, True)
                AjustaTecla(Tecla3, 3, 3, True)
                AjustaTecla(Tecla4, 2, 1, True)
                AjustaTecla(Tecla5, 2, 2, True)
                AjustaTecla(Tecla6, 2, 3, True)
                AjustaTecla(Tecla7, 1, 1, True)
                AjustaTecla(Tecla8, 1, 2, True)
                AjustaTecla(Tecla9, 1, 3, True)

                ' Bottom row of the square layouts: SimpleCuadrado shows 0, Punto and BS;
                ' SimpleCuadradoTelefono shows 0, + and BS; SimpleCuadradoSinDecimales shows 0, BS
                ' and C. Every other non-digit key is hidden.
                If mEstiloVisual = TipoEstiloVisual.SimpleCuadrado Then
                    AjustaTecla(TeclaPunto, 4, 2, True)
                    AjustaTecla(TeclaBS, 4, 3, True)
                    AjustaTecla(TeclaC, 0, 0, False)
                    AjustaTecla(TeclaSumar, 0, 0, False)
                ElseIf mEstiloVisual = TipoEstiloVisual.SimpleCuadradoTelefono Then
                    AjustaTecla(TeclaSumar, 4, 2, True)
                    AjustaTecla(TeclaBS, 4, 3, True)
                    AjustaTecla(TeclaC, 0, 0, False)
                    AjustaTecla(TeclaPunto, 0, 0, False)
                Else
                    AjustaTecla(TeclaPunto, 0, 0, False)
                    AjustaTecla(TeclaBS, 4, 2, True)
                    AjustaTecla(TeclaC, 4, 3, True)
                    AjustaTecla(TeclaSumar, 0, 0, False)
                End If

                ' Hidden keys are still resized and moved. Position 0, 0 lies one step above and
                ' to the left of the first key, and only Visible matters for them.
                AjustaTecla(Tecla00, 0, 0, False)
                AjustaTecla(TeclaMultiplicar, 0, 0, False)
                AjustaTecla(TeclaDividir, 0, 0, False)

                AjustaTecla(TeclaRestar, 0, 0, False)
                AjustaTecla(TeclaPorcentaje, 0, 0, False)
                AjustaTecla(TeclaIgual, 0, 0, False)

            Case TipoEstiloVisual.SimpleLineal, TipoEstiloVisual.SimpleLinealSinDecimales

                'Estilo visual 3
                'elegimos el estilo visual
                BtnsXFil = 10
                BtnsXCol = 1

                CalculaLabel_y_VariablesDeAjuste()

                ' The digits run from 0 to 9, left to right, in columns 1 to 10.
                AjustaTecla(Tecla0, 1, 1, True)
                AjustaTecla(Tecla1, 1, 2, True)
                AjustaTecla(Tecla2, 1, 3, True)
                AjustaTecla(Tecla3, 1, 4, True)
                AjustaTecla(Tecla4, 1, 5, True)
                AjustaTecla(Tecla5, 1, 6, True)
                AjustaTecla(Tecla6, 1, 7, True)
                AjustaTecla(Tecla7, 1, 8, True)
                AjustaTecla(Tecla8, 1, 9, True)
                AjustaTecla(Tecla9, 1, 10, True)

                If mEstiloVisual = TipoEstiloVisual.SimpleLineal Then
                    ' Fila 0 puts these keys on the screen row, in the columns the shortened
                    ' screen leaves free.
                    AjustaTecla(TeclaPunto, 0, 8, True)
                    AjustaTecla(TeclaBS, 0, 9, True)
                    AjustaTecla(TeclaC, 0, 10, True)
                Else
                    AjustaTecla(TeclaPunto, 0, 8, False)
                    AjustaTecla(TeclaBS, 0, 9, True)
                    AjustaTecla(TeclaC, 0, 10, True)
                End If

                ' These positions are never seen because the keys stay hidden.
                AjustaTecla(Tecla00, 4, 2, False)

                AjustaTecla(TeclaMultiplicar, 2, 5, False)
                AjustaTecla(TeclaDividir, 2, 4, False)

                AjustaTecla(TeclaSumar, 3, 5, False)
                AjustaTecla(TeclaRestar, 3, 4, False)
                AjustaTecla(TeclaPorcentaje, 4, 4, False)
                AjustaTecla(TeclaIgual, 4, 5, False)

        End Select

        ' This runs from OnPaint, so it queues one more paint after the current one. The layout
        ' flag is already cleared, so that paint only draws.
        Me.Invalidate()

    End Sub

    '*****************************************************************************
    'NOMBRE   : CalculaLabel_y_VariablesDeAjuste()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se encarga Calcular el ancho, el alto y la posicion del label
    '           y de todas las teclas.
    '*****************************************************************************
    Private Sub CalculaLabel_y_VariablesDeAjuste()

        'Evaluar el tamaño del borde
        If mBorderStyle = BorderStyle.None Then
            TamanyoBorde = 0
        Else
            TamanyoBorde = mBorderSize
        End If

        ' When border and margins leave no positive width or height, nothing in the block below is
        ' recalculated. BtnW, BtnH, the step sizes and the label keep their previous values, and
        ' AjustaTecla still positions the keys with them. On the very first layout those fields
        ' are still 0.
        Dim anchoUtil As Integer = Width - (TamanyoBorde + mMargenIzq + mMargenDer)
        Dim altoUtil As Integer = Height - (TamanyoBorde + mMargenSup + mMargenInf)

        'ancho ó alto útil mínimo
        If anchoUtil > 0 And altoUtil > 0 Then

            'Calculamos las variables de ajuste de  todos los botones , la de anchura y la de altura
            If BtnsXCol > 1 Then
                ' Worked example with the constructor defaults in Completo. Border 1 and margins
                ' 3, 3, 3, 4 give anchoUtil = 306 - 7 = 299 and altoUtil = 266 - 8 = 258. BtnW =
                ' CInt(299 / 5) = 60 and BtnH = CInt((258 - 25 - 5) / 4) = 57, the same 60 x 57
                ' the designer lays out. TamanyoBorde is subtracted once per dimension. CInt
                ' rounds to nearest with ties to even, so a row of keys can be a few pixels wider
                ' or narrower than anchoUtil: here five keys of 60 take 300 of 299.
                BtnW = CInt((anchoUtil - ((BtnsXFil - 1) * mSepHorBtn)) / BtnsXFil)
                BtnH = CInt((altoUtil - mPantallaHeight - mSepVerPant - ((BtnsXCol - 1) * mSepVerBtn)) / BtnsXCol)
            Else
                BtnW = CInt((anchoUtil - ((BtnsXFil - 1) * mSepHorBtn)) / BtnsXFil)
                ' With a single row of keys the useful height is split into two equal rows, one
                ' for the screen and one for the keys. PantallaHeight is not used in this branch.
                ' The screen height is taken from BtnH so that the Fila 0 keys line up with the
                ' screen top. With the defaults, altoUtil 258 gives BtnH = 129, and the Fila 0
                ' keys start at y = 4, the same as the screen.
                BtnH = CInt((altoUtil - mSepVerBtn) / 2)
            End If
            BtnDeltaL = BtnW + mSepHorBtn
            BtnDeltaT = BtnH + mSepVerBtn

            LblPantalla.Visible = mPantallaVisible
            If mPantallaVisible Then
                'altura del panel combo
                LblPantalla.Top = TamanyoBorde + mMargenSup
                LblPantalla.Left = TamanyoBorde + mMargenIzq

                If BtnsXCol > 1 Then
                    ' In the grid layouts the screen spans the whole useful width.
                    LblPantalla.Width = anchoUtil
                    LblPantalla.Height = mPantallaHeight
                Else
                    ' In the single-row layouts the screen shares the top row with the Fila 0
                    ' keys. SimpleLineal keeps columns 8 to 10 for Punto, BS and C, so the screen
                    ' spans 7 key widths. The variant without decimals hides Punto and spans 8
                    ' widths, leaving columns 9 and 10. SeparacionVerPant is subtracted as the gap
                    ' between the screen and those keys.
                    If mEstiloVisual = TipoEstiloVisual.SimpleLineal Then
                        LblPantalla.Width = BtnW * 7 - mSepVerPant
                    Else
                        LblPantalla.Width = BtnW * 8 - mSepVerPant
                    End If
                    LblPantalla.Height = BtnH + mSepVerBtn - mSepVerPant
                End If

                'el tamaño de la letra dependerá de la altura del label
                'Calculamos los tamaños de letra a partir de la altura de la celda
                TamLetra = (LblPantalla.Height * RatioFuenteLab)
                ' A screen of height 0 would give a font size of 0, which the Font constructor
                ' rejects with an exception, so the size is kept at 1 point or more. Example: the
                ' default screen height of 25 gives 25 x 0.4632353 = 11.58 points.
                If TamLetra <= 0 Then TamLetra = 1
                LblPantalla.Font = New Font("Arial", TamLetra, FontStyle.Regular, GraphicsUnit.Point)

            Else

                ' With the screen hidden the label moves to the top-left corner with zero height.
                ' The first key row then starts SeparacionVerPant pixels from the control's top
                ' edge, without the border or MargenSup added.
                LblPantalla.Top = 0
                LblPantalla.Left = 0
                LblPantalla.Height = 0

            End If

        End If

    End Sub

    '*****************************************************************************
    'NOMBRE   : AjustaTecla()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se encarga de dar propiedades a cada tecla
    '*****************************************************************************
    Private Sub AjustaTecla(ByVal Tecla As zTeclaBase, ByVal Fila As Integer, ByVal Columna As Integer, ByVal Visible As Boolean)

        'propiedades de posición y tamaño
        Tecla.Width = BtnW
        Tecla.Height = BtnH
        'el alto del label puede ser 0, ajustar las teclas a la parte visible
        Tecla.Top = LblPantalla.Top + LblPantalla.Height + mSepVerPant + (BtnDeltaT * (Fila - 1))
        Tecla.Left = TamanyoBorde + mMargenIzq + (BtnDeltaL * (Columna - 1))

        'propiedades de apariencia físicas
        Tecla.Visible = Visible

    End Sub

    ''' <summary>
    ''' Each key receives the interior colour as its surrounding colour. The fields behind this
    ''' control's key properties are not updated, so their getters still report the previous values.
    ''' </summary>
    Public Sub AplicarConfiguracionVisual(ByVal estiloVisual As zTeclaBase.EstilosVisualesTecla, ByVal radio As Integer, ByVal bordeExterno As Integer, ByVal colorBorde As Color, ByVal colorTexto As Color, ByVal colorInterior As Color)

        For Each ctr As Control In Me.Controls
            If TypeOf ctr Is zTeclaBase Then
                DirectCast(ctr, zTeclaBase).AplicarConfiguracionVisual(estiloVisual, radio, bordeExterno, colorBorde, colorTexto, colorInterior, mBackColorInt)
            End If
        Next

    End Sub

#End Region

#Region "Métodos públicos"

    '*****************************************************************************
    'NOMBRE   : Pulsar0().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 0.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 0.")>
    Public Sub Pulsar0()
        Calcu.Numero0()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar00().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 00.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 00.")>
    Public Sub Pulsar00()
        Calcu.Numero00()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar1().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 1.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 1.")>
    Public Sub Pulsar1()
        Calcu.Numero1()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar2().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 2.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 2.")>
    Public Sub Pulsar2()
        Calcu.Numero2()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar3().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 3.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 3.")>
    Public Sub Pulsar3()
        Calcu.Numero3()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar4().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 4.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 4.")>
    Public Sub Pulsar4()
        Calcu.Numero4()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar5().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 5.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 5.")>
    Public Sub Pulsar5()
        Calcu.Numero5()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar6().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 6.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 6.")>
    Public Sub Pulsar6()
        Calcu.Numero6()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar7().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 7.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 7.")>
    Public Sub Pulsar7()
        Calcu.Numero7()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar8().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 8.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 8.")>
    Public Sub Pulsar8()
        Calcu.Numero8()
    End Sub

    '*****************************************************************************
    'NOMBRE   : Pulsar9().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa en la tecla 9.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla 9.")>
    Public Sub Pulsar9()
        Calcu.Numero9()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarPunto().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la marca decimal (coma del teclado numérico).
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la coma decimal.")>
    Public Sub PulsarPunto()
        Calcu.Punto()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarSuma().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la tecla de suma.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla de suma.")>
    Public Sub PulsarSuma()
        Calcu.Suma()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarResta().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la tecla de resta.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla de resta.")>
    Public Sub PulsarResta()
        Calcu.Resta()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarMultiplicacion().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la tecla de multiplicación.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla de multiplicación.")>
    Public Sub PulsarMultiplicacion()
        Calcu.Multiplicacion()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarDivision().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la tecla de división.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla de división.")>
    Public Sub PulsarDivision()
        Calcu.Division()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarIgual().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la tecla de igual.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla Igual")>
    Public Sub PulsarIgual()
        Calcu.Igual()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarPorcentaje().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la tecla de Porcentaje.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla Porcentaje")>
    Public Sub PulsarPorcentaje()
        Calcu.Porcentaje()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarC().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la tecla de Borrar todo.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla C (Borrar todo).")>
    Public Sub PulsarC()
        Calcu.C()
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarBS().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se pulsa sobre la tecla de Borrar.
    '*****************************************************************************
    <Category("Mireto"), Description("Pulsación de la tecla BS (Borrar último).")>
    Public Sub PulsarBS()
        Calcu.BS()
    End Sub

    '*****************************************************************************
    'NOMBRE   : AnyadirLabCal().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se añade una cadena a la pantalla de la calculadora.
    '*****************************************************************************
    <Category("Mireto"), Description("Añade a la pantalla la cadena especificada.")>
    Public Sub AnyadirLabCal(ByVal cad As String)
        ' Appends to the calculator's value, not to the label text, so a PasswordChar mask does
        ' not affect the result.
        LabCal = LabCal & cad
    End Sub

    '*****************************************************************************
    'NOMBRE   : PulsarKeyCode().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Se introduce el numero desde el teclado del formulario
    '*****************************************************************************
    Public Sub PulsarKeyCode(ByVal k As System.Windows.Forms.Keys)
        ' Each test is independent and compares the key code alone. The form handler passes
        ' e.KeyCode, so a digit pressed with Shift or Ctrl held still enters the digit.
        If k = Keys.NumPad0 OrElse k = Keys.D0 Then Pulsar0()
        If k = Keys.NumPad1 OrElse k = Keys.D1 Then Pulsar1()
        If k = Keys.NumPad2 OrElse k = Keys.D2 Then Pulsar2()
        If k = Keys.NumPad3 OrElse k = Keys.D3 Then Pulsar3()
        If k = Keys.NumPad4 OrElse k = Keys.D4 Then Pulsar4()
        If k = Keys.NumPad5 OrElse k = Keys.D5 Then Pulsar5()
        If k = Keys.NumPad6 OrElse k = Keys.D6 Then Pulsar6()
        If k = Keys.NumPad7 OrElse k = Keys.D7 Then Pulsar7()
        If k = Keys.NumPad8 OrElse k = Keys.D8 Then Pulsar8()
        If k = Keys.NumPad9 OrElse k = Keys.D9 Then Pulsar9()

        If k = Keys.Back Then PulsarBS()

        ' The keypad decimal key and the comma key enter the decimal mark in every layout,
        ' including those where TeclaPunto is hidden. The period key counts only in
        ' SimpleCuadrado.
        If k = Keys.Decimal OrElse k = Keys.Oemcomma OrElse (k = Keys.OemPeriod AndAlso Me.EstiloVisual = TipoEstiloVisual.SimpleCuadrado) Then PulsarPunto()

        'Borrar total
        If k = Keys.E OrElse k = Keys.C Then
            ' E and C clear everything only in SimpleCuadradoSinDecimales. In the other layouts
            ' those keys do nothing here.
            If Me.EstiloVisual = TipoEstiloVisual.SimpleCuadradoSinDecimales Then PulsarC()
        End If

    End Sub

    '*****************************************************************************
    'NOMBRE   : EnlazarAEventosTecladoDelFormulario().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Colocar la calculadora sobre un formulario y enlazar el control
    '           con los eventos del teclado del formulario
    '*****************************************************************************
    Public Sub EnlazarAEventosTecladoDelFormulario(ByVal Frm As System.Windows.Forms.Form)
        ' A Nothing form is ignored without error.
        If Frm IsNot Nothing Then
            ' KeyPreview makes the form receive KeyDown before the focused control, so typing
            ' works while another control has focus.
            Frm.KeyPreview = True
            ' Each call adds one more handler and none is ever removed. Calling this twice for the
            ' same form enters every key twice. The form's event keeps this control referenced
            ' while the form lives.
            AddHandler Frm.KeyDown, AddressOf zForm_KeyDown
        End If

    End Sub

    Private Sub zForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        PulsarKeyCode(e.KeyCode)
    End Sub

    '*****************************************************************************
    'NOMBRE   : EntrandoNumero().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Cuando se esta introduciendo un numero.
    '*****************************************************************************
    Public Sub EntrandoNumero()
        Calcu.EntrandoNumero = True
    End Sub

    '*****************************************************************************
    'NOMBRE   : LabCal_Decimal().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Devuelve el contenido de la pantalla como Decimal.
    '*****************************************************************************
    Public Function LabCal_Decimal() As Decimal
        ' An empty or non-numeric screen gives 0, the same result as a real zero. IsNumeric and
        ' CDec follow the current culture's decimal separator.
        If Calcu.Pantalla = "" Then Return 0
        If Not IsNumeric(Calcu.Pantalla) Then Return 0

        Try
            ' A value outside the Decimal range, such as thirty nines, raises an overflow that the
            ' Catch turns into 0.
            Return CDec(Calcu.Pantalla)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    '*****************************************************************************
    'NOMBRE   : LabCal_Integer().
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Devuelve el contenido de la pantalla como Integer.
    '*****************************************************************************
    Public Function LabCal_Integer() As Integer
        If Calcu.Pantalla = "" Then Return 0
        If Not IsNumeric(Calcu.Pantalla) Then Return 0

        Try
            ' CInt rounds to the nearest integer with ties to even, so "2.5" gives 2 and "3.5"
            ' gives 4. Values beyond the Integer range end in the Catch and return 0.
            Return CInt(Calcu.Pantalla)
        Catch ex As Exception
            Return 0
        End Try
    End Function

#End Region

#Region "Eventos de la calculadora y de la botonera"

    '*****************************************************************************
    'NOMBRE   : TeclaClick()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Evento click del teclado
    '*****************************************************************************
    Private Sub TeclaClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Tecla9.Click, Tecla9.DoubleClick, Tecla8.Click, Tecla8.DoubleClick, Tecla7.Click, Tecla7.DoubleClick, _
        Tecla4.Click, Tecla4.DoubleClick, Tecla5.Click, Tecla5.DoubleClick, Tecla6.Click, Tecla6.DoubleClick, _
        Tecla1.Click, Tecla1.DoubleClick, Tecla2.Click, Tecla2.DoubleClick, Tecla3.Click, Tecla3.DoubleClick, _
        Tecla0.Click, Tecla0.DoubleClick, Tecla00.Click, Tecla00.DoubleClick, TeclaPunto.Click, TeclaPunto.DoubleClick, _
        TeclaPorcentaje.Click, TeclaPorcentaje.DoubleClick, TeclaIgual.Click, TeclaIgual.DoubleClick, _
        TeclaSumar.Click, TeclaSumar.DoubleClick, TeclaRestar.Click, TeclaRestar.DoubleClick, _
        TeclaMultiplicar.Click, TeclaMultiplicar.DoubleClick, TeclaDividir.Click, TeclaDividir.DoubleClick, _
        TeclaC.Click, TeclaC.DoubleClick, TeclaBS.Click, TeclaBS.DoubleClick

        ' The action depends on the key's Funcion property, not on its name; TeclaSumar, for
        ' example, is bound to TeclaMas. DoubleClick is handled too, so a quick second tap that
        ' Windows Forms reports as DoubleClick instead of Click still counts as a press.
        Dim Funcion As zModTiposTPV.FuncionesTecla = CType(sender, zTeclaBase).Funcion
        Dim Cancel As Boolean = False
        ' All handlers share Cancel by reference, so its value after the last handler decides.
        ' Setting it to True suppresses the built-in action and lets the form handle the key
        ' itself.
        RaiseEvent ClickTecla(Funcion, Cancel)

        If Cancel Then Exit Sub
        ' Keys whose Funcion is not listed below do nothing after the event.
        Select Case Funcion
            Case zModTiposTPV.FuncionesTecla.Tecla0
                Pulsar0()
            Case zModTiposTPV.FuncionesTecla.Tecla00
                Pulsar00()
            Case zModTiposTPV.FuncionesTecla.Tecla1
                Pulsar1()
            Case zModTiposTPV.FuncionesTecla.Tecla2
                Pulsar2()
            Case zModTiposTPV.FuncionesTecla.Tecla3
                Pulsar3()
            Case zModTiposTPV.FuncionesTecla.Tecla4
                Pulsar4()
            Case zModTiposTPV.FuncionesTecla.Tecla5
                Pulsar5()
            Case zModTiposTPV.FuncionesTecla.Tecla6
                Pulsar6()
            Case zModTiposTPV.FuncionesTecla.Tecla7
                Pulsar7()
            Case zModTiposTPV.FuncionesTecla.Tecla8
                Pulsar8()
            Case zModTiposTPV.FuncionesTecla.Tecla9
                Pulsar9()
            Case zModTiposTPV.FuncionesTecla.TeclaPunto
                PulsarPunto()
            Case zModTiposTPV.FuncionesTecla.TeclaMas
                PulsarSuma()
            Case zModTiposTPV.FuncionesTecla.TeclaGuion
                PulsarResta()
            Case zModTiposTPV.FuncionesTecla.TeclaBarra
                PulsarDivision()
            Case zModTiposTPV.FuncionesTecla.TeclaIgual
                PulsarIgual()
            Case zModTiposTPV.FuncionesTecla.TeclaPorcentaje
                PulsarPorcentaje()
            Case zModTiposTPV.FuncionesTecla.BS
                PulsarBS()
            Case zModTiposTPV.FuncionesTecla.TeclaXMay
                PulsarMultiplicacion()

            Case zModTiposTPV.FuncionesTecla.TeclaCMay
                PulsarC()
        End Select
    End Sub

    '*****************************************************************************
    'NOMBRE   : Calcu_Display()
    'FECHA    : 02/04/2008
    'MODIFICA :
    'DESCRIP  : Actualiza la pantalla. Se ponen caracteres de ocultación si se
    '           ha definido PasswordChar (inicialmente para contraseñas).
    '*****************************************************************************
    Private Sub Calcu_Display(ByVal Cadena As String) Handles Calcu.Display

        ' The word "error", in any case and with surrounding spaces, is not shown; the calculator
        ' is cleared instead.
        If Cadena.ToLower.Trim <> "error" Then
            ' A Nothing Char is Chr(0), and a white-space char trims to an empty string, so both
            ' leave the text unmasked.
            If mPasswordChar = Nothing OrElse Trim(mPasswordChar.ToString()) = "" Then
                LblPantalla.Text = Cadena
            Else
                ' The mask has one character per character of the value, decimal mark included:
                ' "12.50" with "*" shows "*****".
                LblPantalla.Text = New String(mPasswordChar, Cadena.Length)
            End If
        Else
            Calcu.C()
        End If
    End Sub

    ''' <summary>
    ''' Both single and double clicks on the screen raise ClickPantalla.
    ''' </summary>
    Private Sub LblPantalla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblPantalla.Click, LblPantalla.DoubleClick
        RaiseEvent ClickPantalla(sender, e)
    End Sub

#End Region

#Region "Destructor"

    ''' <summary>
    ''' Liberación de recursos
    ''' </summary>
    Private Sub zLiberarRecursos()

        ' Assigning Nothing to the WithEvents field detaches Calcu_Display. After this, members
        ' that use Calcu, such as LabCal, CerosALaIzquierda, the Pulsar methods and the LabCal_
        ' conversions, throw NullReferenceException.
        Calcu = Nothing

    End Sub

    ''' <summary>
    ''' Set by Dispose after the first release, so zLiberarRecursos runs only once even if Dispose
    ''' is called again.
    ''' </summary>
    Private disposedValue As Boolean = False        'Para detectar llamadas redundantes.

#End Region

#Region "Otros"

    <DefaultValue(0)>
    Public Enum TipoEstiloVisual
        ''' <summary>
        ''' Completo is 0, the default value of the field, and the constructor does not set
        ''' EstiloVisual, so a new control starts in the full layout.
        ''' </summary>
        Completo = 0
        SimpleCuadrado = 1
        SimpleCuadradoSinDecimales = 2
        SimpleLineal = 3
        SimpleLinealSinDecimales = 4
        SimpleCuadradoTelefono = 5
        DeshabilitadoFR = Completo ' the kitchen display's (Cocina) name; the full layout
    End Enum

#End Region

End Class
