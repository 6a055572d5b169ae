Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Imports CapaUtil.zModTiposTPV

''' <summary>
''' Only the keys of the page on screen exist as zLaTecla child controls; the keys of every page
''' live as rows in dtTeclas. Layout work waits for OnPaint through two flags set by
''' RedibujarControl.
''' </summary>
Public Class zBotoneraTPV
    Inherits Control

    '*** Variables para el control y los tamaños de las teclas al ponerlas o redibujar***
    'Separación entre teclas
    Private SepTeclasHor%
    Private SepTeclasVer%
    'Número de teclas que caben en filas y columnas
    Private Nfilas%
    ''' <summary>
    ''' Pixel top-left of each cell, indexed (fila, columna). CalcularAparienciaControl sizes it to
    ''' Nfilas by mColumnas.
    ''' </summary>
    Private PosicionTeclas(0, 0) As zModTiposTPV.Posicion


    '*** Variables de control de redibujado del control ***
    Private mCalcularAparienciaControl As Boolean
    ''' <summary>
    ''' Set by RedibujarControl and cleared by ComprobarCalculosApariencia on the next paint.
    ''' </summary>
    Private mDibujarPagina As Boolean


    '*** Variables para el logo ***
    Private RectLogo As Rectangle
    ''' <summary>
    ''' When Nothing, no logo is drawn and every row can hold keys.
    ''' </summary>
    Private ImgLogo As Image

    ' Datatable donde se almacenan las teclas del control
    Private dtTeclas As DsBotonera.BotoneraDataTable

    'Rectángulos con los huecos okupados
    Private RectangulosOkupadosPorTeclas As New Generic.Dictionary(Of Integer, Rectangle)

    '*** Propiedades para los manejadores de eventos ***

    ''' <summary>
    ''' Tiene lugar cuando se hace clic en una tecla (zLaTecla) de la botonera
    ''' </summary>
    ''' <param name="Funcion"></param>
    ''' <param name="CodTeclaProgramada"></param>
    ''' <param name="Cancel"></param>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Tiene lugar cuando se hace clic en una tecla (zLaTecla) de la botonera")>
    Public Event ClickTecla(ByVal Funcion As ModTiposTpv.FuncionesTpv, ByVal CodTeclaProgramada As Decimal, ByRef Cancel As Boolean)

    ''' <summary>
    ''' Tiene lugar cuando se hace clic en una tecla (zLaTecla) de la botonera y devuelve al tecla pulsada
    ''' </summary>
    ''' <param name="TeclaPulsada"></param>
    ''' <param name="EstructuraPulsada"></param>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Tiene lugar cuando se hace clic en una tecla (zLaTecla) de la botonera y devuelve al tecla pulsada")>
    Public Event ClickTeclaEditor(ByVal TeclaPulsada As zLaTecla, ByVal EstructuraPulsada As zModTiposTPV.EstructuraTecla)


