Imports System.ComponentModel

<Serializable, DefaultProperty("PluWidth"), DefaultEvent("ClickPlu")> _
Partial Public Class zContenedorPLUs
    'Si el código del botón es uno de estos se cambia de página
    Const CodigoPluAvPag As String = "<NEXT>"
    Const CodigoPluRePag As String = "<PREV>"

#Region "Constructores"
    Public Sub New()
        MyBase.New()

        'Llamada necesaria para el Diseñador de Componentes
        InitializeComponent()

        'Inicializar o añadir el código de inicialización después de la llamada a InitializeComponent
        'El contenedor se dibuja a mano por lo que el estilo DoubleBuffer debería mejorar la visualización
        'Hay que indicar que utilizamos el Buffer (Sino el estilo DoubleBuffer queda inutil
        'Pero para que no se borre el fondo o se dibuje 2 veces el control
        '(Algún control del framework 2.0 lo hace Si se utiliza el estilo DoubleBuffer)
        'También ponemos el estilo selectable a false para que no se lleve el foco
        Me.SetStyle(ControlStyles.Opaque, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.Selectable, False)


        mImgPluWidth = 54
        mImgPluHeight = 54

        mPlusConSubtitulo = False

        mSepMinHor = 5
        mSepMinVer = 5
        mMargenHor = 10
        mMargenVer = 10

        mMultipagina = False
        mPagina = 0

        ' mPLUs must exist before anything calls GetLength on it.
        Me.ResetPLUs()

        mBorderColor = Color.Black
        mBorderRadius = 0
        mBorderSize = 1
        mBorderStyle = BorderStyle.FixedSingle

        mBackColorInt = Color.FromArgb(192, 192, 0)

        mPluColorDegradado = False
        mPluColorBorde = Color.Black
        mPluColorSubtitulo = Color.Black
        mPluTamanyoBorde = 1

    End Sub
    Public Sub New(ByVal PLUs() As ModTiposTpv.EstructuraPLU)
        Me.New()
        ' Sets the field directly, so AsignarArray, the page count and the image size from the
        ' entries do not run.
        mPLUs = PLUs
    End Sub
#End Region
#Region "Declaraciones generales"
    Private Nhor As Integer 'Número de elementos que caben en horizontal
    Private Nver As Integer 'Número de elementos que caben en vertical
    Private NPaginas As Integer = 1 'Número de páginas necesario para los elementos del contenedor
    'Posición de los PLUs con la configuración de borde y márgenes actuales
    'Se utiliza para poder desplazar rápidamente a otra página
    Private PosicionPLUs(0, 0) As zModTiposTPV.Posicion
    'Se utiliza para dibujar la selección
    Private mPosicionPluSeleccionado As Point
    'Indica si hay que recalcular las posiciones de los PLUs
    'Cada vez que se modifique varias propiedades que alteren
    'la apariencia hay que ponerlo a True para que en el Paint
    'se recalculen las posiciones.
    Private mRecalcularApariencia As Boolean
    Private mDibujarPagina As Boolean
    Private mPaginaOld As Integer = -1
#End Region
#Region "Eventos"
    <Category("Mireto"), Description("Tiene lugar cuando se hace clic en un PLU (zPLU) del contenedor.")> _
    Public Event ClickPlu(ByVal PLU As zPLU, ByVal e As System.EventArgs)
    <Category("Mireto"), Description("Tiene lugar cuando se hace clic en una tecla (zLaTecla) del contenedor.")> _
    Public Event ClickTecla(ByVal Tecla As zLaTecla, ByVal e As System.EventArgs)