#Region "PROPIEDADES DEL CONTROL"

    'Tamaño de las teclas: ancho y alto del control
    Private mTeclaWidth%
    ''' <summary>
    ''' Ancho de una tecla individual de la botonera. El ancho de las teclas dobles y triples es calculado automáticamente.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Ancho de una tecla individual de la botonera. El ancho de las teclas dobles y triples es" _
    & " calculado automáticamente.")>
    Public Property TeclaWidth() As Integer
        Get
            Return mTeclaWidth
        End Get
        Set(ByVal Value As Integer)
            ' Zero or negative sizes throw; a changed size recalculates the whole layout on the
            ' next paint.
            If Value <= 0 Then
                Throw New ArgumentOutOfRangeException("value", "El tamaño de las teclas debe ser mayor que cero")
            End If

            If Value <> mTeclaWidth Then
                mTeclaWidth = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    'Tamaño de las teclas: ancho y alto del control
    Private mTeclaHeight%
    ''' <summary>
    ''' Ancho de una tecla individual de la botonera. El ancho de las teclas dobles y triples es calculado automáticamente.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Ancho de una tecla individual de la botonera. El ancho de las teclas dobles y triples es" _
    & " calculado automáticamente.")>
    Public Property TeclaHeight() As Integer
        Get
            Return mTeclaHeight
        End Get
        Set(ByVal Value As Integer)
            If Value <= 0 Then
                Throw New ArgumentOutOfRangeException("value", "El tamaño de las teclas debe ser mayor que cero")
            End If

            If Value <> mTeclaHeight Then
                mTeclaHeight = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    Private mColumnas%
    ''' <summary>
    ''' Número de columnas de teclas de la botonera.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Número de columnas de teclas de la botonera.")>
    Public Property Columnas() As Integer
        Get
            Return mColumnas
        End Get
        Set(ByVal Value As Integer)
            If Value <= 0 Then
                Throw New ArgumentOutOfRangeException("value", "El número de columnas debe ser mayor que cero")
            End If
            If Value <> mColumnas Then
                mColumnas = Value
                RedibujarControl(True)
            End If
        End Set
    End Property


    'Readonly prop Nfilas
    ''' <summary>
    ''' Número de filas de teclas de la botonera. Se calcula a partir del tamaño de las teclas y de la botonera.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Número de filas de teclas de la botonera. Se calcula a partir del tamaño de las teclas" _
    & " y de la botonera.")> <Browsable(False)>
    Public ReadOnly Property Filas() As Integer
        Get
            ' Nfilas is 0 until the first layout with room, and at least 1 after it.
            Return Nfilas
        End Get
    End Property

    'Márgenes del control
    Private mMargenHor%
    ''' <summary>
    ''' Distancia entre el límite izquierdo del control y la primera columna de teclas y entre la última y el límite derecho
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Distancia entre el límite izquierdo del control y la primera columna de teclas y" _
    & " entre la última y el límite derecho")>
    Public Property MargenHor() As Integer
        Get
            Return mMargenHor
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then
                Throw New ArgumentOutOfRangeException("value", "El valor del margen no puede ser negativo")
            End If

            If Value <> mMargenHor Then
                mMargenHor = Value
                RedibujarControl(True)
            End If
        End Set
    End Property


    Private mMargenVer%
    ''' <summary>
    ''' Distancia entre el límite superior del Contenedor y la primera fila de elementos y entre la última y el límite derecho
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Distancia entre el límite superior del Contenedor y la primera fila de elementos y" _
    & " entre la última y el límite derecho")>
    Public Property MargenVer() As Integer
        Get
            Return mMargenVer
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then
                Throw New ArgumentOutOfRangeException("value", "El valor del margen no puede ser negativo")
            End If

            If Value <> mMargenVer Then
                mMargenVer = Value
                RedibujarControl(True)
            End If
        End Set
    End Property


    Private mPaginas%
    ''' <summary>
    ''' Número de páginas o pantallas de PLUs que tiene la botonera
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Número de páginas o pantallas de PLUs que tiene la botonera")>
    Public Property Paginas() As Integer
        Get
            Return mPaginas
        End Get
        Set(ByVal Value As Integer)
            If Value <= 0 Then
                Throw New ArgumentOutOfRangeException("value", "El número de páginas debe ser mayor que cero")
            End If

            If Value <> mPaginas Then
                ' Lowering the count below the current page moves to the last page at once.
                ' CalcularPaginas recomputes the count from the data on the next appearance
                ' recalculation.
                mPaginas = Value
                ' Si hemos eliminado la página en la que estábamos nos situamos en la última
                If mPagina > mPaginas - 1 Then PonerPagina(mPaginas - 1)
            End If
        End Set
    End Property


    Private mPagina%
    ''' <summary>
    ''' Devuelve o establece la página o pantalla actual de teclas de la botonera
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Devuelve o establece la página o pantalla actual de teclas de la botonera")>
    Public Property Pagina() As Integer
        Get
            Return mPagina
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then
                Throw New ArgumentOutOfRangeException("value", "El número de página debe ser mayor que cero")
            End If

            If Value <> mPagina Then
                mPagina = Value
                ' There is no upper bound here; PonerPagina clamps the page to mPaginas - 1 when
                ' it is drawn.
                RedibujarControl(False, True)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Array de EstructuraTeclas con todas las teclas que tendrá la botonera.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Browsable(False), Category("Mireto"), Description("Array de EstructuraTeclas con todas las teclas que tendrá la botonera.")>
    Public ReadOnly Property Teclas() As zModTiposTPV.EstructuraTecla()
        Get
            ' Returns Nothing, not an empty array, when there are no keys.
            If dtTeclas Is Nothing OrElse dtTeclas.Select.Length = 0 Then Return Nothing

            Dim teclas2(dtTeclas.Select.Length - 1) As zModTiposTPV.EstructuraTecla
            Dim NumActual% = -1
            Dim dr As DsBotonera.BotoneraRow
            For Each row As DataRow In dtTeclas.Select
                dr = row
                NumActual += 1
                teclas2(NumActual) = EstructuraDeDatarow(dr)
            Next
            Return teclas2
        End Get
    End Property

    'Propiedades ocultas
    ' Inicialización de la estructura de datos donde se guardan las teclas
    Protected Sub ResetTeclas()
        Me.dtTeclas = New DsBotonera.BotoneraDataTable
        mPaginas = 1
    End Sub
    ' Los datos las teclas se almacenan en el dt y no queremos serializarlos
    Protected Function ShouldSerializeTeclas() As Boolean
        ' Keys live in dtTeclas, so the designer never writes them into the form's code.
        Return False
    End Function

    'PROPIEDADES DE APARIENCIA DEL CONTROL (tipo zControlBPM / control 3D)

    'Propiedades de apariencia ------------------------------------------------------
    'Las teclas:
    Private mBorderColor As Color
    <Category("Mireto"), Description("Color del borde de la botonera")>
    Public Property BorderColor() As Color
        Get
            Return mBorderColor
        End Get
        Set(ByVal Value As Color)
            If Value <> mBorderColor Then
                mBorderColor = Value
                ' The colour only shows with FixedSingle, so other styles skip the recalculation.
                If mBorderStyle = BorderStyle.FixedSingle Then RedibujarControl(True)
            End If
        End Set
    End Property

    'Radio de curvatura de las esquinas del borde (sólo FixedSingle).
    Private mBorderRadius%
    <Category("Mireto")> <Description("Radio de curvatura del borde (un radio de cero es un borde con esquinas cuadradas)")>
    Public Property BorderRadius() As Integer
        Get
            Return mBorderRadius
        End Get
        Set(ByVal Value As Integer)
            If Value <> mBorderRadius Then
                mBorderRadius = Value
                RedibujarControl(True)
            End If
        End Set
    End Property


    'Tamaño en píxels de los bordes 3D:
    Private mBorderSize%
    <Category("Mireto"), Description("Tamaño en píxels de un borde de estilo FixedSingle (2D).")>
    Public Property BorderSize() As Integer
        Get
            Return mBorderSize
        End Get
        Set(ByVal Value As Integer)
            If Value <> mBorderSize Then
                ' Fixed3D caps the border at 2 px, so 5 is stored as 2. With style None the value
                ' is stored but nothing is redrawn.
                If Value > 2 AndAlso mBorderStyle = BorderStyle.Fixed3D Then Value = 2
                mBorderSize = Value
                If mBorderStyle <> BorderStyle.None Then
                    RedibujarControl(True)
                End If
            End If
        End Set
    End Property

    'Borde estándard que se utiliza para envolver el control
    Private mBorderStyle As Windows.Forms.BorderStyle
    <Category("Mireto")> <Description("Especifica el estilo del borde de un control")>
    Public Property BorderStyle() As Windows.Forms.BorderStyle
        Get
            Return mBorderStyle
        End Get
        Set(ByVal Value As Windows.Forms.BorderStyle)
            If Value <> mBorderStyle Then
                ' Switching to Fixed3D also caps an existing size above 2 down to 2.
                If Value = BorderStyle.Fixed3D AndAlso mBorderSize > 2 Then mBorderSize = 2
                mBorderStyle = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    'Color de fondo del componente por el lado exterior del borde (el Backcolor del toolstripcontainer vendría a ser el límite del componente).
    <Category("Mireto"), Description("Color de fondo del componente por el lado exterior del borde hasta el límite del componente.")>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
            ' Transparent is ignored without error, since the control is painted opaque.
            If Value <> MyBase.BackColor AndAlso Value <> Color.Transparent Then
                MyBase.BackColor = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    'Color de fondo del componente por el lado interior del borde.
    Private mBackColorInt As Color
    <Category("Mireto"), Description("Color de fondo del componente por el lado interior del borde.")>
    Public Property BackColorInterior() As Color
        Get
            Return mBackColorInt
        End Get
        Set(ByVal Value As Color)
            If Value <> mBackColorInt Then
                mBackColorInt = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    'PROPIEDADES ESPECÍFICAS DEL EDITOR de la Botonera.
    'ModoEdicion. Indica si estamos creando el layout  de una botonera nueva en el editor o si la editamos en producción.
    Private mModoEdicion As Boolean
    <Category("Mireto"), Description("Indica si estamos en modo edición (para pintar teclas vacías como cuadrados negros, etc)")>
    Public Property ModoEdicion() As Boolean
        Get
            Return mModoEdicion
        End Get
        Set(ByVal Value As Boolean)
            ' Changing the mode does not redraw; it applies the next time the page is rebuilt.
            mModoEdicion = Value
        End Set
    End Property

    '' Boolean que determina si se representarán los huecos libres de la botonera con teclas vacias o no.
    Private mRellenarVaciosConTeclas As Boolean
    <Category("Mireto"), Description("Devuelve o establece si la botonera rellena los espacios sin teclas con teclas grises" _
                    & " vacías o deja el hueco (viéndose el color verde de fondo del control)")>
    Public Property RellenarVaciosConTeclas() As Boolean
        Get
            Return mRellenarVaciosConTeclas
        End Get
        Set(ByVal Value As Boolean)
            ' Changing this does not redraw; it applies the next time the page is rebuilt.
            mRellenarVaciosConTeclas = Value
        End Set
    End Property


    'Los dos nuevos atributos nuevos respecto al  zControlBPM
    '   Uno decide si se ve ConLogoChicote y el otro es el color de fondo (por si se ve sin logo).

    'Boolean que determina si se ve o ConLogoChicote (logo arriba de la botonera)
    Private mConLogoChicote As Boolean
    <Category("Mireto"),
    Description("True para que se vea el logo de RENVEREL en la parte superior de la botonera. False para que " _
                & "la botonera se vea como toda la vida.")>
    Public Property ConLogoChicote() As Boolean
        Get
            Return mConLogoChicote
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mConLogoChicote Then
                mConLogoChicote = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    'En el TPV se ponen logos directamente. Por compatibiliddad mantenemos aqui
    Private mRutaLogo As String
    <Category("Mireto"),
    Description("True para que se vea el logo de RENVEREL en la parte superior de la botonera. False para que " _
                & "la botonera se vea como toda la vida.")>
    Public Property RutaLogo() As String
        Get
            Return mRutaLogo
        End Get
        Set(ByVal Value As String)
            If Value <> mRutaLogo Then
                mRutaLogo = Value
                RedibujarControl(True)
            End If
        End Set
    End Property

    'PROPIEDADES DE APARIENCIA DE LAS TECLAS --------------------------------------
    'Tras la decisión de usar el control zBotoneraTPV versión 39 con las teclas de la 39 en excplusiva
    '         las propiedades de apariencia binding se trasladan a zBotoneraTPV a modo de passthrough a las teclas.
    Private mTeclaTamanyoSombra%
    <Category("MiretoTeclas"),
    Description("Tamaño en píxels de la sombra a la derecha y debajo de las teclas.")>
    Public Property TamanyoSombraTeclas() As Integer
        Get
            Return mTeclaTamanyoSombra
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Throw New ArgumentOutOfRangeException("value", "El tamaño de la sombra no puede ser negativo.")
            ' These pass-through setters reach only keys already on screen; PonerPagina copies the
            ' stored value into keys it creates later. The loop variable is typed zLaTecla, so
            ' every child control must be one.
            mTeclaTamanyoSombra = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.TamanyoSombra = Value
            Next
        End Set
    End Property

    Private mTeclaAnguloGrad!
    <Category("MiretoTeclas"),
    Description("Dirección de los gradientes de colores de las teclas. Ángulo expresado en grados " _
                & "en sentido horario desde el eje X.")>
    Public Property AnguloGradienteTeclas() As Single
        Get
            Return mTeclaAnguloGrad
        End Get
        Set(ByVal Value As Single)
            ' Mantenemos el ángulo entre 0 y 360 grados
            Value = Value Mod 360
            ' Mod keeps the sign: 400 becomes 40 but -30 stays -30. Stored angles therefore lie
            ' strictly between -360 and 360.
            mTeclaAnguloGrad = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.AnguloGradiente = Value
            Next
        End Set
    End Property

    Private mTeclaBackColor As Color
    <Category("MiretoTeclas"),
    Description("olor de las teclas (parte de fuera de las esquinas" _
    & " redondeadas).")>
    Public Property BackColorTeclas() As Color
        Get
            Return mTeclaBackColor
        End Get
        Set(ByVal Value As Color)
            mTeclaBackColor = Value
            Dim ctl As Control
            For Each ctl In Me.Controls
                If TypeOf ctl Is zTeclaBase Then CType(ctl, zTeclaBase).BackColor = Value
            Next
        End Set
    End Property

    Private mTeclaAutoTextSize As Boolean
    <Category("MiretoTeclas"),
    Description("Establece si el tamaño de la fuente del texto se ajusta al tamaño de las teclas.")>
    Public Property AutoTextSizeTeclas() As Boolean
        Get
            Return mTeclaAutoTextSize
        End Get
        Set(ByVal Value As Boolean)
            mTeclaAutoTextSize = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.AutoTextSize = Value
            Next
        End Set
    End Property

    Private mTeclaTextoCadenaLimite$
    <Category("MiretoTeclas"),
    Description("Cadena de texto máxima que debe caber entera en el texto de las teclas.")>
    Public Property TextoCadenaLimiteTeclas() As String
        Get
            Return mTeclaTextoCadenaLimite
        End Get
        Set(ByVal Value As String)
            mTeclaTextoCadenaLimite = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.TextoCadenaLimite = Value
            Next
        End Set
    End Property

    Private mTeclaBordeExterno%
    <Category("MiretoTeclas"),
    Description("Tamaño del borde externo de las teclas: ancho de la zona llana entre el borde de la" _
    & " tecla y el bisel.")>
    Public Property BordeExternoTeclas() As Integer
        Get
            Return mTeclaBordeExterno
        End Get
        Set(ByVal Value As Integer)
            mTeclaBordeExterno = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.BordeExterno = Value
            Next
        End Set
    End Property

    Private mTeclaBordeInterno%
    <Category("MiretoTeclas"),
    Description("Tamaño del borde interno de las teclas: profundidad del bisel.")>
    Public Property BordeInternoTeclas() As Integer
        Get
            Return mTeclaBordeInterno
        End Get
        Set(ByVal Value As Integer)
            mTeclaBordeInterno = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.BordeInterno = Value
            Next
        End Set
    End Property

    Private mTeclaRadio%
    <Category("MiretoTeclas"),
    Description("Radio de curvatura, en píxels, de las esquinas redondeadas de las teclas.")>
    Public Property RadioTeclas() As Integer
        Get
            Return mTeclaRadio
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Throw New ArgumentOutOfRangeException("value", "El radio de curvatura no puede ser negativo.")
            mTeclaRadio = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.Radio = Value
            Next
        End Set
    End Property


    Private mTeclaForma As FormasTecla
    <Category("MiretoTeclas"),
    Description("Forma de las tecla: cuadradas o redondas.")>
    Public Property FormasTeclas() As zModTiposTPV.FormasTecla
        Get
            Return mTeclaForma
        End Get
        Set(ByVal Value As zModTiposTPV.FormasTecla)
            mTeclaForma = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.FormaTecla = Value
            Next
        End Set
    End Property

    Private mTeclaEstilo As EstilosTecla
    <Category("MiretoTeclas"),
    Description("Estilo de las teclas: letra / gráfico / ambos.")>
    Public Property EstiloTeclas() As EstilosTecla
        Get
            Return mTeclaEstilo
        End Get
        Set(ByVal Value As zModTiposTPV.EstilosTecla)
            mTeclaEstilo = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.EstiloTecla = Value
            Next
        End Set
    End Property

    Private mEnabledTeclas As Boolean
    <Category("MiretoTeclas"),
    Description("Habilita/deshabilita las teclas de la botonera.")>
    Public Property EnabledTeclasTodas() As Boolean
        Get
            Return mEnabledTeclas
        End Get
        Set(ByVal Value As Boolean)
            mEnabledTeclas = Value

            'Aseguramos que el disabled también se guarda en el datatable.
            Dim dr As DsBotonera.BotoneraRow
            For Each dr In dtTeclas.Select
                ' Disabled is written into every row so pages drawn later keep the state;
                ' PonerPagina reads dr.Disabled when it creates keys.
                dr.Disabled = Not Value
            Next

            'Habilitamos/deshabilitamos los controles ya creados
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.Enabled = Value
                tecla.Invalidate()
            Next
        End Set
    End Property


    'Propiedades estilo visual y diferenciación de tecla
    '   Adaptación de nueva tecla para la versión 39 del TPV.
    Private mTeclaEstiloVisual As zTeclaBase.EstilosVisualesTecla

    <Category("MiretoTeclas"),
    Description("Estilo visual con el que se dibuja la tecla: viejo 3D o nuevo de la versión 39.")>
    Public Property EstiloVisualTeclas() As zTeclaBase.EstilosVisualesTecla
        Get
            Return mTeclaEstiloVisual
        End Get
        Set(ByVal Value As zTeclaBase.EstilosVisualesTecla)
            mTeclaEstiloVisual = Value
            Dim tecla As zLaTecla
            For Each tecla In Me.Controls
                tecla.EstiloVisualTecla = Value
            Next
        End Set
    End Property

    Private mTeclaColorBorde As Color = zTeclaBase.DefectoEstiloNuevoColorBorde()

    Public Sub AplicarConfiguracionVisual(ByVal estiloVisual As zTeclaBase.EstilosVisualesTecla,
                                          ByVal radio As Integer, ByVal bordeExterno As Integer,
                                          ByVal colorBorde As Color, ByVal colorTexto As Color, ByVal colorInterior As Color)
        ' Only the Nuevo style stores radius, border, colours and text colour for keys created
        ' later, and only that branch raises negative radius and border to 0. For other styles
        ' only the style is stored.
        mTeclaEstiloVisual = estiloVisual
        If estiloVisual = zTeclaBase.EstilosVisualesTecla.Nuevo Then
            If radio < 0 Then radio = 0
            If bordeExterno < 0 Then bordeExterno = 0
            mTeclaRadio = radio
            mTeclaBordeExterno = bordeExterno
            mTeclaColorBorde = colorBorde
            mColorTexto = colorTexto
            mColorBaseRestyling = colorInterior
        End If
        Dim tecla As zLaTecla
        Dim colorEstaTeclaVacia As Color
        For Each tecla In Me.Controls
            ' Keys on screen get the values passed in. Empty edit-mode keys (TeclaVacia) take the
            ' interior background as their colour.
            colorEstaTeclaVacia = colorInterior
            If tecla.TeclaVacia = True Then colorEstaTeclaVacia = Me.BackColorInterior
            tecla.AplicarConfiguracionVisual(estiloVisual, radio, bordeExterno, colorBorde, colorTexto, colorEstaTeclaVacia, mBackColorInt)
        Next
    End Sub

    'Color del texto de las teclas
    Private mColorTexto As Color
    <Category("Mireto"), Description("Color del texto de la tecla.")>
    Public Property ColorTexto() As Color
        Get
            Return mColorTexto
        End Get
        Set(ByVal Value As Color)
            If Value <> mColorTexto Then
                mColorTexto = Value
                Dim tecla As zLaTecla
                For Each tecla In Me.Controls
                    tecla.ColorTexto = Value
                Next
            End If
        End Set
    End Property

    Protected Sub ResetColorTexto()
        If Me.DesignMode Then
            ' In the designer the fixed default is used; at run time the colour of the current key
            ' style.
            mColorTexto = zTeclaBase.DefectoEstiloColorRestylingTexto()
            Exit Sub
        End If
        mColorTexto = zTeclaBase.EstiloColorRestylingTexto
    End Sub

    Protected Function ShouldSerializeColorTexto() As Boolean
        ' The designer writes the colour only when it differs from the fixed default.
        If mColorTexto = zTeclaBase.DefectoEstiloColorRestylingTexto() Then
            Return False
        Else
            Return True
        End If
    End Function

    'Color base de las teclas
    Private mColorBaseRestyling As Color
    <Category("Mireto"), Description("Color base a partir del cual se pintará la tecla. Sustituye a los colores exterior, de bisel" _
    & " e interior, que ahora están DEPRECATED!")>
    Public Property ColorBaseRestyling() As Color
        Get
            Return mColorBaseRestyling
        End Get
        Set(ByVal Value As Color)
            If Value <> mColorBaseRestyling Then
                mColorBaseRestyling = Value
                Dim tecla As zLaTecla
                For Each tecla In Me.Controls
                    tecla.ColorBaseRestyling = Value
                Next
            End If
        End Set
    End Property

    Protected Sub ResetColorBaseRestyling()
        If Me.DesignMode Then
            ' In the designer the fixed default is used; at run time the colour of the current key
            ' style.
            mColorBaseRestyling = zTeclaBase.DefectoEstiloColorRestylingFondo()
            Exit Sub
        End If
        mColorBaseRestyling = zTeclaBase.EstiloColorRestylingFondo
    End Sub

    Protected Function ShouldSerializeColorBaseRestyling() As Boolean
        ' The designer writes the colour only when it differs from the fixed default.
        If mColorBaseRestyling = zTeclaBase.DefectoEstiloColorRestylingFondo() Then
            Return False
        Else
            Return True
        End If
    End Function


    'Proteger el tabIndex y el Tabstop, no queremos ni verlos.
    ''' <summary>
    '''Establece el orden de tabulación dentro del formulario.
    ''' </summary>
    ''' <value></value>
    <Browsable(False)>
    Public Overloads Property TabIndex() As Integer
        Get
            ' These members hide the base properties only when accessed through this type; through
            ' a Control reference, the base TabIndex and TabStop still apply.
            Return 0
        End Get
        Set(ByVal Value As Integer)
            'No se hace nada; no se admite tocar el tabindex
        End Set
    End Property

    ''' <summary>
    ''' Establece si se puede utilizar el TAB para moverse por el control.
    ''' </summary>
    ''' <value></value>
    <Browsable(False)>
    Public Overloads Property TabStop() As Boolean
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
            'No se hace nada; no se admite poner tabstop=true
        End Set
    End Property

#End Region

#Region "CONSTRUCTOR"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


        'Componente no transparente
        SetStyle(ControlStyles.Opaque, True)
        ' Double buffering with all painting done in WM_PAINT avoids flicker. With Opaque the
        ' background is not erased first, so OnPaint must cover the whole surface.
        SetStyle((ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint), True)
        SetStyle(ControlStyles.ResizeRedraw, True)

        ' The control cannot receive focus.
        SetStyle(ControlStyles.Selectable, False)

        'Estilo por defecto
        mTeclaWidth = 60
        mTeclaHeight = 50
        mColumnas = 2
        mMargenHor = 3
        mMargenVer = 3

        ResetTeclas()
        ' ResetTeclas sets one page; the constructor then starts with two.
        mPaginas = 2
        mPagina = 0
        mBorderColor = Color.Black
        mBorderRadius = 0
        mBorderSize = 1
        mBorderStyle = BorderStyle.FixedSingle
        mBackColorInt = Color.FromArgb(&HC0, &HC0, 0)

        mTeclaTamanyoSombra = 2
        mTeclaAnguloGrad = 40
        mTeclaAutoTextSize = False
        mTeclaTextoCadenaLimite = "....."
        mTeclaBordeExterno = 3
        mTeclaBordeInterno = 2
        mTeclaRadio = 4
        mTeclaForma = zModTiposTPV.FormasTecla.Cuadrada
        mTeclaEstilo = zModTiposTPV.EstilosTecla.Texto
        mTeclaEstiloVisual = zTeclaBase.EstilosVisualesTecla.Clasico
        mTeclaBackColor = mBackColorInt

        mConLogoChicote = False
        mRutaLogo = ""

        mEnabledTeclas = True
        mRellenarVaciosConTeclas = True
    End Sub

#End Region