#End Region
#Region "Propiedades valores de los PLUs"
    ''' <summary>Ancho de las imágenes del contenedor</summary>
    <Category("Mireto"), Description("Ancho de los elementos contenidos en el Contenedor.")> _
    Public Property ImagenPluWidth() As Integer
        Get
            Return mImgPluWidth
        End Get
        Set(ByVal value As Integer)
            If value <= 0 Then Throw New ArgumentOutOfRangeException("ImagenPluWidth", _
                "El tamaño de la imagen debe ser mayor que cero")
            If value <> mImgPluWidth Then
                mImgPluWidth = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mImgPluWidth As Integer

    ''' <summary>Alto de las imágenes del contenedor</summary>
    <Category("Mireto"), Description("Ancho de los elementos contenidos en el Contenedor.")> _
    Public Property ImagenPluHeight() As Integer
        Get
            Return mImgPluHeight
        End Get
        Set(ByVal value As Integer)
            If value <= 0 Then Throw New ArgumentOutOfRangeException("ImagenPluHeight", _
                "El tamaño de la imagen debe ser mayor que cero")
            If value <> mImgPluHeight Then
                mImgPluHeight = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mImgPluHeight As Integer

    ''' <summary>Indica si los elementos tendrán subtítulo debajo de la imagen</summary>
    <Category("Mireto"), Description("Devuelve o establece si los elementos del contenedor tendrán subtítulo debajo de la imagen.")> _
    Public Property PlusConSubtitulo() As Boolean
        Get
            Return mPlusConSubtitulo
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mPlusConSubtitulo Then
                mPlusConSubtitulo = Value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mPlusConSubtitulo As Boolean
#End Region
#Region "Propiedades valores de la distribución "
    ''' <summary>Separación mínima entre las celdas en horizontal</summary>
    <Category("Mireto"), Description("Separación horizontal mínima entre los elementos del Contenedor.")> _
    Public Property SeparacionMinimaHor() As Integer
        Get
            Return mSepMinHor
        End Get
        Set(ByVal value As Integer)
            If value < 0 Then Throw New ArgumentOutOfRangeException("SeparacionMinimaHor", _
                "La separación entre elementos no puede ser negativa")
            If value <> mSepMinHor Then
                mSepMinHor = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mSepMinHor As Integer

    ''' <summary>Separación mínima entre las celdas en vertical</summary>
    <Category("Mireto"), Description("Separación vertical mínima entre los elementos del Contenedor.")> _
    Public Property SeparacionMinimaVer() As Integer
        Get
            Return mSepMinVer
        End Get
        Set(ByVal value As Integer)
            If value < 0 Then Throw New ArgumentOutOfRangeException("SeparacionMinimaVer", _
                "La separación entre elementos no puede ser negativa")
            If value <> mSepMinVer Then
                mSepMinVer = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mSepMinVer As Integer

    ''' <summary>Tamaño del margen desde el borde izquierdo</summary>
    <Category("Mireto"), Description("Distancia entre el límite izquierdo del Contenedor y la primera columna de elementos y entre la última y el límite derecho.")> _
    Public Property MargenHor() As Integer
        Get
            Return mMargenHor
        End Get
        Set(ByVal value As Integer)
            If value < 0 Then Throw New ArgumentOutOfRangeException("MargenHor", _
                "El valor del margen no puede ser negativo")
            If value <> mMargenHor Then
                mMargenHor = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mMargenHor As Integer

    ''' <summary>Tamaño del margen desde el borde superior</summary>
    <Category("Mireto"), Description("Distancia entre el límite superior del Contenedor y la primera fila de elementos y entre la última y el límite inferior.")> _
    Public Property MargenVer() As Integer
        Get
            Return mMargenVer
        End Get
        Set(ByVal value As Integer)
            If value < 0 Then Throw New ArgumentOutOfRangeException("MargenVer", _
                "El valor del margen no puede ser negativo")
            If value <> mMargenVer Then
                mMargenVer = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mMargenVer As Integer

    ''' <summary>Indica si el contenedor tendrá una sóla pantalla de elementos o más de uno</summary>
    <Category("Mireto"), Description("Devuelve y establece si el contenedor tendrá una sóla pantalla de elementos o más de una con los correspondientes botones de Siguiente y Anterior.")> _
    Public Property Multipagina() As Boolean
        Get
            Return mMultipagina
        End Get
        Set(ByVal value As Boolean)
            If value <> mMultipagina Then
                mMultipagina = value
                ' Turning paging off puts the view back on the only page before the count is
                ' recalculated.
                If mMultipagina = False Then
                    mPagina = 0
                    NPaginas = 1
                End If
                Call CalcularMaxPag()
                'Colocado False para que provocara otro dibujo de la pagina actual
                Call NecesitaRedibujarControl(False, True)
            End If
        End Set
    End Property
    Private mMultipagina As Boolean

    ''' <summary>Página (en un contenedor Multipágina) que se está visualizando actualmente</summary>
    <Category("Mireto"), Description("Devuelve o establece la página o pantalla actual en un contenedor Multipágina.")> _
    Public Property Pagina() As Integer
        Get
            Return mPagina
        End Get
        Set(ByVal value As Integer)
            ' A single-page container always shows page 0. Only values that differ from the
            ' current page are checked for being negative, and no upper bound is enforced
            ' here.
            If Not mMultipagina Then value = 0
            If value <> mPagina Then
                If value < 0 Then Throw New ArgumentOutOfRangeException("value", _
                   "El número de página debe ser mayor que cero")
                mPagina = value
                Call PonerPagina(value)
            End If
        End Set
    End Property
    Private mPagina As Integer
#End Region
#Region "Propiedades PLUs"
    <Browsable(False)> _
    <Category("Mireto"), _
 Description("Array de PLUs (en la forma de EstructuraPLU) que tiene el contenedor.")> _
    Public Property PLUs() As ModTiposTpv.EstructuraPLU()
        Get
            Return mPLUs
        End Get
        Set(ByVal Value As ModTiposTpv.EstructuraPLU())
            ' Only the same array instance is skipped. Edits made in place to the current
            ' array do not trigger a rebuild through this setter.
            If Value Is mPLUs Then
                Exit Property
            End If

            Call SuspendLayout()
            ' Flags a full recalculation before AsignarArray changes the image size fields
            ' directly.
            Call NecesitaRedibujarControl(True, True)

            ' Nothing or an empty array removes every child and leaves the one-element default
            ' array.
            If Value Is Nothing OrElse Value.Length = 0 Then
                Call EliminarPLUs()
                Call ResetPLUs()
            Else
                Call AsignarArray(Value)
            End If
            ' Every new array starts on the first page.
            Call PonerPagina(0)
            Call ResumeLayout()
        End Set
    End Property
    Private mPLUs() As ModTiposTpv.EstructuraPLU


    Protected Sub ResetPLUs()
        ' Leaves one default entry rather than an empty array, so GetLength(0) is 1
        ' afterwards.
        ReDim mPLUs(0)
    End Sub
    Protected Function ShouldSerializePLUs() As Boolean
        ' Tells the designer never to write PLUs into the form's code.
        Return False
    End Function

#End Region
#Region "Propiedades del borde"
    ''' <summary>Color del borde del control</summary>
    <Category("Mireto"), Description("Color del borde del contenedor.")> _
    Public Property BorderColor() As Color
        Get
            Return mBorderColor
        End Get
        Set(ByVal value As Color)
            If value <> mBorderColor Then
                mBorderColor = value
                ' The colour is only drawn with the FixedSingle style, so other styles skip
                ' the redraw.
                If mBorderStyle = BorderStyle.FixedSingle Then Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mBorderColor As Color

    ''' <summary>Radio de curvatura del borde</summary>
    <Category("Mireto"), Description("Radio de curvatura del borde (un radio de cero es un borde con esquinas cuadradas).")> _
    Public Property BorderRadius() As Integer
        Get
            Return mBorderRadius
        End Get
        Set(ByVal Value As Integer)
            If Value <> mBorderRadius Then
                mBorderRadius = Value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mBorderRadius As Integer

    ''' <summary>Tamaño del Grueso del borde de tipo FixedSingle 2D</summary>
    <Category("Mireto"), Description("Tamaño en píxels de un borde de estilo FixedSingle (2D).")> _
    Public Property BorderSize() As Integer
        Get
            Return mBorderSize
        End Get
        Set(ByVal value As Integer)
            If value <> mBorderSize Then
                ' Fixed3D borders are limited to 2 pixels; the same cap is applied when the
                ' style changes.
                If value > 2 AndAlso mBorderStyle = BorderStyle.Fixed3D Then value = 2
                mBorderSize = value
                If mBorderStyle <> BorderStyle.None Then Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mBorderSize As Integer

    ''' <summary>Estilo del borde</summary>
    <Category("Mireto"), Description("Especifica el estilo del borde de un control.")> _
    Public Property BorderStyle() As BorderStyle
        Get
            Return mBorderStyle
        End Get
        Set(ByVal value As BorderStyle)
            If value <> mBorderStyle Then
                If value = BorderStyle.Fixed3D AndAlso mBorderSize > 2 Then mBorderSize = 2
                mBorderStyle = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mBorderStyle As BorderStyle

    ''' <summary>Color de fondo del componente por el lado exterior del borde</summary>
    <Category("Mireto"), Description("Color de fondo del componente por el lado exterior del borde hasta el límite del componente.")> _
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            ' Transparent is rejected; the outer area is painted from the parent's colour in
            ' OnPaint.
            If value <> MyBase.BackColor AndAlso value <> Color.Transparent Then
                MyBase.BackColor = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property

    ''' <summary>Color de fondo del control por el lado interior del borde</summary>
    <Category("Mireto"), Description("Color de fondo del control por el lado interior del borde.")> _
    Public Property BackColorInterior() As Color
        Get
            Return mBackColorInt
        End Get
        Set(ByVal value As Color)
            If value <> mBackColorInt Then
                mBackColorInt = value
                Call NecesitaRedibujarControl(True)
            End If
        End Set
    End Property
    Private mBackColorInt As Color
#End Region
#Region "Propiedades Visualización"
    <Category("Mireto"), Description("Número de PLUs que caben en el contenedor con la actual configuración de tamaños y márgenes.")> _
    Public ReadOnly Property Elementos() As Integer
        Get
            ' Cells per page, including the navigation cells. It is 0 until the first layout
            ' calculation.
            Return Nhor * Nver
        End Get
    End Property

    <Category("Mireto"), Description("Apariencia de los PLUs."), _
   Bindable(True)> _
    Public Property TipoVisualizacion() As zPLU.enumTipoVisualizacion
        Get
            Return mTipoVisualizacion
        End Get
        Set(ByVal Value As zPLU.enumTipoVisualizacion)
            If mTipoVisualizacion <> Value Then
                mTipoVisualizacion = Value
                'Forzamos a que se redibuje toda la pagina
                Call NecesitaRedibujarControl(False, True)
            End If
        End Set
    End Property
    Private mTipoVisualizacion As zPLU.enumTipoVisualizacion = zPLU.enumTipoVisualizacion.GráficoYLetras
#End Region
#Region "Propiedades Seleccion"
    ''' <summary>
    ''' Enumeracion para seleccion de Columna o Fila. Se utiliza esta solución
    ''' para seleccionar columna o fila porque un zPLU es cuadrado y la libreria
    ''' nativa cuando se pinta hasta que no acaba de pintar un zPLU no pinta otro.
    ''' Otra solución podria ser desarrollar todo el control pintandolo uno mismo y 
    ''' ver donde pulsamos,pero nos arriesgamos que al pasarlo a produccion esto vaya mas lento.
    ''' </summary>
    Public Enum enumSeleccion
        Nada = 0
        Fila = 1
        Columna = 2
    End Enum
    Public Property zModoSeleccion() As enumSeleccion
        Get
            Return mModoSeleccion
        End Get
        Set(ByVal value As enumSeleccion)
            If value <> mModoSeleccion Then
                mModoSeleccion = value
                'Si habia algo seleccionado dejamos de seleccionar
                If mFilaSeleccionada > -1 OrElse mColumnaSeleccionada > -1 Then
                    mFilaSeleccionada = -1
                    mColumnaSeleccionada = -1
                    'Forzamos porque sino se tiene que realizar un cambio de pagina para que se pinte.
                    Me.Refresh()
                End If
            End If
        End Set
    End Property
    Private mModoSeleccion As zContenedorPLUs.enumSeleccion = zContenedorPLUs.enumSeleccion.Nada
    Private mColumnaSeleccionada As Integer = -1
    Private mFilaSeleccionada As Integer = -1
    Public ReadOnly Property zColumnaSeleccionada() As Integer
        Get
            ' Returns -1 unless the container is in column mode, whatever was clicked before.
            If Me.mModoSeleccion <> zContenedorPLUs.enumSeleccion.Columna Then
                Return -1
            End If
            Return mColumnaSeleccionada
        End Get
    End Property
    Public ReadOnly Property zFilaSeleccionada() As Integer
        Get
            If mModoSeleccion <> zContenedorPLUs.enumSeleccion.Fila Then
                Return -1
            End If
            Return mFilaSeleccionada
        End Get
    End Property
    Private mPLUMarcado As Integer = -1
    Private mPLUSeleccActivo As zPLU
    ''' <summary>Position among the container's controls of the PLU last clicked; -1 when none is.</summary>
    Public ReadOnly Property PLUMarcado() As Integer
        Get
            Return mPLUMarcado
        End Get
    End Property
    ''' <summary>The PLU last clicked; Nothing when none is.</summary>
    Public ReadOnly Property PLUSeleccActivo() As zPLU
        Get
            Return mPLUSeleccActivo
        End Get
    End Property
#End Region
#Region "Propiedades PLUs Formato"
    ''' <summary>Devuelve o establece si el color de fondo de los PLUs es liso o degradado.</summary>
    <Category("MiretoPLUs"), Description("Devuelve o establece si el color de fondo de los PLUs es liso o degradado.")> _
    Public Property ColorDegradadoPLUs() As Boolean
        Get
            Return mPluColorDegradado
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mPluColorDegradado Then
                mPluColorDegradado = Value
                Dim c As System.Windows.Forms.Control
                For Each c In Controls
                    If TypeOf c Is zPLU Then CType(c, zPLU).ColorDegradado = Value
                Next
            End If
        End Set
    End Property
    Private mPluColorDegradado As Boolean

    ''' <summary>Color del borde de los PLUs</summary>
    <Category("MiretoPLUs"), Description("Color del borde de la imagen de los PLUs.")> _
    Public Property ColorBordePLUs() As Color
        Get
            Return mPluColorBorde
        End Get
        Set(ByVal Value As Color)
            If Value <> mPluColorBorde Then
                mPluColorBorde = Value
                Dim c As System.Windows.Forms.Control
                For Each c In Controls
                    If TypeOf c Is zPLU Then CType(c, zPLU).ColorBorde = Value
                Next
            End If
        End Set
    End Property
    Private mPluColorBorde As Color

    ''' <summary>Tamaño del borde de los PLUs</summary>
    <Category("MiretoPLUs"), Description("Grueso en píxels del borde de la imagen de los PLUs.")> _
    Public Property TamanyoBordePLUs() As Integer
        Get
            Return mPluTamanyoBorde
        End Get
        Set(ByVal Value As Integer)
            If Value <> mPluTamanyoBorde Then
                mPluTamanyoBorde = Value
                Dim c As System.Windows.Forms.Control
                For Each c In Controls
                    If TypeOf c Is zPLU Then CType(c, zPLU).TamanyoBorde = Value
                Next
            End If
        End Set
    End Property
    Private mPluTamanyoBorde As Integer

    ''' <summary>Color del texto del subtitulo</summary>
    <Category("Mireto")> _
   <Description("Color del texto del subtítulo de los PLUs")> _
    Public Property ColorSubtituloPLUs() As Color
        Get
            Return mPluColorSubtitulo
        End Get
        Set(ByVal Value As Color)
            If Value <> mPluColorSubtitulo Then
                mPluColorSubtitulo = Value
                Dim c As System.Windows.Forms.Control
                For Each c In Controls
                    If TypeOf c Is zPLU Then CType(c, zPLU).ColorSubtitulo = Value
                Next
            End If
        End Set
    End Property
    Private mPluColorSubtitulo As Color

    ''' <summary>Radio de las esquinas del las imagenes del PLU</summary>
    <Category("Mireto"), Description("Radio region imagen en porcentaje < 50"), Bindable(True, System.ComponentModel.BindingDirection.OneWay)> _
    Public Property RadioImgPorcentaje() As Integer
        Get
            Return mRadioImgPorcentaje
        End Get
        Set(ByVal Value As Integer)
            ' Values outside 0..50 are ignored without an error and the old radius stays.
            If Value >= 0 And Value <= 50 Then
                mRadioImgPorcentaje = Value
                Dim c As System.Windows.Forms.Control
                For Each c In Controls
                    If TypeOf c Is zPLU Then CType(c, zPLU).RadioImgPorcentaje = Value
                Next
            End If
        End Set
    End Property
    Private mRadioImgPorcentaje As Integer = 0
#End Region
#Region "Propiedades Estado_Visual"
    Private Class EstadoVisual
        Public Identificador As String
        Public PLUs() As ModTiposTpv.EstructuraPLU
        Public Pagina As Integer
        Public BackColorInterior As Color
    End Class
    Private Class ListaEstadoVisual
        Public mEstado() As EstadoVisual
        Public Sub Guardar(ByVal Estado As EstadoVisual)
            Dim i As Integer
            Dim Estado2 As EstadoVisual
            If mEstado Is Nothing Then
                ReDim mEstado(0)
                mEstado(0) = Estado
            Else
                For Each Estado2 In mEstado
                    ' Saving under an existing name overwrites that entry; otherwise the list
                    ' grows by one.
                    If Estado2.Identificador = Estado.Identificador Then
                        Estado2.PLUs = Estado.PLUs
                        Estado2.Pagina = Estado.Pagina
                        Estado2.BackColorInterior = Estado.BackColorInterior
                        Exit Sub
                    End If
                Next
                i = mEstado.GetUpperBound(0) + 1
                ReDim Preserve mEstado(i)
                mEstado(i) = Estado
            End If
        End Sub
        Public Function Recuperar(ByVal nombre As String) As EstadoVisual
            Dim i As EstadoVisual
            If mEstado Is Nothing Then
                Recuperar = Nothing
                Exit Function
            End If
            For Each i In mEstado
                If i.Identificador = nombre Then
                    Recuperar = i
                    Exit Function
                End If
            Next
            ' Unknown names give Nothing, and EstadoGraficoRecuperar then does nothing.
            Recuperar = Nothing
        End Function
    End Class
    Private mListaEstadoVisual As New ListaEstadoVisual
#End Region
#Region "Propiedades redefinidas de base (TabStop y TabIndex)"
    'Como el control debe ser invisible por el lado del cliente ponemos TabStop a Falso para que no capture
    'el foco en un diseñador de formas WEB
    'TabIndex dejamos que devuelva primero INdex para que no se vea en este control la propiedad en el IDE
    <Browsable(False)> _
    Public Shadows Property TabIndex() As Integer
        Get
            Return 0
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property
    <Browsable(False)> _
    Public Shadows Property TabStop() As Boolean
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property
#End Region
#Region "Parámetros internos y redefiniciones de funciones"
    Private Sub NecesitaRedibujarControl(ByVal Recalcular As Boolean, Optional ByVal DibujarPagina As Boolean = False)
        ' Only sets flags, and recalculating implies redrawing the page. Nothing here
        ' invalidates or repaints the control.
        If Recalcular Then
            mRecalcularApariencia = True
            mDibujarPagina = True
        End If
        If DibujarPagina Then
            'Se fuerza siempre el redibujo de la pagina
            mDibujarPagina = True
        End If
    End Sub
#Region "Dibujo del control"
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        Call NecesitaRedibujarControl(True)
    End Sub
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        Try
            'Mi biblioteca gráfica tiene un procedimiento para dibujar un borde y fondo
            'intercambiable para todos los controles (no se utiliza el mismo sistema nativo
            'que da Inherited porque me da muchos problemas con las propiedades y puede ser insufrible).
            Dim bordeAux As zModTiposTPV.AparienciaBorde
            bordeAux.EstiloBorde = mBorderStyle
            bordeAux.Color = mBorderColor
            bordeAux.RadioCurvatura = mBorderRadius
            bordeAux.Tamanyo = mBorderSize
            ' Parent must be set. Any exception ends this paint silently, leaving the area
            ' unpainted.
            Call zClsGraf.DibujarBordeYFondo(Me, pe, bordeAux, Me.Parent.BackColor, mBackColorInt)
            'Dibujar la selección de las teclas
            Call DibujarControl(pe)
        Catch ex As Exception
        End Try
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        'No hacemos nada
    End Sub
    Private Sub DibujarControl(ByVal pe As System.Windows.Forms.PaintEventArgs)
        If Me.mModoSeleccion <> zContenedorPLUs.enumSeleccion.Nada Then
            Dim rectangulo As Rectangle
            If mModoSeleccion = zContenedorPLUs.enumSeleccion.Columna Then
                ' The column band spans the full height at the selected cell's X and is one
                ' image wide; the row band spans the full width.
                rectangulo = New Rectangle(mPosicionPluSeleccionado.X, 0, Me.ImagenPluWidth, Height)
            Else
                rectangulo = New Rectangle(0, mPosicionPluSeleccionado.Y, Width, Me.ImagenPluHeight)
            End If
            If mColumnaSeleccionada > -1 OrElse mFilaSeleccionada > -1 Then
                ' Black at alpha 128 darkens the band without hiding it. Pen and brush are
                ' disposed after each paint.
                Dim brushpluselect As New SolidBrush(Color.FromArgb(128, Color.Black))
                Dim pselect As New System.Drawing.Pen(Color.Black, 2)
                pselect.DashStyle = Drawing.Drawing2D.DashStyle.Dot
                pselect.Alignment = Drawing2D.PenAlignment.Inset
                pe.Graphics.FillRectangle(brushpluselect, rectangulo)
                pe.Graphics.DrawRectangle(pselect, rectangulo)
                pselect.Dispose()
                brushpluselect.Dispose()
            End If
        End If
    End Sub

#End Region
    ''' <summary>Recalcula las posiciones de los PLUs dentro del Contenedor</summary>
    Private Sub CalcularAparienciaControl()
        Dim Bord As Integer 'Hay que contar con el borde dentro del control
        Dim PosX As Integer
        Dim PosY As Integer
        Dim Anchura As Integer
        Dim Altura As Integer
        Dim AltoImg As Integer
        Dim AnchoImg As Integer
        Dim i As Integer
        Dim j As Integer
        Dim Fil As Integer
        Dim Col As Integer
        Dim Sep As Integer
        Dim Margen As Integer

        'Hay que contemplar el borde del control
        'Y el radio de las esquinas redondeadas
        If mBorderStyle = BorderStyle.None Then
            Bord = 0
        Else : Bord = mBorderSize
        End If
        'Recalculamos el área útil
        Anchura = Me.Width - Bord - 2 * mMargenHor
        Altura = Me.Height - Bord - 2 * mMargenVer
        'Y el tamaño de los Control
        AnchoImg = zPLU.AnchoDelControl(mImgPluWidth)
        AltoImg = zPLU.AltoDelControl(mImgPluHeight, mPlusConSubtitulo)
        ' Leaves Nhor, Nver and PosicionPLUs as they were when the area or the cell size is
        ' not positive.
        If Anchura <= 0 Or Altura <= 0 Or AnchoImg <= 0 Or AltoImg <= 0 Then
            Exit Sub
        End If

        'Calculamos el número de elementos en vertical y horizontal
        Nhor = (Anchura + mSepMinHor) \ (AnchoImg + mSepMinHor)
        Nver = (Altura + mSepMinVer) \ (AltoImg + mSepMinVer)
        Call CalcularMaxPag()
        'Cuando haces un redimensionamiento muy pequeño del Control, donde no caben ningun PLU
        'se darían subindices negativos
        If Nhor <= 0 Or Nver <= 0 Then
            Exit Sub
        End If

        'Calculamos las posiciones iniciales, teniendo en cuenta que puden sobrar huecos
        If Nhor > 1 Then
            ' Spreads the leftover width as equal gaps. With 300 px and 4 cells of 60: Int(60
            ' / 3) = 20. Int rounds down, so any remaining pixels stay at the right edge.
            Sep = Int((Anchura - (Nhor * AnchoImg)) / (Nhor - 1))
            PosX = 0
        Else
            'Algo sobra por los lados
            PosX = ((Anchura - AnchoImg) / 2)
            Sep = 0
        End If

        If Nver > 1 Then
            ' Same gap rule for rows; here Margen is the vertical gap between rows, not the
            ' outer margin.
            Margen = Int((Altura - (Nver * AltoImg)) / (Nver - 1))
            PosY = 0
        Else
            'Algo sobra por arriba y por abajo
            PosY = ((Altura - AltoImg) / 2)
            Margen = 0

        End If

        'Hacemos un bucle para determinar todas las posiciones
        ReDim PosicionPLUs(Nver - 1, Nhor - 1)
        'i Filas //bucle para las Filas
        For i = 0 To Nver - 1
            Fil = mMargenVer + i * (AltoImg + Margen) + PosY
            'j Columnas //bucle para las Columnas
            For j = 0 To Nhor - 1
                Col = mMargenHor + j * (AnchoImg + Sep) + PosX
                PosicionPLUs(i, j).Left = Col
                PosicionPLUs(i, j).Top = Fil
            Next j
        Next i

    End Sub
    Private Sub CrearPLUXIndiceEstructura(ByVal st As ModTiposTpv.EstructuraPLU, ByVal IndiceEnContenedor As Integer, ByVal fil As Integer, ByVal col As Integer)
        Dim p As New zPLU(st)
        p.TipoVisualizacion = mTipoVisualizacion
        p.Left = PosicionPLUs(fil, col).Left
        p.Top = PosicionPLUs(fil, col).Top
        p.TamanyoBorde = mPluTamanyoBorde
        p.ColorBorde = mPluColorBorde

        ' Anything other than a PLU button is drawn as a blank: interior background, black
        ' border and no text.
        If st.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLU Then
            p.ColorDegradado = mPluColorDegradado
            p.ColorSubtitulo = mPluColorSubtitulo
        Else
            p.ColorFondo = mBackColorInt
            p.ColorBorde = System.Drawing.Color.Black
            p.TextoLinea1 = ""
            p.TextoLinea2 = ""
            p.TextoLinea3 = ""
            p.TextoSubtitulo = ""
        End If
        p.IndiceEnContenedor = IndiceEnContenedor
        p.RadioImgPorcentaje = mRadioImgPorcentaje
        Controls.Add(p)
        'Como en puerta cerrada no se captura el Click del raton, vamos a hacer nuestro evento con onMouseDoWN
        AddHandler p.MouseDown, AddressOf Me.PluMouseDown
        p = Nothing
    End Sub
    Private Sub PonerPagina()
        'Llama al otro con el valor actual y en el caso que no se haya modificado el actual no hace nada
        PonerPagina(mPagina)
    End Sub
    ''' <summary>
    ''' Shows page Pagina: every element of the array is a child at its own index (so the child
    ''' index is the index in the array); those of this page are placed in its cells and shown,
    ''' the rest hidden. The first page keeps its last cell for the next-page key, later pages
    ''' their last two for previous and next (as CalcularMaxPag counts them). Nothing is done
    ''' when the page is the one shown and no redraw is pending.
    ''' </summary>
    Private Sub PonerPagina(ByVal Pagina As Integer)
        If mRecalcularApariencia Then
            CalcularAparienciaControl()
            mRecalcularApariencia = False
        End If
        CalcularMaxPag()
        Pagina = Math.Max(0, Math.Min(Pagina, NPaginas - 1))
        If Pagina = mPaginaOld AndAlso Not mDibujarPagina Then Exit Sub
        If Nhor <= 0 OrElse Nver <= 0 Then Exit Sub

        SuspendLayout()
        EliminarPLUs()
        Dim ElemPorPag As Integer = Nhor * Nver
        Dim Primero As Integer = 0
        Dim Huecos As Integer = ElemPorPag
        If NPaginas > 1 Then
            If Pagina = 0 Then
                Huecos = ElemPorPag - 1
            Else
                Primero = (ElemPorPag - 1) + (ElemPorPag - 2) * (Pagina - 1)
                Huecos = ElemPorPag - 2
            End If
        End If
        For i As Integer = 0 To mPLUs.GetLength(0) - 1
            Dim hueco As Integer = i - Primero
            Dim enPagina As Boolean = hueco >= 0 AndAlso hueco < Huecos
            If Not enPagina Then hueco = 0
            CrearElementoPagina(mPLUs(i), i, hueco \ Nhor, hueco Mod Nhor)
            Controls(Controls.Count - 1).Visible = enPagina
        Next
        If NPaginas > 1 Then
            If Pagina > 0 Then CrearTeclaPagina(ModTiposTpv.FuncionesTpv.AnteriorHor, "<<", ElemPorPag - 2)
            If Pagina < NPaginas - 1 Then CrearTeclaPagina(ModTiposTpv.FuncionesTpv.SiguienteHor, ">>", ElemPorPag - 1)
        End If
        mPagina = Pagina
        mPaginaOld = Pagina
        mDibujarPagina = False
        ResumeLayout()
        Invalidate()
    End Sub

    Private Sub CrearTeclaPagina(ByVal Funcion As ModTiposTpv.FuncionesTpv, ByVal Texto As String, ByVal Hueco As Integer)
        Dim Tecla As New zLaTecla
        Tecla.Left = PosicionPLUs(Hueco \ Nhor, Hueco Mod Nhor).Left
        Tecla.Top = PosicionPLUs(Hueco \ Nhor, Hueco Mod Nhor).Top
        Tecla.Width = zPLU.AnchoDelControl(mImgPluWidth)
        Tecla.Height = zPLU.AltoDelControl(mImgPluHeight, mPlusConSubtitulo)
        Tecla.Funcion = Funcion
        Tecla.Text = Texto
        Controls.Add(Tecla)
        AddHandler Tecla.MouseDown, AddressOf PluMouseDown
    End Sub

    Private Sub CrearElementoPagina(ByVal st As ModTiposTpv.EstructuraPLU, ByVal Indice As Integer, ByVal fil As Integer, ByVal col As Integer)
        CrearPLUXIndiceEstructura(st, Indice, fil, col)
    End Sub
#End Region
#Region " operaciones de Publicas    de la clase "

    ''' <summary>Anyade un PLU al final del contenedor a la primera posición libre
    '''     A la pagina que corresponda
    ''' </summary>
    ''' <param name="Estructura"></param>
    Public Sub AnyadirPLU(ByVal Estructura As ModTiposTpv.EstructuraPLU)

    'Ampliar el array para agregar la nueva tecla.
    'Se dibujara la pagina la proxima vez que sea necesario.
        ReDim Preserve mPLUs(mPLUs.GetLength(0))
        mPLUs(mPLUs.GetUpperBound(0)) = Estructura
        Call CalcularMaxPag()
        If mPLUs.GetLength(0) = 2 Then
            'Coger el ancho y alto del primer elemento que se añade. Y ponerlo por defecto.
            mImgPluWidth = Estructura.AnchoImagen
            mImgPluHeight = Estructura.AltoImagen
            mPlusConSubtitulo = Estructura.Subtitulo

            Call NecesitaRedibujarControl(True)
            Call PaginaInicio()
        Else
            ' New entries go to the end, so only the last page can change on screen.
            If mPagina = NPaginas - 1 Then
                Call NecesitaRedibujarControl(False, True)
            End If
        End If
    End Sub

    ''' <summary>Actualiza un PLU del Contenedor</summary>
    ''' <param name="PLU">PLU a modificar</param>
    ''' <param name="Estructura">Estructura del PLU con la configuración</param>
    Public Sub ActualizarPLU(ByVal PLU As zPLU, ByVal Estructura As ModTiposTpv.EstructuraPLU)
        Dim tecla As zLaTecla


        If Estructura.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLU Then
            'Se actualiza solo el contenido del PLU NO se inicializa lo demas para que no se recargue la plantilla si se esta duplicando

            PLU.SuspendLayout()
            PLU.AltoImagen = Estructura.AltoImagen
            PLU.AnchoImagen = Estructura.AnchoImagen
            PLU.Codigo = Estructura.Codigo
            PLU.ColorFondo = Estructura.ColorFondo
            PLU.ColorLetra = Estructura.ColorLetra
            PLU.Foto = Estructura.Foto
            PLU.TextoLinea1 = Estructura.TextoLinea1
            PLU.TextoLinea2 = Estructura.TextoLinea2
            PLU.TextoLinea3 = Estructura.TextoLinea3
            PLU.Subtitulo = Estructura.Subtitulo
            PLU.TextoSubtitulo = Estructura.TextoSubtitulo


            PLU.ResumeLayout()
            'Los colores del degradado sin gestionar.
            mPLUs(PLU.IndiceEnContenedor) = PLU.Estructura
        ElseIf Estructura.TipoElemento = ModTiposTpv.ElementosMaxipantalla.TeclaMaxipantalla Then
            'Cambiar el tipo cuando es una tecla Maxipantalla

            tecla = New zLaTecla
            'Clonar el Bound
            tecla.Bounds = PLU.Bounds
            tecla.Funcion = ModTiposTpv.FuncionesTpv.TpvMaxipantalla
            tecla.CodigoEnlace = Estructura.CodigoEnlace
            tecla.Text = Estructura.TextoLinea1
            tecla.Text2 = Estructura.TextoLinea2
            tecla.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
            tecla.ColorExtInicial = System.Drawing.Color.FromArgb(242, 242, 242)
            tecla.ColorExtFinal = System.Drawing.Color.FromArgb(118, 118, 118)
            tecla.ColorBiselInicial = System.Drawing.Color.FromArgb(177, 177, 177)
            tecla.ColorBiselFinal = System.Drawing.Color.FromArgb(212, 212, 212)
            tecla.ColorIntInicial = System.Drawing.Color.FromArgb(235, 235, 235)
            tecla.ColorIntFinal = System.Drawing.Color.FromArgb(124, 124, 124)
            tecla.ColorSombra = System.Drawing.Color.FromArgb(46, 46, 46)
            tecla.Font = Me.Font

            ' The child index must equal IndiceEnContenedor. The new key is put back at that
            ' same index so index-based lookups (PluClick, BorrarTecla) still line up with
            ' mPLUs.
            Me.Controls.RemoveAt(PLU.IndiceEnContenedor)
            Me.Controls.Add(tecla)
            'Pongo la tecla en la posición del PLU
            Me.Controls.SetChildIndex(tecla, PLU.IndiceEnContenedor)
            ' Como en puerta cerrada no se captura el Click del raton, vamos a hacer nuestro evento con onMouseDoWN
            AddHandler tecla.MouseDown, AddressOf Me.PluMouseDown
            'Poner el nuevo estado
            Estructura.Index = PLU.IndiceEnContenedor
            tecla.IndiceEnContenedor = PLU.IndiceEnContenedor
            mPLUs(PLU.IndiceEnContenedor) = Estructura

            PLU.Dispose()
            PLU = Nothing
            tecla = Nothing
        ElseIf Estructura.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLUVacio Then

            PLU.SuspendLayout()
            PLU.ColorFondo = mBackColorInt
            PLU.ColorBorde = System.Drawing.Color.Black
            PLU.TextoLinea1 = ""
            PLU.TextoLinea2 = ""
            PLU.TextoLinea3 = ""
            PLU.TextoSubtitulo = ""
            PLU.Foto = ""
            PLU.Codigo = ""
            PLU.ResumeLayout()
            'Poner el nuevo estado
            Dim EstructuraVacia As New ModTiposTpv.EstructuraPLU
            EstructuraVacia.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLUVacio
            EstructuraVacia.Foto = ""
            EstructuraVacia.TextoLinea1 = ""
            EstructuraVacia.TextoLinea2 = ""
            EstructuraVacia.ColorFondo = mBackColorInt

            ' Blank cells always get the 54 x 54 default image size, the same as the
            ' constructor's.
            EstructuraVacia.AltoImagen = 54
            EstructuraVacia.AnchoImagen = 54
            EstructuraVacia.Codigo = ""
            mPLUs(PLU.IndiceEnContenedor) = EstructuraVacia
            PLU.TipoVisualizacion = mTipoVisualizacion

        End If
    End Sub
    ''' <summary>Convierte la tecla indicada en un PLU vacío</summary>
    ''' <param name="tecla">Tecla a borrar</param>
    Public Sub BorrarTecla(ByVal tecla As zLaTecla)
        Dim plu As ModTiposTpv.EstructuraPLU
        plu = New ModTiposTpv.EstructuraPLU
        ' The blank takes the key's pixel size, not the default image size.
        plu.AltoImagen = tecla.Height
        plu.AnchoImagen = tecla.Width
        plu.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLUVacio
        plu.Codigo = ""
        plu.TextoLinea1 = ""
        plu.TextoLinea2 = ""
        plu.TextoLinea3 = ""
        plu.Foto = ""
        plu.CodigoEnlace = 0
        plu.Index = Me.Controls.IndexOf(tecla)
        ' PLUs returns the mPLUs array itself, so this writes the entry in place without going
        ' through the setter. If the key is not a child, IndexOf gives -1 and the assignment
        ' throws.
        Me.PLUs(Me.Controls.IndexOf(tecla)) = plu
        NecesitaRedibujarControl(False, True)
        Call PonerPagina()
    End Sub
    ''' <summary>Pone la página siguiente (si no está ya en la última y el contenedor es Multipágina) para visualizar PLUs</summary>
    Public Sub PaginaAdelante()
        ' Does nothing on the last page or in a single-page container.
        If mMultipagina AndAlso mPagina < NPaginas - 1 Then PonerPagina(mPagina + 1)
    End Sub

    ''' <summary>Pone la página anterior (si no está ya en la primera y el contenedor es Multipágina) para visualizar PLUs</summary>
    Public Sub PaginaAtras()
        If mMultipagina AndAlso mPagina > 0 Then PonerPagina(mPagina - 1)
    End Sub

    ''' <summary>Pone la primera página (si no está ya la visualizada) para visualizar PLUs</summary>
    Public Sub PaginaInicio()
        If mPagina <> 0 Then PonerPagina(0)
    End Sub

    ''' <summary>Pone la última página (si no está ya la visualizada) para visualizar PLUs</summary>
    Public Sub PaginaFin()
        ' NPaginas is at least 1, so this never targets a negative page.
        If mPagina <> NPaginas - 1 Then PonerPagina(NPaginas - 1)
    End Sub

#End Region
#Region "Simula WEB basica. Acto clickes se simula"
    ''' <summary>Simula un click programable como si se hiciera click directamente en el PLU. La propiedad Pagina debe estar 
    ''' correctamente seleccionada
    ''' </summary>
    ''' <param name="Index"></param>
    Public Sub PulsarPLU(ByVal Index As Integer)
        Try
            Dim PLU As zPLU
            ' Index is a child position, not an mPLUs index. A bad index, or a key in that
            ' cell, raises no event.
            PLU = CType(Me.Controls(Index), zPLU)
            RaiseEvent ClickPlu(PLU, New System.EventArgs)
        Catch ex As Exception
            'Salimos como si no hubiera pasado nada
        End Try
    End Sub

    ''' <summary>Simula un click programable como si se hiciera click directamente en el PLU con el código indicado
    ''' </summary>
    ''' <param name="Codigo"></param>
    Public Sub PulsarPLU(ByVal Codigo As String)
        Dim st As ModTiposTpv.EstructuraPLU
        For Each st In mPLUs
            If st.Codigo = Codigo Then
                ' Raises the event with a new zPLU built from the entry, not the child on
                ' screen. The first exact code match wins, and paging codes are not treated
                ' specially here.
                Dim PLU As New zPLU(st)
                RaiseEvent ClickPlu(PLU, New System.EventArgs)
                Exit For
            End If
        Next
    End Sub

#End Region
#Region "Revisado"
    Private Function PaginaDelElemento(ByVal Index As Integer) As Integer
        Dim ElemPorPag As Integer
        Dim i As Integer

        ElemPorPag = Nhor * Nver
        If mMultipagina Then
            ' With 12 cells: index 0-10 gives page 0, index 11-20 gives page 1,
            ' and index 21-30 gives page 2.
            If Index < ElemPorPag - 1 Then
                Return 0
            End If
            For i = 1 To NPaginas - 1
                Dim minPLU As Integer = (ElemPorPag - 2) * (i - 1) + ElemPorPag - 1
                Dim MaxPLU As Integer = (ElemPorPag - 2) * i + ElemPorPag - 2
                If Index >= minPLU And Index <= MaxPLU Then
                    Return i
                End If
            Next
            Return NPaginas - 1
        End If
        Return 0
    End Function
    ''' <summary>Genera colección para mostrar (Anyadido para que en el futuro se puedan mantener desde fuera del control</summary>
    ''' <param name="PLUs"></param>
    Private Sub AsignarArray(ByVal PLUs() As ModTiposTpv.EstructuraPLU)
        ' Keeps the caller's array, not a copy, so later changes to the entries are shared.
        mPLUs = PLUs
        'Para recoger automaticamente el ancho de las imagenes. incluso con subtitulo
        Dim i As Integer
        'Cogiendo el primer elemento con código
        For i = 0 To PLUs.GetLength(0) - 1
            ' The first entry with a code sets the cell size and subtitle for the whole grid.
            ' If none has a code, the current size stays.
            If PLUs(i).Codigo <> "" Then
                'Coger el ancho de la imagen
                mImgPluWidth = PLUs(i).AnchoImagen
                mImgPluHeight = PLUs(i).AltoImagen
                mPlusConSubtitulo = PLUs(i).Subtitulo
                Exit For
            End If
        Next
        CalcularMaxPag()
    End Sub
    ''' <summary>Calcula el valor de NPaginas</summary>
    Private Sub CalcularMaxPag()
        Dim ElemPorPag As Integer

        If Me.mMultipagina Then
            ' ResetPLUs leaves a one-element array, so an "empty" container still counts one
            ' entry here.
            Dim TotalPLU As Integer = mPLUs.GetLength(0)
            ElemPorPag = Nhor * Nver
            'Si cabe todo en una pagina estamos a la pagina máxima
            If ElemPorPag <= 2 OrElse TotalPLU <= ElemPorPag - 1 Then
                NPaginas = 1
                Exit Sub
            End If
            Try
                ' Pages: the first holds ElemPorPag - 1 entries (one cell left for Next), each
                ' later page ElemPorPag - 2 (Previous and Next). For 12 cells and 30 entries:
                ' (30 - 12) \ 10 + 2 = 3 pages. With exactly 12 entries: 0 \ 10 + 2 = 2 pages,
                ' because the first page only takes 11.
                NPaginas = (TotalPLU - ElemPorPag) \ (ElemPorPag - 2) + 2
            Catch ex As Exception
                NPaginas = 1
            End Try
        Else
            NPaginas = 1
        End If
    End Sub
#End Region
#Region "Protegido y Privado"

    ''' <summary>Elimina los Plu y los controles de elementos del contenedor</summary>
    Private Sub EliminarPLUs()
        Dim i As Integer
        Dim c As System.Windows.Forms.Control
        mPLUMarcado = -1
        mPLUSeleccActivo = Nothing
        ' Goes backwards so RemoveAt does not shift the children still to be visited.
        For i = Controls.Count - 1 To 0 Step -1
            c = Controls(i)
            'Las teclas también tienen el manejador enganchado
            If TypeOf c Is zPLU Or TypeOf c Is zLaTecla Then RemoveHandler c.MouseDown, AddressOf Me.PluMouseDown
            Controls.RemoveAt(i)
            c.Dispose()
        Next
        mPagina = 0
    End Sub
    Private Sub PluMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Handled on MouseDown, so any mouse button counts. The EventArgs passed on to
        ' ClickPlu and ClickTecla is Nothing for real clicks.
        PluClick(sender, Nothing)

    End Sub
    Private Sub PluClick(ByVal sender As Object, ByVal e As System.EventArgs)
        If TypeOf sender Is zPLU Then
            mPLUSeleccActivo = CType(sender, zPLU)
            mPLUMarcado = Controls.IndexOf(mPLUSeleccActivo)
        End If
        If Me.mModoSeleccion <> zContenedorPLUs.enumSeleccion.Nada Then
            Dim control As System.Windows.Forms.Control = CType(sender, System.Windows.Forms.Control)
            Dim indice As Integer = Controls.IndexOf(control)
            If Me.mModoSeleccion = zContenedorPLUs.enumSeleccion.Columna Then
                mFilaSeleccionada = -1
                ' Assumes children are in row-major order, so the child index maps to grid
                ' cells: with Nhor = 4, index 6 is column 2, row 1. Nhor must be non-zero
                ' here.
                mColumnaSeleccionada = indice Mod Nhor
            Else
                mFilaSeleccionada = indice \ Nhor
                mColumnaSeleccionada = -1
            End If
            ' The overlay in DibujarControl starts from this child's location.
            mPosicionPluSeleccionado = control.Location
            'Para que se refresque
            Me.Refresh()
        End If
        If TypeOf sender Is zLaTecla Then
            Dim tecla As zLaTecla = CType(sender, zLaTecla)

            If tecla.Funcion = ModTiposTpv.FuncionesTpv.AnteriorHor Then
                Call PaginaAtras()
            End If
            If tecla.Funcion = ModTiposTpv.FuncionesTpv.SiguienteHor Then
                Call PaginaAdelante()
            End If
            ' Only maxi-screen and exit keys raise ClickTecla; navigation keys just change
            ' page and other functions are ignored.
            If tecla.Funcion = ModTiposTpv.FuncionesTpv.TpvMaxipantalla Then
                RaiseEvent ClickTecla(tecla, e)
            End If
            If tecla.Funcion = ModTiposTpv.FuncionesTpv.Salir Then
                RaiseEvent ClickTecla(tecla, e)
            End If
        End If
        If TypeOf sender Is zPLU Then
            'Hay que supervisarlo, puede que lo use otra persona.
            'Se podria parametrizar la opción
            Dim P As zPLU = CType(sender, zPLU)
            'Si el codigo del boton es <NEXT> vamos a la siguiente pagina
            If CType(sender, zPLU).Codigo.Trim.ToUpper = CodigoPluAvPag Then

                Call PaginaAdelante()
                Exit Sub
            End If
            If P.Codigo.Trim.ToUpper = CodigoPluRePag Then
                Call PaginaAtras()
                Exit Sub

            End If
            RaiseEvent ClickPlu(sender, e)
        End If

    End Sub
#End Region
#Region "Rutinas EstadoGrafica"
    ''' <summary>Guarda el estado del componente bajo un nombre.</summary>
    ''' <param name="nombre"></param>
    Public Sub EstadoGraficoGuardar(ByVal nombre As String)
        Dim Estado As New EstadoVisual
        Estado.Identificador = nombre
        ' The array is stored by reference, so in-place changes made later (ActualizarPLU,
        ' BorrarTecla) also show in the saved state.
        Estado.PLUs = mPLUs
        Estado.Pagina = mPagina
        Estado.BackColorInterior = mBackColorInt
        mListaEstadoVisual.Guardar(Estado)
    End Sub
    ''' <summary>Recupera el estado del componente guardado bajo un nombre.</summary>
    ''' <param name="nombre"></param>
    Public Sub EstadoGraficoRecuperar(ByVal nombre As String)
        Dim Estado As EstadoVisual = mListaEstadoVisual.Recuperar(nombre)
        If Estado IsNot Nothing Then
            BackColorInterior = Estado.BackColorInterior
            ' The page must be set after PLUs, because assigning PLUs always goes back to page
            ' 0.
            PLUs = Estado.PLUs
            Pagina = Estado.Pagina
        End If
    End Sub
#End Region
    ''' <summary>Rutina que coge un codigo de plu y te selecciona la página que lo contiene.</summary>
    ''' <param name="Cod">Codigo del plu</param>
    Public Sub PaginaDelPlu(ByVal Cod As String)
        Dim Pos As Integer
        Dim ElemPorPag As Integer
        Dim Pag As Integer

        If mMultipagina = False Then
            PonerPagina(0)
            Exit Sub
        End If
        If mPLUs Is Nothing OrElse mPLUs.Length <= 0 Then
            PonerPagina(0)
            Exit Sub
        End If
        ElemPorPag = Nhor * Nver
        Pos = 0
        For Each st As ModTiposTpv.EstructuraPLU In mPLUs
            If st.Codigo = Cod Then
                Exit For
            End If
            Pos = Pos + 1
        Next
        ' If no entry has the code, Pos ends equal to Length and the page is left unchanged.
        If Pos < mPLUs.Length Then
            ' Positions 0 to ElemPorPag - 2 lie on the first page, which keeps one cell for
            ' navigation. With 12 cells, positions 0-10 are page 0.
            If Pos <= ElemPorPag - 1 - 1 Then
                Pag = 0
            Else
                ' Drops the first page's ElemPorPag - 1 entries. Each later page then holds
                ' ElemPorPag - 2. With 12 cells, position 11 gives 0 \ 10 + 1 = page 1, and
                ' position 21 gives 10 \ 10 + 1 = page 2.
                Pos = Pos - (ElemPorPag - 1)
                'Calcular la página teniendo en cuenta que una tecla menos sirve de navegación
                Pag = Pos \ (ElemPorPag - 2) + 1

            End If
            PonerPagina(Pag)
        End If
    End Sub

    ''' <summary>Hace que el control reinicie sus valores para reutilizarlo sin tener que destruirlo. Lo utilizamos para la pantalla
    ''' de bombas cuando el operario cancela en la segunda hoja y tenemos que volver a visualizarla con sus cambios.</summary>
    Public Sub ReiniciaControl()
        ' The field is set directly, so the Multipagina setter's page reset and redraw flags
        ' do not run; EliminarPLUs still sets the page to 0.
        mMultipagina = False
        Me.SuspendLayout()
        EliminarPLUs()
        ResetPLUs()
        PonerPagina(0)
        Me.ResumeLayout()
    End Sub
#Region "Destructor"

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ''' <summary>Libera los recursos utilizados por el control (generalmente los creados por el usuario)</summary>
    ''' <remarks>
    ''' Procurar poner las liberaciones de memoria en try catch anidados 
    ''' para asegurarse de que una excepción del primero no impide la finalización del segundo
    ''' </remarks>
    Private Sub zLiberarRecursos()
        Try
            If Me.mPLUs IsNot Nothing Then
                Me.mPLUs = Nothing
                Me.mPLUs = Nothing
            End If
        Catch exc1 As Exception
            'Intentar no dejar prisioneros (sin escape a generales
        End Try
    End Sub 'zLiberarRecursos
#End Region

End Class