#Region "DIBUJO DEL CONTROL"

    ' Este método fija los flags de cálculo y redibujo. Así retrasamos los cálculos a pintar,
    ' y evitamos hacer cálculos repetidos.
    Private Sub RedibujarControl(ByVal Recalcular As Boolean, Optional DibujarPagina As Boolean = False)

        ' Recalculating moves key positions, so it always implies rebuilding the page too. The
        ' work waits for the next OnPaint, and Invalidate(True) also invalidates the child keys.
        If Recalcular Then
            mCalcularAparienciaControl = True
            mDibujarPagina = True
        End If

        If DibujarPagina Then mDibujarPagina = True

        Invalidate(True)
    End Sub

    'ComprobarCalculosApariencia: Esta función centraliza los cálculos de pintar y apariencia del control
    'para que sólo se calcule una vez en cada ciclo de invalidación. 
    Private Sub ComprobarCalculosApariencia()
        ' Recalculamos las propiedades de apariencia más complejas
        If mCalcularAparienciaControl Then
            ' The layout must run before the page is rebuilt, because PonerPagina uses the Nfilas
            ' and PosicionTeclas computed there. Each flag is cleared before its work, so several
            ' property changes between paints cost one calculation.
            mCalcularAparienciaControl = False
            CalcularAparienciaControl()
        End If
        ' Pintamos las teclas del control
        If mDibujarPagina Then
            mDibujarPagina = False
            PonerPagina()
        End If
    End Sub

    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' Layout and key controls are rebuilt during paint, outside the Try, so errors there
        ' propagate. Errors while drawing the border or the logo are swallowed, including when
        ' there is no Parent yet.
        ComprobarCalculosApariencia()

        Try

            'Creamos el Borde 3D primero
            Dim AparienciaBorde As zModTiposTPV.AparienciaBorde
            AparienciaBorde.EstiloBorde = mBorderStyle
            AparienciaBorde.Color = mBorderColor
            AparienciaBorde.RadioCurvatura = mBorderRadius
            AparienciaBorde.Tamanyo = mBorderSize
            zClsGraf.DibujarBordeYFondo(Me, pe, AparienciaBorde, Me.Parent.BackColor, mBackColorInt)

            'Ponemos el logo
            If ImgLogo IsNot Nothing Then PonerLogo(pe)

        Catch ex As Exception
        End Try
    End Sub

    'Funciones internas de dibujo

    'CalcularRectanguloLogo: Esta función calcula el rectángulo que ocupará el logo. El logo se escalará hasta cubrir todo
    '   el ancho del contenedor o todo su alto.
    Private Sub CalcularRectanguloLogo()
        ' The built-in resource logo takes priority over RutaLogo. If the file cannot be loaded,
        ' ImgLogo is left Nothing and RectLogo keeps its old value.
        If ImgLogo IsNot Nothing Then ImgLogo.Dispose()
        If Me.mConLogoChicote Then
            ImgLogo = My.Resources.Resources.RENVEREL_logo_med
        ElseIf Not String.IsNullOrEmpty(Me.mRutaLogo) Then
            ImgLogo = zClsGraf.bCargarImagen(Me.mRutaLogo)
            If ImgLogo Is Nothing Then Exit Sub
        Else
            ImgLogo = Nothing
            RectLogo = Nothing
            Exit Sub
        End If

        ' The built-in logo gets a box two key rows high and a file logo gets all rows; both span
        ' all columns, without separations. Example: 4 columns of 60 px and 50 px keys give a 240
        ' x 100 box. A 300 x 100 image is wider (3 against 2.4), so it gets width 240 and height
        ' 100 * 240 / 300 = 80. That height is divided by ClsAutoScale.ProporcionHeight and then
        ' centred vertically.
        Dim AltoContenedorLogo% = If(mConLogoChicote, 2 * mTeclaHeight, Nfilas * mTeclaHeight)
        Dim AnchoContenedorLogo% = mColumnas * mTeclaWidth

        ' The logo box starts at the first cell, so PosicionTeclas must already be sized.
        RectLogo = Nothing
        RectLogo.X = PosicionTeclas(0, 0).Left
        RectLogo.Y = PosicionTeclas(0, 0).Top

        'Vemos si la proporción del contenedor es mayor o menor que la de la imagen
        If CDbl(ImgLogo.Width) / ImgLogo.Height > CDbl(AnchoContenedorLogo) / AltoContenedorLogo Then
            'Inicializamos el ancho del rectángulo al ancho del contenedor
            RectLogo.Width = AnchoContenedorLogo
            'Calculamos el alto para que no se deforme la imagen
            RectLogo.Height = ImgLogo.Height * AnchoContenedorLogo / ImgLogo.Width
            'Autoscale
            RectLogo.Height = RectLogo.Height / ClsAutoScale.ProporcionHeight
            'Centramos la imagen si nos viene el logo chicote de RENVEREL
            If mConLogoChicote Then RectLogo.Y += (AltoContenedorLogo - RectLogo.Height) \ 2
        Else
            ' Images taller than the box fill its height and are centred horizontally, with the
            ' width divided by ClsAutoScale.ProporcionWidth.
            RectLogo.Height = AltoContenedorLogo
            RectLogo.Width = ImgLogo.Width * AltoContenedorLogo / ImgLogo.Height
            'Autoscale
            RectLogo.Width = RectLogo.Width / ClsAutoScale.ProporcionWidth
            RectLogo.X += (AnchoContenedorLogo - RectLogo.Width) \ 2
        End If
    End Sub

    ''' <summary>
    ''' Draws the rectangle computed in CalcularRectanguloLogo; nothing is measured here.
    ''' </summary>
    Private Sub PonerLogo(ByVal pe As PaintEventArgs)
        pe.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        pe.Graphics.DrawImage(ImgLogo, RectLogo)
    End Sub

    Private Sub PonerLogo2(ByVal pe As PaintEventArgs)
        Dim img As Image
        If Me.mConLogoChicote Then
            img = My.Resources.Resources.RENVEREL_logo_med
        ElseIf String.IsNullOrEmpty(Me.mRutaLogo) Then
            Exit Sub
        Else
            img = zClsGraf.bCargarImagen(Me.mRutaLogo)
            If img Is Nothing Then
                Exit Sub
            End If
        End If

        pe.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        Dim AltoContenedorLogo%

        AltoContenedorLogo = If(mConLogoChicote, 2 * mTeclaHeight, Nfilas * mTeclaHeight)
        Dim AnchoContenedorLogo% = mColumnas * mTeclaWidth

        RectLogo = Nothing
        RectLogo.X = PosicionTeclas(0, 0).Left
        RectLogo.Y = PosicionTeclas(0, 0).Top

        'Vemos si la proporción del contenedor es mayor o menor que la de la imagen
        If CDbl(img.Width) / img.Height > CDbl(AnchoContenedorLogo) / AltoContenedorLogo Then
            'Inicializamos el ancho del rectángulo al ancho del contenedor
            RectLogo.Width = AnchoContenedorLogo
            'Calculamos el alto para que no se deforme la imagen
            RectLogo.Height = img.Height * AnchoContenedorLogo / img.Width
            'Centramos la imagen si nos viene el logo chicote de RENVEREL
            If mConLogoChicote Then RectLogo.Y += (AltoContenedorLogo - RectLogo.Height) \ 2
        Else
            RectLogo.Height = AltoContenedorLogo
            RectLogo.Width = img.Width * AltoContenedorLogo / img.Height
            RectLogo.X += (AnchoContenedorLogo - RectLogo.Width) \ 2
        End If

        'Pintamos el logo
        pe.Graphics.DrawImage(img, RectLogo)
        img.Dispose()
    End Sub

    Private Sub CalcularAparienciaControl()
        ' Se calculan las posiciones y dimensiones de los controles de las teclas dentro del contenedor, a partir del Tamaño
        ' de las teclas, la separacion y los márgenes

        ' Calculamos el contenedor interior que nos interesa para dibujar las teclas (serán como un mini-contenedor)

        'Borde
        Dim tamBorde% = If(mBorderStyle = BorderStyle.None, 0, mBorderSize)

        'Ancho y alto disponible para las teclas
        Dim AnchoContenedor% = Me.Width - tamBorde - 2 * mMargenHor
        ' Height available for keys is the height minus the border size, taken once, minus both
        ' vertical margins. Example: 240 high, border 1, margin 3 gives 230.
        Dim AltoContenedor% = Me.Height - tamBorde - 2 * mMargenVer

        ' With no room inside the margins and border, nothing is recalculated. Nfilas,
        ' PosicionTeclas, the page count and the logo rectangle all keep their previous values.
        If AnchoContenedor <= 0 Or AltoContenedor <= 0 Then Exit Sub

        ' Ahora calculamos cuantas columnas y filas de teclas caben
        Dim margenInicioHor%, margenInicioVer%

        'Si sólo cabe una fila o columna, el espaciado entre botones se pone a cero y el margen inicial de las teclas
        'se les recoloca para que las centre.

        CalcularPaginas()

        'Huecos en columnas
        If mColumnas > 1 Then
            ' Leftover width is spread evenly between columns, with the first column at the left
            ' margin. Example: a control 310 wide with border 1 and margins of 3 has 303 px
            ' available. Four columns of 60 px give Floor((303 - 240) / 3) = 21. If the columns do
            ' not fit, the separation comes out negative and keys overlap.
            SepTeclasHor = Math.Floor((AnchoContenedor - mColumnas * mTeclaWidth) / (mColumnas - 1))
            margenInicioHor = 0
        Else
            ' A single column is centred. Example: (303 - 60) / 2 = 121.5, which the conversion to
            ' Integer rounds half to even, giving 122.
            margenInicioHor = (AnchoContenedor - mTeclaWidth) / 2
            SepTeclasHor = 0
        End If

        'Huecos en filas
        Nfilas = Math.Floor(AltoContenedor / mTeclaHeight)

        ' Nfilas is the number of whole key heights that fit. Example: 230 px with 50 px keys
        ' gives 4 rows and Floor((230 - 200) / 3) = 10 px between them. When no row fits, Nfilas
        ' is still forced to 1 so PosicionTeclas can be sized. In that case SepTeclasVer keeps its
        ' previous value and margenInicioVer stays 0.
        If Nfilas > 1 Then
            SepTeclasVer = Math.Floor((AltoContenedor - Nfilas * mTeclaHeight) / (Nfilas - 1))
            margenInicioVer = 0
        ElseIf Nfilas = 1 Then
            margenInicioVer = (AltoContenedor - mTeclaHeight) / 2
            SepTeclasVer = 0
        Else
            ' No dibujamos ni una sola fila al final
            Nfilas = 1
        End If

        ' Resizing discards all previous positions. PonerPagina checks Fila < Nfilas and Columna <
        ' mColumnas before indexing this array.
        ReDim PosicionTeclas(Nfilas - 1, mColumnas - 1) 'Realizado el borrado aquí

        'Calculamos el posicionamiento de las distintas teclas
        Dim filTeclaActual%
        Dim colTeclaActual%

        'Calculamos primero el margen izquierdo (HorMargin y margenInicio) y lo movemos en la loop
        For colTeclaActual = 0 To mColumnas - 1
            ' Pixel origin of each cell. Example: margin 3, columna 2, width 60 and separation 21
            ' give 3 + 2 * 81 + 0 = 165.
            Dim LeftMargin% = mMargenHor + colTeclaActual * (mTeclaWidth + SepTeclasHor) + margenInicioHor
            'Calculamos el margen superior (HorMargin y margenInicio) y lo actualizamos en cada iteración
            For filTeclaActual = 0 To Nfilas - 1
                Dim topMargin% = mMargenVer + filTeclaActual * (mTeclaHeight + SepTeclasVer) + margenInicioVer
                PosicionTeclas(filTeclaActual, colTeclaActual).Left = LeftMargin
                PosicionTeclas(filTeclaActual, colTeclaActual).Top = topMargin
            Next
        Next
        'Calcula donde irá el logo. Lo saca de PonerLogo pq es muy costosa.
        CalcularRectanguloLogo()
    End Sub

#End Region


#Region "DISPOSICION DE TECLAS"

    'PonerPagina: Dibuja las teclas de la página que se selecciona, en la posición y con las propiedades que tienen definidas
    '   en el datatable de los datos.
    '   Si el display están en modo edición o se ha seleccionado la propiedad de rellenar con teclas vacías
    '   pues nos ponemos a rellenar los huecos libres en el datatable.
    Private Sub PonerPagina(ByVal pag%)

        'Inicialización
        '*********************************************
        QuitarControlesTeclas()

        'Comprobamos que la página que nos piden es la correcta
        pag = Math.Max(pag, 0)
        pag = Math.Min(pag, mPaginas - 1)
        ' The page is stored clamped to the valid range. Example: asking for page 5 with 3 pages
        ' shows and stores page 2.
        mPagina = pag

        'Recorremos el datatable con las teclas a poner
        '***********************************************
        Dim dr As DsBotonera.BotoneraRow
        For Each row As DataRow In dtTeclas.Select(String.Format("Pagina = {0}", pag))
            dr = CType(row, DsBotonera.BotoneraRow)
            'Validamos los datos del datarow
            If dr.Fila > (Nfilas - 1) Then Continue For
            If dr.Columna > (mColumnas - 1) Then Continue For

            'Ponemos los controles
            If ImgLogo Is Nothing OrElse PosicionTeclas(dr.Fila, dr.Columna).Top >= (RectLogo.Top + RectLogo.Height) Then
                Dim Tecla As New zLaTecla()
                Tecla.Left = PosicionTeclas(dr.Fila, dr.Columna).Left
                Tecla.Top = PosicionTeclas(dr.Fila, dr.Columna).Top
                ' A key spanning several cells also covers the separations between them. Example:
                ' TamanyoW 2, width 60 and separation 21 give 2 * 60 + 21 = 141 px.
                Tecla.Width = dr.TamanyoW * mTeclaWidth + (dr.TamanyoW - 1) * SepTeclasHor
                Tecla.Height = dr.TamanyoH * mTeclaHeight + (dr.TamanyoH - 1) * SepTeclasVer
                Tecla.Enabled = Not dr.Disabled
                Tecla.Pagina = dr.Pagina
                Tecla.Fila = dr.Fila
                Tecla.Columna = dr.Columna
                Tecla.Alto = dr.TamanyoH
                Tecla.Ancho = dr.TamanyoW
                Tecla.IndiceEnContenedor = IndiceEnContenedor(dr.Fila, dr.Columna)
                Tecla.Funcion = dr.Funcion
                Tecla.CodigoEnlace = 0
                Tecla.CodTeclaProgramada = dr.CodTeclaProgramada
                Tecla.Text = dr.Texto1
                Tecla.Text2 = dr.Texto2

                Dim lon1% = If(Not String.IsNullOrEmpty(dr.Texto1), dr.Texto1.Length, 0)
                Dim lon2% = If(Not String.IsNullOrEmpty(dr.Texto2), dr.Texto2.Length, 0)
                If lon1 > lon2 Then
                    Tecla.TextoCadenaLimite = dr.Texto1
                Else
                    Tecla.TextoCadenaLimite = dr.Texto2
                End If
                Tecla.ColorFiltro = Color.FromArgb(dr.ColorFiltro)
                Tecla.ActivarParpadeo = dr.Intermitente

                'Propiedades de apariencia
                Tecla.TamanyoSombra = mTeclaTamanyoSombra
                Tecla.AnguloGradiente = mTeclaAnguloGrad
                Tecla.AutoTextSize = mTeclaAutoTextSize
                Tecla.TextoCadenaLimite = mTeclaTextoCadenaLimite
                Tecla.BordeExterno = mTeclaBordeExterno
                Tecla.BordeInterno = mTeclaBordeInterno
                Tecla.Radio = mTeclaRadio
                Tecla.FormaTecla = mTeclaForma
                Tecla.EstiloTecla = mTeclaEstilo

                'Propiedades de apariencia y based on restyling 2019.-----------------
                Tecla.BackColor = Me.BackColorInterior

                ''Ponemos el color de fondo de las teclas con texto 
                If mTeclaEstiloVisual = zTeclaBase.EstilosVisualesTecla.Nuevo Then
                    Tecla.AplicarConfiguracionVisual(mTeclaEstiloVisual, mTeclaRadio, mTeclaBordeExterno,
                                                     mTeclaColorBorde, mColorTexto, mColorBaseRestyling, Me.mBackColorInt)
                Else
                    Tecla.EstiloVisualTecla = mTeclaEstiloVisual
                End If

                'Ponemos la fuente del form
                Tecla.Font = Me.Font

                'Ponemos el estilo gráfico a las teclas con gráficos
                Select Case Tecla.Funcion
                    ' The style is chosen by function. These functions are drawn as graphics with
                    ' both texts emptied, and every other function is drawn as text.
                    Case ModTiposTpv.FuncionesTpv.Alt, ModTiposTpv.FuncionesTpv.Ctrl, ModTiposTpv.FuncionesTpv.BtnRedondeo1Cent, ModTiposTpv.FuncionesTpv.BtnRedondeo5Cent
                        Tecla.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
                        Tecla.Text = ""
                        Tecla.Text2 = ""

                    Case Else
                        Tecla.EstiloTecla = zModTiposTPV.EstilosTecla.Texto
                End Select

                ' Without automatic text size, wide keys get a larger font. The factor is
                ' TamanyoW, times 0.7 for one-row keys, and 2x1 keys are bold. Example: a 12 pt
                ' font gives Fix(1.4 * 12) = 16 pt bold on a 2x1 key, and 36 pt on a 3x2 key.
                If mTeclaAutoTextSize = False AndAlso dr.TamanyoW > 1 Then
                    Dim mFontSize As Double = dr.TamanyoW
                    If dr.TamanyoH = 1 Then mFontSize = mFontSize * 0.7
                    Dim mFontStyle As FontStyle = FontStyle.Regular
                    If dr.TamanyoW = 2 AndAlso dr.TamanyoH = 1 Then ' Caso de dos columnas y una fila, poner negrita
                        mFontStyle = FontStyle.Bold
                    End If
                    Tecla.Font = New System.Drawing.Font(Tecla.Font.FontFamily, Fix(mFontSize * Tecla.Font.Size), mFontStyle, Tecla.Font.Unit)
                End If

                'Añadimos la tecla
                Me.Controls.Add(Tecla)
                ' Real keys are brought to the front and empty keys are sent to the back, so any
                ' overlap is drawn with the real key on top.
                Tecla.BringToFront()

                ' Keys react on MouseDown, so the action fires on press, not on release.
                ' QuitarControlesTeclas removes this handler again.
                AddHandler Tecla.MouseDown, AddressOf TeclaMouseDown

                'Recordad que tenemos que guardarnos los rectángulos cubiertos en la pagina de teclas para no poder poner dos teclas encima una de la otra
                If dr.TamanyoW > 0 AndAlso dr.TamanyoH > 0 Then
                    Dim rect As New Rectangle(dr.Columna, dr.Fila, dr.TamanyoW, dr.TamanyoH)
                    ' Occupied cells are kept in grid units (columns and rows), not pixels, and
                    ' keyed by IndiceEnContenedor. Dictionary.Add throws ArgumentException if that
                    ' position is already reserved, so a position holds one key.
                    RectangulosOkupadosPorTeclas.Add(Tecla.IndiceEnContenedor, rect)
                End If

                'Liberamos el row
                dr = Nothing
                Tecla = Nothing
            End If
        Next

        'Dibujamos las teclas vacías
        '***********************************************
        If mModoEdicion OrElse mRellenarVaciosConTeclas Then
            Dim colTeclaActual%, filTeclaActual%
            Dim Tecla As zLaTecla
            For filTeclaActual = 0 To Nfilas - 1
                For colTeclaActual = 0 To mColumnas - 1
                    'Si no hay tecla ocupando ese hueco, la ponemos vacía
                    If HuecoLibreParaTecla(filTeclaActual, colTeclaActual) Then

                        If ImgLogo Is Nothing OrElse PosicionTeclas(filTeclaActual, colTeclaActual).Top >= (RectLogo.Top + RectLogo.Height) Then
                            Tecla = New zLaTecla()

                            Dim colorEstaTeclaVacia As Color
                            ' In edit mode, empty keys are marked TeclaVacia and coloured like the
                            ' interior background. Outside edit mode they get the base key colour
                            ' and the Vacia function.
                            If mModoEdicion Then
                                Tecla.TeclaVacia = True
                                Tecla.ColorBaseRestyling = Me.BackColorInterior
                                Tecla.CodTeclaProgramada = 0
                                colorEstaTeclaVacia = Me.BackColorInterior
                            Else
                                colorEstaTeclaVacia = mColorBaseRestyling
                                Tecla.Funcion = ModTiposTpv.FuncionesTpv.Vacia
                                Tecla.FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
                            End If

                            ''Ponemos el color de fondo de las teclas vacias
                            Tecla.BackColor = Me.BackColorInterior

                            If mTeclaEstiloVisual = zTeclaBase.EstilosVisualesTecla.Nuevo Then

                                Tecla.AplicarConfiguracionVisual(mTeclaEstiloVisual, mTeclaRadio, mTeclaBordeExterno, _
                                              mTeclaColorBorde, mColorTexto, colorEstaTeclaVacia, Me.mBackColorInt)
                            Else
                                Tecla.EstiloVisualTecla = mTeclaEstiloVisual
                            End If

                            'Ponemos la página y la posición
                            Tecla.Pagina = pag
                            Tecla.Fila = filTeclaActual
                            Tecla.Columna = colTeclaActual
                            Tecla.Alto = 1
                            Tecla.Ancho = 1

                            'Tecla vacía, toda del mismo tamaño
                            Tecla.Left = PosicionTeclas(filTeclaActual, colTeclaActual).Left
                            Tecla.Top = PosicionTeclas(filTeclaActual, colTeclaActual).Top
                            Tecla.Width = mTeclaWidth
                            Tecla.Height = mTeclaHeight
                            Tecla.Enabled = True

                            'Tenemos que identificarlas, por eso les ponemos el indice a -1. Así todas comparten el código de ser vacías
                            Tecla.IndiceEnContenedor = -1
                            Me.Controls.Add(Tecla)
                            Tecla.SendToBack()

                            AddHandler Tecla.MouseDown, AddressOf TeclaMouseDown
                            Tecla = Nothing
                        End If
                    End If
                Next
            Next
        End If

    End Sub

    Private Sub PonerPagina()
        PonerPagina(mPagina)
    End Sub


#End Region


#Region "CREACION, ACCESO Y MODIFICACION DE DATOS DE TECLAS"


    'AnyadirTeclas: Las añade al datatable y las pone en la página seleccionada
    Public Sub AnyadirTeclas(ByVal estructuras() As zModTiposTPV.EstructuraTecla)

        'Condición de salida por error de los datos
        If estructuras Is Nothing OrElse estructuras.Length = 0 Then
            ' A Nothing or empty list clears every key rather than adding none.
            EliminarTeclas()
            Exit Sub
        End If

        SuspendLayout()

        'Las creamos
        For Each st As zModTiposTPV.EstructuraTecla In estructuras
            AnyadirEstructuraAlDatatable(st)
        Next

        'Las ponemos en la página 0
        CalcularAparienciaControl()
        PonerPagina(0)
        ResumeLayout()

    End Sub

    'AnyadirTecla: Añade una botonera a la página de teclas proporcionada a las coordenadas de fila y columna.
    'Devuelve el texto en el que se explica el error en el caso de que las coordenadas fuera del contenedor o 
    'pisen a alguna tecla anterior
    '################ CAMBIADA PARA DEVOLVER MENSAJE DE ERROR O CADENA VACIA  ####################
    Public Function AnyadirTecla(ByVal pag%, ByVal fil%, ByVal col%, ByVal EstructuraParaPoner As zModTiposTPV.EstructuraTecla) As String
        ' The coordinates passed in override those already in the structure.
        EstructuraParaPoner.Pagina = pag
        EstructuraParaPoner.Fila = fil
        EstructuraParaPoner.Columna = col

        'Comprobamos que hay espacio libre
        Dim textoError$
        textoError = Me.EspacioSuficienteParaTecla(EstructuraParaPoner)
        If Not String.IsNullOrEmpty(textoError) Then Return textoError

        'No debemos tener teclas en las mismas coordenadas de pagina y fila
        If dtTeclas.FindByPaginaColumnaFila(pag, col, fil) IsNot Nothing Then
            ' A key stored at exactly this position is refused with the same message as an
            ' overlap.
            Return Traducs.Traducs.Traduc(3486)
        End If

        'Guardamos la tecla en el datatable
        AnyadirEstructuraAlDatatable(EstructuraParaPoner)

        'Reservamos el rectángulo ocupado por la tecla
        Dim rect As New Rectangle(EstructuraParaPoner.Columna, EstructuraParaPoner.Fila, EstructuraParaPoner.TamanyoW, EstructuraParaPoner.TamanyoH)
        ' The cells are reserved at once, so a second AnyadirTecla before the next paint sees them
        ' as taken.
        If mPagina = EstructuraParaPoner.Pagina Then RectangulosOkupadosPorTeclas.Add(IndiceEnContenedor(fil, col), rect)

        'Ponemos la tecla en su lugar si se ha puesto
        If mPagina = EstructuraParaPoner.Pagina Then RedibujarControl(False, True)
        ' An empty string means success; any other value is the translated error text.
        Return ""
    End Function


    'EliminarTecla: Elimina una tecla de una posición determinada.
    Public Sub EliminarTecla(ByVal pag As Integer, ByVal fil As Integer, ByVal col As Integer)

        Dim dr As DsBotonera.BotoneraRow
        ' Pagina, Fila and Columna identify a row, so at most one row matches and the loop stops
        ' after it.
        Dim rows() As DataRow = dtTeclas.Select(String.Format("Pagina = {0} AND Fila = {1} AND Columna = {2}", pag, fil, col))
        For i As Integer = 0 To rows.Length - 1
            dr = CType(rows(i), DsBotonera.BotoneraRow)

            'Eliminamos la tecla de lo rectangulos ocupados
            If mPagina = pag Then RectangulosOkupadosPorTeclas.Remove(IndiceEnContenedor(fil, col))

            'Eliminamos la fila del datatable
            dtTeclas.RemoveBotoneraRow(dr)

            'Si esta en la página actual, la ponemos
            If mPagina <> pag Then Exit For

            'Redibujamos el control con la nueva página
            RedibujarControl(False, True)
            Exit For

        Next
    End Sub

    Public Sub EliminarTecla(ByVal TeclaParaBorrar As zLaTecla)
        EliminarTecla(TeclaParaBorrar.Pagina, TeclaParaBorrar.Fila, TeclaParaBorrar.Columna)
    End Sub

    Public Sub EliminarTecla(ByVal FuncionParaBorrar As ModTiposTpv.FuncionesTpv)
        Dim rowsBorrados As New List(Of Integer)
        Dim dr As DsBotonera.BotoneraRow
        Dim rowsModificados As Boolean = False

        ' Select returns an array, so removing rows inside the loop does not disturb the
        ' iteration. Keys are matched on every page.
        For Each row As DataRow In dtTeclas.Select(String.Format("Funcion = {0}", CInt(FuncionParaBorrar)))
            dr = row

            'Eliminamos la tecla de lo rectangulos ocupados
            If mPagina = dr.Pagina Then RectangulosOkupadosPorTeclas.Remove(IndiceEnContenedor(dr.Fila, dr.Columna))

            'Indicamos que la página actual está modificada
            If Not rowsModificados AndAlso mPagina = dr.Pagina Then rowsModificados = True

            'Eliminamos la fila del datatable
            dtTeclas.RemoveBotoneraRow(dr)
        Next

        'Redibujamos el control con la nueva página
        If rowsModificados Then RedibujarControl(False, True)
    End Sub


    ' EliminarTeclas: Elimina todas las teclas del datatable, crea uno nuevo y lo enlaza
    Public Sub EliminarTeclas()
        SuspendLayout()
        ' The page is rebuilt now and again on the next paint. The page count stays as it is until
        ' the next layout recalculation.
        dtTeclas = New DsBotonera.BotoneraDataTable()
        RedibujarControl(False, True)
        PonerPagina(0)
        ResumeLayout()
    End Sub


    'QuitarControlesTeclas: Quita los contoles de las teclas del contenedor y libera la memoria
    Private Sub QuitarControlesTeclas()

        'Iteramos sobre cada control y los liberamos. Recordad responder a los eventos
        Dim n% = Me.Controls.Count - 1
        ' Walks backwards because RemoveAt shifts later indices down. Every child is cast to
        ' zLaTecla, so any other kind of child control makes this throw InvalidCastException. The
        ' handler is removed before disposal so the key keeps no delegate into this control.
        Do While n >= 0
            Dim ctl As zLaTecla = CType(Me.Controls(n), zLaTecla)
            RemoveHandler ctl.MouseDown, AddressOf TeclaMouseDown
            Me.Controls.RemoveAt(n)
            ctl.Dispose()
            n -= 1
        Loop

        'Eliminamos los rectangulos reservados
        RectangulosOkupadosPorTeclas = New Generic.Dictionary(Of Integer, Rectangle)
    End Sub


    'HuecoLibreParaTecla: Está función comprueba que en una fila y columna determinados
    'no hay ninguna tecla.
    Private Function HuecoLibreParaTecla(ByVal fil%, ByVal col%) As Boolean

        'Creamos un rectangulo de la casilla que queremos verificar
        Dim rect As New Rectangle(col, fil, 1, 1)
        ' The probe cell and the reservations are in grid units. Example: a key at columna 0, fila
        ' 0 with TamanyoW 2 reserves Rectangle(0, 0, 2, 1). That intersects the probe Rectangle(1,
        ' 0, 1, 1), so the cell at fila 0, columna 1 is reported as taken.
        For Each recOcupado As Rectangle In RectangulosOkupadosPorTeclas.Values
            'Si el hueco esta ocupado por una tecla no se puede poner y lo anunciamos
            If recOcupado.IntersectsWith(rect) Then Return False
        Next

        Return True
    End Function


    'EspacioSuficienteParaTecla Comprueba si hay espacio disponible para colocar una tecla
    '  completa (con su rectángulo)
    Private Function EspacioSuficienteParaTecla(ByVal st As zModTiposTPV.EstructuraTecla) As String

        'Creamos un rectangulo donde quepa la tecla que queremost
        Dim rect As New Rectangle(st.Columna, st.Fila, st.TamanyoW, st.TamanyoH)

        'Comprobamos si cabe dentro del contendio
        If Not New Rectangle(0, 0, mColumnas, Nfilas).Contains(rect) Then
            ' The key must lie inside the grid of the last layout, mColumnas by Nfilas, so this
            ' depends on the control height at that time. Example: with 4 columns, a key at
            ' columna 3 with TamanyoW 2 ends at 5 and is rejected.
            Return Traducs.Traducs.Traduc(3485)
        End If

        'Si cabe dentro ahora comprobamos que no se pise con el resto de teclas
        If st.Pagina <> mPagina Then
            For Each row As DataRow In dtTeclas.Select(String.Format("Pagina = {0}", st.Pagina))
                Dim dr As DsBotonera.BotoneraRow = CType(row, DsBotonera.BotoneraRow)
                If dr.TamanyoW > 0 AndAlso dr.TamanyoH > 0 AndAlso New Rectangle(dr.Columna, dr.Fila, dr.TamanyoW, dr.TamanyoH).IntersectsWith(rect) Then Return Traducs.Traducs.Traduc(3486)
            Next
            Return ""
        End If
        For Each recOcupado As Rectangle In RectangulosOkupadosPorTeclas.Values
            ' For the page on screen, overlap is checked against RectangulosOkupadosPorTeclas. That holds the cells
            ' PonerPagina reserved for the page on screen, plus whatever AnyadirTecla has reserved
            ' since.
            If recOcupado.IntersectsWith(rect) Then Return Traducs.Traducs.Traduc(3486)
        Next

        Return ""
    End Function


    'Pasamos las propiedades de la intermitencia global a las teclas (propiedad global)
    Public Sub CambiarIntermitenteTecla(ByVal Funcion As zModTiposTPV.FuncionesTecla, ByVal Activar As Boolean)

        Dim BotoneraRow As DsBotonera.BotoneraRow
        Dim rowsModificados As Boolean = False
        ' The FuncionesTecla value is matched against the Funcion column by its integer value.
        For Each row As DataRow In dtTeclas.Select(String.Format("Funcion = {0}", CInt(Funcion)))
            BotoneraRow = CType(row, DsBotonera.BotoneraRow)

            'Actualizamos el valor del paralelo del estado
            BotoneraRow.Intermitente = Activar

            'Si no lo hemos hecho ya, miramos si estamos en la página modificada 
            'para decir que hay que repintarla
            If Not rowsModificados AndAlso mPagina = BotoneraRow.Pagina Then rowsModificados = True
        Next

        'Redibujamos el control con la nueva página
        If rowsModificados Then RedibujarControl(False, True)
    End Sub


    'Pasamos las propiedades del ancho de un botón a los botones dobles (propiedad global)
    Public Sub CambiarAnchoTecla(ByVal pag%, ByVal fil As Integer, ByVal col As Integer, ByVal columns As Integer)

        'Si no hay cambios salimos
        If columns <= 0 Then Exit Sub

        ' Only the stored width changes; the cell reservations follow when the page is rebuilt.
        ' Zero or negative widths are ignored.
        Dim BotoneraRow As DsBotonera.BotoneraRow

        Dim rows() As DataRow = dtTeclas.Select(String.Format("Pagina = {0} AND Fila = {1} AND Columna = {2}", pag, fil, col))
        For i As Integer = 0 To rows.Length - 1
            BotoneraRow = CType(rows(i), DsBotonera.BotoneraRow)

            'Aseguramos que el valor es distinto
            If BotoneraRow.TamanyoW = columns Then Exit For

            'Guardamos los datos
            BotoneraRow.TamanyoW = columns

            'Si no estamos en la página de la tecla no hay que hacer nada más
            If pag <> mPagina Then Exit For

            'Redibujamos el control con la nueva página
            RedibujarControl(False, True)
            Exit For

        Next
    End Sub

    'Pasamos las propiedades del alto de la tecla
    Public Sub CambiarAltoTecla(ByVal pag%, ByVal fil As Integer, ByVal col As Integer, ByVal fils As Integer)
        'Si no hay cambios salimos
        If fils <= 0 Then Exit Sub

        Dim BotoneraRow As DsBotonera.BotoneraRow

        Dim rows() As DataRow = dtTeclas.Select(String.Format("Pagina = {0} AND Fila = {1} AND Columna = {2}", pag, fil, col))
        For i As Integer = 0 To rows.Length - 1
            BotoneraRow = CType(rows(i), DsBotonera.BotoneraRow)

            'Aseguramos que el valos es distinto
            If BotoneraRow.TamanyoH = fils Then Exit For

            'Actualizamos los datos
            BotoneraRow.TamanyoH = fils

            'Redibujamos el control con la nueva página si lo necesitamos
            If pag <> mPagina Then Exit For

            RedibujarControl(False, True)
            Exit For
        Next
    End Sub

    'Pasamos las propiedades de cambio de color
    Public Sub CambiarColorTecla(ByVal pag%, ByVal fil As Integer, ByVal col As Integer, ByVal colr As Color)

        ' Colours are compared and stored as ARGB integers.
        Dim BotoneraRow As DsBotonera.BotoneraRow

        Dim rows() As DataRow = dtTeclas.Select(String.Format("Pagina = {0} AND Fila = {1} AND Columna = {2}", pag, fil, col))
        For i As Integer = 0 To rows.Length - 1
            BotoneraRow = CType(rows(i), DsBotonera.BotoneraRow)

            'Aseguramos que el valor es distinto
            If BotoneraRow.ColorFiltro = colr.ToArgb Then Exit For

            'Guardamos los datos
            BotoneraRow.ColorFiltro = colr.ToArgb

            'Si no estamos en la página de la tecla no hay que hacer nada más
            If pag <> mPagina Then Exit For

            'Redibujamos el control con la nueva página
            RedibujarControl(False, True)
            Exit For

        Next
    End Sub


    'Pasamos las propiedades de modificación de una tecla (propiedad global)
    'Devuelve TRUE si se ha encontrado y modificado la tecla o FALSE si no se ha encontrado
    Public Function CambiarTextoTecla(ByVal Funcion As zModTiposTPV.FuncionesTecla, ByVal Texto1 As String, ByVal Texto2 As String) As Boolean

        ' True if at least one key has this function, even when its texts did not change.
        Dim EncontroTecla As Boolean = False

        Dim BotoneraRow As DsBotonera.BotoneraRow
        Dim rowsModificados As Boolean = False
        For Each row As DataRow In dtTeclas.Select(String.Format("Funcion = {0}", CInt(Funcion)))
            BotoneraRow = CType(row, DsBotonera.BotoneraRow)

            'Actualizamos los datos
            BotoneraRow.Texto1 = Texto1
            BotoneraRow.Texto2 = Texto2
            'lo ponemos en TRUE porque como vemos que la funcion existe en los datos, la hemos modificado
            'aunque el texto que le pases sea el mismo
            EncontroTecla = True

            'Si no lo hemos hecho ya, miramos si estamos en la página modificada 
            'para decir que hay que repintarla
            If Not rowsModificados AndAlso mPagina = BotoneraRow.Pagina Then rowsModificados = True
        Next

        'Redibujamos el control con la nueva página
        If rowsModificados Then RedibujarControl(False, True)

        Return EncontroTecla
    End Function


    'Deshabilitamos la tecla y la actualizamos en el dt (propiedad global)
    Public Sub CambiarTeclaEnabled(ByVal Funcion As zModTiposTPV.FuncionesTecla, ByVal Habilitar As Boolean)
        Dim rowsModificados As Boolean = False
        Dim BotoneraRow As DsBotonera.BotoneraRow
        For Each row As DataRow In dtTeclas.Select(String.Format("Funcion = {0}", CInt(Funcion)))
            BotoneraRow = CType(row, DsBotonera.BotoneraRow)

            'Actualizamos el valor del paralelo del estado
            BotoneraRow.Disabled = Not Habilitar

            'Si no lo hemos hecho ya, miramos si estamos en la página modificada 
            'para decir que hay que repintarla
            If Not rowsModificados AndAlso mPagina = BotoneraRow.Pagina Then rowsModificados = True
        Next

        'Redibujamos el control con la nueva página
        If rowsModificados Then RedibujarControl(False, True)
    End Sub


    'Bloquear/Desbloquear las funciones
    Public Sub AplicarDesactivacionTeclas(ByVal FuncionesADesactivar As List(Of ModTiposTpv.FuncionesTpv), ByVal teclasProgramadasADesactivar As List(Of Decimal))
        Dim rowsModificados As Boolean = False

        Dim BotoneraRow As DsBotonera.BotoneraRow
        For Each row As DataRow In dtTeclas.Select
            BotoneraRow = CType(row, DsBotonera.BotoneraRow)

            'Actualizamos el valor del paralelo del estado
            If BotoneraRow.Funcion = ModTiposTpv.FuncionesTpv.TpvTeclaProgramada Then
                ' Every row is rewritten, so keys not in the lists are enabled again, and neither
                ' list may be Nothing. Programmed keys are matched by CodTeclaProgramada, all
                ' other keys by function.
                BotoneraRow.Disabled = teclasProgramadasADesactivar.Contains(BotoneraRow.CodTeclaProgramada)
            Else
                BotoneraRow.Disabled = FuncionesADesactivar.Contains(BotoneraRow.Funcion)
            End If

            'Si no lo hemos hecho ya, miramos si estamos en la página modificada 
            'para decir que hay que repintarla
            If Not rowsModificados AndAlso mPagina = BotoneraRow.Pagina Then rowsModificados = True
        Next

        'Redibujamos el control con la nueva página
        If rowsModificados Then RedibujarControl(False, True)
    End Sub


    'RealizarFuncionTecla: lanza el evento de la tecla y realiza las funciones de paginación
    Private Sub RealizarFuncionTecla(ByVal Funcion As ModTiposTpv.FuncionesTpv, ByVal CodTeclaProgramada As Decimal)

        Dim Cancel As Boolean = False
        ' A handler sets Cancel to True to stop the built-in paging below.
        RaiseEvent ClickTecla(Funcion, CodTeclaProgramada, Cancel)

        If Not Cancel Then
            'Implementamos las funciones que necesitemos ciertas (o todas)
            Select Case Funcion
                Case ModTiposTpv.FuncionesTpv.SiguienteHor
                    PaginaAdelante()
                Case ModTiposTpv.FuncionesTpv.AnteriorHor
                    PaginaAtras()
            End Select
        End If
    End Sub


    'Recepcionan el mouse down de cualquier zlatecla
    Private Sub TeclaMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Press and click are handled the same; the mouse arguments are not used.
        TeclaClick(sender, Nothing)
    End Sub

    Private Sub TeclaClick(ByVal sender As Object, ByVal e As EventArgs)

        Dim tecla As zLaTecla = CType(sender, zLaTecla)

        If Not mModoEdicion Then
            'Realizamos la función de tecla
            RealizarFuncionTecla(tecla.Funcion, tecla.CodTeclaProgramada)
        Else
            'En modo edición devolvemos la estructura de la tecla pulsada
            'Vemos si la tecla tiene codigo de funcion

            Dim EstructuraSaliente As New zModTiposTPV.EstructuraTecla()

            ' Real keys are found again in the datatable through their position. Empty keys (-1)
            ' report only page, row and column. If no row matches, the freshly created structure
            ' is raised unchanged.
            If tecla.IndiceEnContenedor > -1 Then
                Dim dr As DsBotonera.BotoneraRow
                For Each row As DataRow In dtTeclas.Select(String.Format("Pagina= {0} AND Fila = {1} AND Columna = {2}", tecla.Pagina, FilaDelIndiceEnContenedor(tecla.IndiceEnContenedor), ColumnaDelIndiceEnContenedor(tecla.IndiceEnContenedor)))
                    dr = CType(row, DsBotonera.BotoneraRow)
                    EstructuraSaliente = EstructuraDeDatarow(dr)
                    Exit For
                Next
            Else
                EstructuraSaliente.TipoElemento = zModTiposTPV.ElementosBotonera.TeclaVacia
                EstructuraSaliente.Pagina = tecla.Pagina
                EstructuraSaliente.Fila = tecla.Fila
                EstructuraSaliente.Columna = tecla.Columna
            End If

            'Lanzamos el evento global del click en el editor
            RaiseEvent ClickTeclaEditor(tecla, EstructuraSaliente)

        End If
    End Sub

    ''' <summary>
    ''' Devuelve el texto acorde al UtilidadesEspecialesTpv pasado por parámetro
    ''' </summary>
    ''' <param name="FuncionEspecial"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TextoDeFuncionEspecial(ByVal FuncionEspecial As ModTiposTpv.UtilidadesEspecialesTpv) As String
        ' Returns "" for Ninguna and for any value not listed.
        Select Case FuncionEspecial
            Case ModTiposTpv.UtilidadesEspecialesTpv.Garnotra
                Return "GARNOTRA"
            Case ModTiposTpv.UtilidadesEspecialesTpv.DevoluIVA
                Return "DEVOLUIVA"
            Case ModTiposTpv.UtilidadesEspecialesTpv.TarjetaClassicCliente
                Return "CLASSICCL"
            Case ModTiposTpv.UtilidadesEspecialesTpv.TarjetaClassicVip
                Return "CLASSICVIP"
            Case ModTiposTpv.UtilidadesEspecialesTpv.ListadosEspeciales
                Return "LISTADOS"
            Case ModTiposTpv.UtilidadesEspecialesTpv.EnvioComuTaC
                Return "COMUTAC"
            Case ModTiposTpv.UtilidadesEspecialesTpv.SuTurnoMasUno
                Return "SUTURNO1"

            Case ModTiposTpv.UtilidadesEspecialesTpv.StockEditarAlbaranes
                Return "STOCK1"
            Case ModTiposTpv.UtilidadesEspecialesTpv.StockEditarComprobacionStock
                Return "STOCK2"

            Case ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcDesbloquear
                Return "DESBLOQUEARBALANZA"
            Case ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcOcultarMostrar
                Return "VERBALANZA"
            Case ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcOcultar
                Return "OCULTARBALANZA"
            Case ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcMostrar
                Return "MOSTRARBALANZA"
            Case ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcUtils
                Return "UTILBALANZA"
            Case ModTiposTpv.UtilidadesEspecialesTpv.MostrarTotalDocumento
                Return "MOSTRARTOTAL"
            Case ModTiposTpv.UtilidadesEspecialesTpv.CambiarPerfil
                Return "CAMBIARPERFIL"
            Case ModTiposTpv.UtilidadesEspecialesTpv.BubbleCerdanya
                Return "BUBBLE"
            Case Else
                Return ""
        End Select
    End Function

    Public Shared Function FuncionEspecialDeTexto(ByVal Texto As String, ByRef FuncionEspecial As ModTiposTpv.UtilidadesEspecialesTpv) As Boolean
        Dim sText$

        sText = Texto.Trim.ToUpper

        ' Matching ignores case and surrounding spaces, and a Nothing Texto throws
        ' NullReferenceException. CREDITOCLIENTES and TRANSPAGO are accepted here, but
        ' TextoDeFuncionEspecial returns "" for them.
        Select Case sText
            Case "GARNOTRA"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Garnotra
                Return True
            Case "DEVOLUIVA"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.DevoluIVA
                Return True

            Case "CLASSICCL"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.TarjetaClassicCliente
                Return True

            Case "CLASSICVIP"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.TarjetaClassicVip
                Return True

            Case "LISTADOS"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.ListadosEspeciales
                Return True

            Case "COMUTAC"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.EnvioComuTaC
                Return True

            Case "SUTURNO1"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.SuTurnoMasUno
                Return True

            Case "STOCK1"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.StockEditarAlbaranes
                Return True
            Case "STOCK2"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.StockEditarComprobacionStock
                Return True

            Case "DESBLOQUEARBALANZA"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcDesbloquear
                Return True
            Case "VERBALANZA"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcOcultarMostrar
                Return True
            Case "OCULTARBALANZA"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcOcultar
                Return True
            Case "MOSTRARBALANZA"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcMostrar
                Return True
            Case "UTILBALANZA"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.BalanzaPcUtils
                Return True
            Case "MOSTRARTOTAL"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.MostrarTotalDocumento
                Return True
            Case "CAMBIARPERFIL"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.CambiarPerfil
                Return True

            Case "CREDITOCLIENTES"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.MostrarCreditoClientes
                Return True

            Case "TRANSPAGO"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.TransferenciaPagoMasivo
                Return True

            Case "BUBBLE"
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.BubbleCerdanya
                Return True

            Case Else
                'No identificada
                FuncionEspecial = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
                Return False

        End Select
    End Function

    Public Shared Function FuncionEspecialDeTexto(ByVal Texto As String) As ModTiposTpv.UtilidadesEspecialesTpv
        Dim FuncionEspecial As ModTiposTpv.UtilidadesEspecialesTpv = ModTiposTpv.UtilidadesEspecialesTpv.Ninguna

        ' Unknown texts give Ninguna.
        If FuncionEspecialDeTexto(Texto, FuncionEspecial) Then Return FuncionEspecial
        Return ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
    End Function

    Public Function DameEstructuraTeclaPorPosicion(ByVal pag%, ByVal fil As Integer, ByVal col As Integer) As zModTiposTPV.EstructuraTecla

        Dim dr As DsBotonera.BotoneraRow
        For Each row As DataRow In dtTeclas.Select(String.Format("Pagina = {0} AND Fila = {1} AND Columna = {2}", pag, fil, col))
            dr = CType(row, DsBotonera.BotoneraRow)
            ' Returns the first match, or Nothing when no key is at that position.
            Return EstructuraDeDatarow(dr)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Comprueba si en la botonera ya existe la tecla proporcionada.
    ''' </summary>
    ''' <param name="Funcion">ModTiposTpv.FuncionesTpv Funcion a comprobar</param>
    ''' <returns>True/False si existe o no la tecla</returns>
    ''' <remarks></remarks>
    Public Function ContieneLaTecla(ByVal Funcion As ModTiposTpv.FuncionesTpv) As Boolean
        ' True for a match on any page.
        For Each row As DataRow In dtTeclas.Select(String.Format("Funcion = {0}", CInt(Funcion)))
            Dim dr As DsBotonera.BotoneraRow = CType(row, DsBotonera.BotoneraRow)
            'Si hay tecla natural o programada hay salimos
            Return True
        Next
        Return False
    End Function


    'Funciones Privadas
    Private Function EstructuraDeDatarow(ByVal dr As DsBotonera.BotoneraRow) As zModTiposTPV.EstructuraTecla
        Return New zModTiposTPV.EstructuraTecla() With {.TipoElemento = zModTiposTPV.ElementosBotonera.Tecla, _
                                                        .Pagina = dr.Pagina, _
                                                        .Fila = dr.Fila, _
                                                        .Columna = dr.Columna, _
                                                        .TamanyoH = dr.TamanyoH, _
                                                        .TamanyoW = dr.TamanyoW, _
                                                        .Funcion = CType(dr.Funcion, ModTiposTpv.FuncionesTpv), _
                                                        .Color = Color.FromArgb(dr.ColorFiltro), _
                                                        .Texto = dr.Texto1, _
                                                        .Texto2 = dr.Texto2, _
                                                        .Disabled = dr.Disabled, _
                                                        .Intermitente = dr.Intermitente, _
                                                        .codTeclaProgramada = dr.CodTeclaProgramada}
    End Function

    Private Sub AnyadirEstructuraAlDatatable(ByVal st As zModTiposTPV.EstructuraTecla)
        ' Any exception from AddBotoneraRow is swallowed. A second row for an existing
        ' Pagina/Fila/Columna is dropped and the first one is kept.
        Try

            dtTeclas.AddBotoneraRow(st.Pagina, st.Fila, st.Columna, st.TamanyoH, st.TamanyoW, st.Funcion, st.Color.ToArgb, st.Texto, st.Texto2, st.Disabled, st.Intermitente, st.codTeclaProgramada)
        Catch ex As Exception
            'Ya existe la entrada, nada que añadir
        End Try
    End Sub

    ''' <summary>
    ''' Packs a grid cell into one key as columna * 100 + fila. Example: fila 3, columna 2 gives
    ''' 203. The round trip through FilaDelIndiceEnContenedor and ColumnaDelIndiceEnContenedor holds
    ''' only while fila stays between 0 and 99. Fila 100 in columna 0 gives the same 100 as fila 0
    ''' in columna 1.
    ''' </summary>
    Private Function IndiceEnContenedor(ByVal fil As Integer, ByVal col As Integer) As Integer
        'Siempre pueden existir menos de 100 teclas por columna
        Return col * 100 + fil
    End Function

    ''' <summary>
    ''' Row part of IndiceEnContenedor: 203 Mod 100 = 3.
    ''' </summary>
    Private Function FilaDelIndiceEnContenedor(ByVal index As Integer) As Integer
        'Siempre pueden existir menos de 100 teclas por columna
        Return index Mod 100
    End Function

    ''' <summary>
    ''' Column part of IndiceEnContenedor, by integer division: 203 \ 100 = 2.
    ''' </summary>
    Private Function ColumnaDelIndiceEnContenedor(ByVal index As Integer) As Integer
        'Siempre pueden existir menos de 100 teclas por columna
        Return index \ 100
    End Function


#End Region

#Region "MÉTODOS PÚBLICOS (PAGINAS)"

    Public Sub PaginaAdelante()
        Dim pag% = mPagina + 1
        ' Paging wraps, so going forward from the last page goes to page 0.
        If pag >= mPaginas Then pag = 0
        PonerPagina(pag)
    End Sub

    Public Sub PaginaAtras()
        Dim pag% = mPagina - 1
        ' Going back from page 0 goes to the last page.
        If pag < 0 Then pag = mPaginas - 1
        PonerPagina(pag)
    End Sub

    Public Sub PaginaInicio()
        ' When already on the first page, the keys are not rebuilt.
        If mPagina = 0 Then Exit Sub
        PonerPagina(0)
    End Sub

    Public Sub PaginaFin()
        If mPagina = mPaginas - 1 Then Exit Sub
        PonerPagina(mPaginas - 1)
    End Sub


#End Region

#Region "ARREGLOS DE PAGINAS"

    'AnyadirPagina: Crea una nueva pagina al final de las teclas. Así las teclas no se mueven ni de página ni de sitio
    Public Sub AnyadirPagina()
        ' Only the count changes; no key moves. The next layout recalculation trims trailing empty
        ' pages again.
        mPaginas += 1
    End Sub

    'InsertarPagina: Inserta una nueva pagina, en el hueco que hemos dejado libre al borrar una...
    Public Sub InsertarPagina()
        mPaginas += 1
        Dim BotoneraRow As DsBotonera.BotoneraRow
        ' Pages are walked from the highest down. Every key from the current page upward moves one
        ' page up, leaving the current page empty. The walk stops at the first key below mPagina.
        ' Example: on page 2 with keys on pages 1, 2 and 3, keys on 3 move to 4 and keys on 2 move
        ' to 3. On page 0 every key moves.
        For Each row As DataRow In dtTeclas.Select("", "Pagina DESC")
            BotoneraRow = CType(row, DsBotonera.BotoneraRow)

            'Recorremos hacia atras, si hemos llegado a la página que modificamos, salimos
            If BotoneraRow.Pagina < mPagina Then Exit For

            'Movemos la siguiente página
            BotoneraRow.Pagina += 1
        Next
        RedibujarControl(False, True)
    End Sub


    'PaginaConTeclas: Devuelve si en el array de teclas hay alguna tecla en la página actual
    Public Function PaginaConTeclas() As Boolean
        Return dtTeclas.Select(String.Format("Pagina = {0}", mPagina)).Length > 0
    End Function


    'EliminarPagina: Borra todas las teclas de esa página y mueve las siguientes hacia atras. Actualiza a la vez el
    'número de páginas que hay. Devuelve las teclas borradas
    Public Function EliminarPaginaActual() As zModTiposTPV.EstructuraTecla()

        ' Stays Nothing when the deleted page had no keys.
        Dim Teclas() As zModTiposTPV.EstructuraTecla = Nothing
        'Borramos la pagina actual
        If mPaginas = 1 Then
            ' On the last remaining page, its keys are returned and all keys are cleared; the
            ' count stays at 1.
            Teclas = Me.Teclas
            EliminarTeclas()
        Else
            Dim BotoneraRow As DsBotonera.BotoneraRow
            ' Keys on the current page are collected and removed, and keys on later pages move
            ' down one. If the current page was the last, mPagina points past the end until
            ' PonerPagina clamps it on the next paint.
            For Each row As DataRow In dtTeclas.Select(String.Format("Pagina >= {0}", mPagina), "Pagina ASC")
                BotoneraRow = CType(row, DsBotonera.BotoneraRow)

                Select Case BotoneraRow.Pagina
                    Case Is < mPagina
                        'Caso de no coincidir no tocamos nada

                    Case mPagina
                        'Borramos las teclas que no queremos
                        'Guardamos la página borrada si se solicita
                        If Teclas Is Nothing OrElse Teclas.Length = 0 Then
                            ReDim Teclas(0)
                        Else
                            ' Using Length + 0 as the upper bound grows the array by one: length 1
                            ' becomes length 2.
                            ReDim Preserve Teclas(Teclas.Length + 0)
                        End If
                        Teclas(Teclas.Length - 1) = EstructuraDeDatarow(BotoneraRow)
                        ' Select returned an array, so removing and renumbering rows does not
                        ' affect the loop.
                        dtTeclas.RemoveBotoneraRow(BotoneraRow)

                    Case Is > mPagina
                        'Reasignamos las siguientes
                        BotoneraRow.Pagina -= 1

                End Select
            Next

            'Eliminamos una página
            mPaginas -= 1
        End If

        'Redibujamos el control
        RedibujarControl(False, True)

        Return Teclas

    End Function


    Public Sub RepintarPaginaActual()
        'Este método arregla un bug cuando se borra una tecla mayor que el máximo número de disponibles por botonera, al hacer pagina adelante de Nuevo, manten el mínimo de Columnas y filas originales y en la zona diuponible del TPV no se pinta nada
        RedibujarControl(True, False)
    End Sub

    'CalcularPaginas: Calcurlas el número de páginas y ajusta el valor de las páginas del control en función de las teclas
    '   que tiene en el datatable.
    Private Sub CalcularPaginas()

        ' The page count is rebuilt from the data as the highest Pagina plus one, never below 1.
        ' Example: keys on pages 0 and 3 give 4 pages. This runs on every appearance
        ' recalculation, so trailing empty pages added through Paginas or AnyadirPagina are
        ' dropped at that point.
        mPaginas = 1

        'Buscamos la última que tenga algún tipo de tecla
        Dim BotoneraRow As DsBotonera.BotoneraRow
        ' Rows come sorted by Pagina descending, so the first row already holds the highest page.
        For Each row As DataRow In dtTeclas.Select("", "Pagina DESC")
            BotoneraRow = CType(row, DsBotonera.BotoneraRow)
            mPaginas = Math.Max(mPaginas, BotoneraRow.Pagina + 1)
            Exit For
        Next

        'Si no hay ninguna marcada ponemos al menos una página si no tenemos
        If mPaginas < 1 Then mPaginas = 1
    End Sub
#End Region

#Region "ELIMINAR TECLAS"

    Private disposedValue As Boolean = False

    ''' <summary>
    ''' Called once from Dispose, guarded by disposedValue. Any exception while releasing is
    ''' swallowed.
    ''' </summary>
    Private Sub zLiberarRecursos()

        Try
            '*** Quitamos los controles de las teclas del contenedor ***
            QuitarControlesTeclas()

            'Borramos la estructura de datos con las teclas
            If dtTeclas IsNot Nothing Then
                dtTeclas.Clear()
                dtTeclas = Nothing
            End If

            If ImgLogo IsNot Nothing Then ImgLogo.Dispose()

        Catch ex As Exception
        End Try

    End Sub

#End Region


End Class
