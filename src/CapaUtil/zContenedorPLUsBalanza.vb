<System.Serializable()> _
<System.ComponentModel.DefaultProperty("PluWidth")> _
<System.ComponentModel.DefaultEvent("ClickPlu")> _
Partial Public Class zContenedorPLUsBalanza

    ''' <summary>
    ''' These codes are compared after Trim and ToUpper, so they must stay in upper case.
    ''' </summary>
    Private Const CodigoPluAvPag As String = "<NEXT>"
    Private Const CodigoPluRePag As String = "<PREV>"
    Private Const CodigoPluSalir As String = "<EXIT>"
    ''' <summary>
    ''' This is in seconds and is multiplied by 1000 for the timer interval.
    ''' </summary>
    Private Const SegundosSalir As Integer = 10

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' With Opaque set, Windows Forms paints no background, so OnPaint has to cover every
        ' pixel.
        Me.SetStyle(ControlStyles.Opaque, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.AllPaintingInWmPaint Or System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer, True)
        ' The grid itself never takes focus.
        Me.SetStyle(ControlStyles.Selectable, False)

        mImgPluWidth = 54
        mImgPluHeight = 54
        mPlusConSubtitulo = False

        mSepMinHor = 5
        mSepMinVer = 5
        mMargenHor = 10
        mMargenVer = 10
        mMultipagina = False 'Como defecto, que tenga solo una pantalla
        mPagina = 0
        ' mPLUs gets its one-element array here, before any property can call CalcularMaxPag.
        ResetPLUs()

        'Estilo del Borde
        mBorderColor = Color.Black
        mBorderRadius = 0
        mBorderSize = 1
        mBorderStyle = BorderStyle.FixedSingle
        mBackColorInt = Color.FromArgb(192, 192, 0)

        'Apariencia PLUS
        mPluColorDegradado = False
        mPluColorBorde = Color.Black
        mPluColorSubtitulo = Color.Black
        mPluTamanyoBorde = 1
        ' This keeps the family and style of the inherited font and only changes the size to 7
        ' points.
        Me.Font = New Font(Font.FontFamily, 7, Font.Style)

    End Sub

    Public Sub New(ByVal PLUs() As ModTiposTpv.EstructuraPLU)
        Me.New()
        ' The array is stored directly, without the PLUs setter, so no redraw flags are set and
        ' the page does not change.
        Me.mPLUs = PLUs
    End Sub

#Region " Eventos "
    ''' <summary>
    ''' Tiene lugar cuando se hace clic en un PLU (zPLUBalanza) del contenedor.
    ''' </summary>
    ''' <param name="PLU">El zPLUBalanza en que se ha hecho clic.</param>
    ''' <param name="e">argumentos del evento.</param>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Tiene lugar cuando se hace clic en un PLU (zPLUBalanza) del contenedor.")> _
    Public Event ClickPlu(ByVal PLU As zPLUBalanza, ByVal e As EventArgs)

    ''' <summary>
    ''' Tiene lugar cuando se hace clic en una tecla (zLaTecla) del contenedor.
    ''' </summary>
    ''' <param name="Tecla">La zLaTecla en que se ha hecho clic.</param>
    ''' <param name="e">argumentos del evento.</param>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Tiene lugar cuando se hace clic en una tecla (zLaTecla) del contenedor.")> _
    Public Event ClickTecla(ByVal Tecla As zLaTecla, ByVal e As EventArgs)

    ''' <summary>
    ''' Tiene lugar cuando se hace clic en la tecla/plu Salir.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Tiene lugar cuando se hace clic en la tecla/plu Salir.")> _
    Public Event ClickTeclaSalir()
#End Region

#Region "Propiedades"

#Region " Propiedades claves para la diferenciación del control "
    'Hay caras de que sean iguales, y esta será una propiedad única

    Private mImgPluWidth As Integer
    ''' <summary>
    ''' Ancho de los elementos contenidos en el Contenedor.
    ''' </summary>
    ''' <remarks>
    ''' El ancho de los elementos del contenedor sólo es utilizado para pintar el contenedor, pero los elementos (zPLUBalanza 
    ''' y zLaTecla) y los elementos del array de PLUs (EstructuraPLU) no se modifican nunca.
    ''' </remarks>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Ancho de los elementos contenidos en el Contenedor.")> _
    Public Property ImagenPluWidth() As Integer
        Get
            Return Me.mImgPluWidth
        End Get
        Set(ByVal Value As Integer)
            ' Zero or negative sizes are refused with ArgumentOutOfRangeException. An equal value
            ' causes no redraw.
            If Value <= 0 Then Throw New ArgumentOutOfRangeException("ImagenPluWidth", "El tamaño de la imagen debe ser mayor que cero")
            If Value <> Me.mImgPluWidth Then
                Me.mImgPluWidth = Value
                Me.NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

    Private mImgPluHeight As Integer
    ''' <summary>
    ''' Ancho de los elementos contenidos en el Contenedor.
    ''' </summary>
    ''' <remarks>
    ''' El ancho de los elementos del contenedor sólo es utilizado para pintar el contenedor, pero los elementos (zPLUBalanza 
    ''' y zLaTecla) y los elementos del array de PLUs (EstructuraPLU) no se modifican nunca.
    ''' </remarks>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Ancho de los elementos contenidos en el Contenedor.")> _
    Public Property ImagenPluHeight() As Integer
        Get
            Return Me.mImgPluHeight
        End Get
        Set(ByVal Value As Integer)
            If Value <= 0 Then Throw New ArgumentOutOfRangeException("ImagenPluHeight", "El tamaño de la imagen debe ser mayor que cero")
            If Value <> Me.mImgPluHeight Then
                Me.mImgPluHeight = Value
                Me.NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

    Private mPlusConSubtitulo As Boolean
    ''' <summary>
    ''' Devuelve o establece si los elementos del contenedor tendrán subtítulo debajo de la imagen.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Devuelve o establece si los elementos del contenedor tendrán subtítulo debajo de la imagen.")> _
    Public Property PlusConSubtitulo() As Boolean
        Get
            Return Me.mPlusConSubtitulo
        End Get
        Set(ByVal Value As Boolean)
            If Value <> Me.mPlusConSubtitulo Then
                Me.mPlusConSubtitulo = Value
                Me.NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

    Private mSepMinHor As Integer
    ''' <summary>
    ''' Separación horizontal mínima entre los elementos del Contenedor.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Separación horizontal mínima entre los elementos del Contenedor.")> _
    Public Property SeparacionMinimaHor() As Integer
        Get
            Return Me.mSepMinHor
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Throw New ArgumentOutOfRangeException("SeparacionMinimaHor", "La separación entre elementos no puede ser negativa")
            If Value <> Me.mSepMinHor Then
                Me.mSepMinHor = Value
                Me.NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

    Private mSepMinVer As Integer
    ''' <summary>
    ''' Separación vertical mínima entre los elementos del Contenedor.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Separación vertical mínima entre los elementos del Contenedor.")> _
    Public Property SeparacionMinimaVer() As Integer
        Get
            Return Me.mSepMinVer
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Throw New ArgumentOutOfRangeException("SeparacionMinimaVer", "La separación entre elementos no puede ser negativa")
            If Value <> Me.mSepMinVer Then
                Me.mSepMinVer = Value
                Me.NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

    Private mMargenHor As Integer
    ''' <summary>
    ''' Distancia entre el límite izquierdo del Contenedor y la primera columna de elementos y entre la última y el límite derecho.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Distancia entre el límite izquierdo del Contenedor y la primera columna de elementos y entre la última y el límite derecho.")> _
    Public Property MargenHor() As Integer
        Get
            Return Me.mMargenHor
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Throw New ArgumentOutOfRangeException("MargenHor", "El valor del margen no puede ser negativo")

            If Value <> Me.mMargenHor Then
                Me.mMargenHor = Value
                Me.NecesitaRedibujarControl(True)
            End If
        End Set
    End Property

    Private mMargenVer As Integer
    ''' <summary>
    ''' Distancia entre el límite superior del Contenedor y la primera fila de elementos y entre la última y el límite inferior.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Distancia entre el límite superior del Contenedor y la primera fila de elementos y entre la última y el límite inferior.")> _
    Public Property MargenVer() As Integer
        Get
            Return Me.mMargenVer
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Throw New ArgumentOutOfRangeException("MargenVer", "El valor del margen no puede ser negativo")

            If Value <> Me.mMargenVer Then
                Me.mMargenVer = Value
                Me.NecesitaRedibujarControl(True)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Margen de los botones de opciones del contenedor, tal como lo fija el diseñador.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    Public Property MarginBotonesOpciones As Integer

    Private mMultipagina As Boolean
    ''' <summary>
    ''' Devuelve y establece si el contenedor tendrá una sóla pantalla de elementos o más de una con los 
    ''' correspondientes botones de Siguiente y Anterior.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Devuelve y establece si el contenedor tendrá una sóla pantalla de elementos o más de una con los correspondientes botones de Siguiente y Anterior.")> _
    Public Property Multipagina() As Boolean
        Get
            Return Me.mMultipagina
        End Get
        Set(ByVal Value As Boolean)
            If Value <> Me.mMultipagina Then
                Me.mMultipagina = Value
                ' Leaving multi-page mode returns to page 0 with a single page before the count is
                ' recalculated.
                If Not Me.mMultipagina Then
                    Me.mPagina = 0
                    Me.NPaginas = 1
                End If
                Me.CalcularMaxPag()
                Me.NecesitaRedibujarControl(False, True)
            End If
        End Set
    End Property

    Private mPagina As Integer
    ''' <summary>
    ''' Devuelve o establece la página o pantalla actual en un contenedor Multipágina.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Devuelve o establece la página o pantalla actual en un contenedor Multipágina.")> _
    Public Property Pagina() As Integer
        Get
            Return Me.mPagina
        End Get
        Set(ByVal Value As Integer)
            ' In single-screen mode any value is taken as 0, so the setter then does nothing when
            ' already on page 0.
            If Not Me.mMultipagina Then Value = 0

            If Value <> Me.mPagina Then
                ' The negative check only runs when the value differs from the current page.
                If Value < 0 Then Throw New ArgumentOutOfRangeException("value", "El número de página debe ser mayor que cero")
                Me.mPagina = Value
                Me.PonerPagina(Value)
            End If
        End Set
    End Property

    Private mTeclaSalir As Boolean
    ''' <summary>
    ''' Devuelve y establece si el contenedor tendrá una tecla Salir.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Devuelve y establece si el contenedor tendrá una tecla Salir.")> _
    Public Property TeclaSalir() As Boolean
        Get
            Return Me.mTeclaSalir
        End Get
        Set(ByVal Value As Boolean)
            If Value <> Me.mTeclaSalir Then
                Me.mTeclaSalir = Value
                Me.RedibujarControl()
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Array de PLUs (en la forma de EstructuraPLU) que tiene el contenedor.")> _
    Public Property PLUs() As ModTiposTpv.EstructuraPLU()
        Get
            Return Me.mPLUs
        End Get
        Set(ByVal Value As ModTiposTpv.EstructuraPLU())
            ' The comparison is by reference. Assigning the same array again after changing its
            ' elements does nothing here; RedibujarControl re-applies an array in place.
            If Value IsNot Me.mPLUs Then
                Me.SuspendLayout()
                Me.NecesitaRedibujarControl(True, True)

                ' Nothing or an empty array leaves mPLUs as the one-element array from ResetPLUs,
                ' never Nothing.
                If Value Is Nothing OrElse Value.Length = 0 Then
                    Me.EliminarPLUs()
                    Me.ResetPLUs()
                Else
                    Me.AsignarArray(Value)
                End If

                ' Every accepted assignment returns to the first page.
                Me.PonerPagina(0)
                Me.ResumeLayout()
            End If
        End Set
    End Property
    Private mPLUs() As ModTiposTpv.EstructuraPLU
    Protected Sub ResetPLUs()
        ReDim Me.mPLUs(0)
    End Sub
    ''' <summary>
    ''' Returning False keeps the designer from writing the PLU array into the form's generated
    ''' code.
    ''' </summary>
    Protected Function ShouldSerializePLUs() As Boolean
        Return False
    End Function

#End Region 'Fin Propiedades claves

    Private mBorderColor As Color
    ''' <summary>
    ''' Color del borde del contenedor.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Color del borde del contenedor.")> _
    Public Property BorderColor() As Color
        Get
            Return mBorderColor
        End Get
        Set(ByVal Value As Color)
            If Value <> mBorderColor Then
                mBorderColor = Value
                ' The colour only matters for a FixedSingle border.
                If mBorderStyle = BorderStyle.FixedSingle Then
                    NecesitaRedibujarControl(True)
                End If
            End If
        End Set
    End Property

    Private mBorderRadius As Integer
    ''' <summary>
    ''' Radio de curvatura del borde (un radio de cero es un borde con esquinas cuadradas).
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Radio de curvatura del borde (un radio de cero es un borde con esquinas cuadradas).")> _
    Public Property BorderRadius() As Integer
        Get
            Return mBorderRadius
        End Get
        Set(ByVal Value As Integer)
            If Value <> mBorderRadius Then
                mBorderRadius = Value
                NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

    Private mBorderSize As Integer
    ''' <summary>
    ''' Tamaño en píxels de un borde de estilo FixedSingle (2D).
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Tamaño en píxels de un borde de estilo FixedSingle (2D).")> _
    Public Property BorderSize() As Integer
        Get
            Return mBorderSize
        End Get
        Set(ByVal Value As Integer)
            If Value <> mBorderSize Then
                ' Fixed3D borders are capped at 2 pixels. The BorderStyle setter applies the same
                ' cap when switching to Fixed3D.
                If (Value > 2) AndAlso (mBorderStyle = BorderStyle.Fixed3D) Then Value = 2
                mBorderSize = Value
                ' A size change repaints only when a border is shown.
                If mBorderStyle <> BorderStyle.None Then
                    NecesitaRedibujarControl(True)
                End If
            End If
        End Set
    End Property

    Private mBorderStyle As BorderStyle
    ''' <summary>
    ''' Especifica el estilo del borde de un control.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Especifica el estilo del borde de un control.")> _
    Public Property BorderStyle() As BorderStyle
        Get
            Return mBorderStyle
        End Get
        Set(ByVal Value As BorderStyle)
            If Value <> mBorderStyle Then
                If (Value = BorderStyle.Fixed3D) AndAlso (mBorderSize > 2) Then mBorderSize = 2
                mBorderStyle = Value
                NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

    'Propiedad backColor: color de fondo del control
    Private mBackColorInt As Color
    ''' <summary>
    ''' Color de fondo del componente por el lado exterior del borde hasta el límite del componente.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Color de fondo del componente por el lado exterior del borde hasta el límite del componente.")> _
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
            'No se admite el color transparente
            If Value <> MyBase.BackColor AndAlso Value <> Color.Transparent Then
                MyBase.BackColor = Value
                NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Color de fondo del control por el lado interior del borde.
    ''' </summary>
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Color de fondo del control por el lado interior del borde.")> _
    Public Property BackColorInterior() As Color
        Get
            Return mBackColorInt
        End Get
        Set(ByVal Value As Color)
            If Value <> mBackColorInt Then
                mBackColorInt = Value
                NecesitaRedibujarControl(True, False)
            End If
        End Set
    End Property

#End Region 'Fin Propiedades visuales

    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Número de PLUs que caben en el contenedor con la actual configuración de tamaños y márgenes.")> _
    Public ReadOnly Property Elementos() As Integer
        Get
            ' This is zero until a layout pass has fitted at least one element.
            Return Me.Nhor * Me.Nver
        End Get
    End Property

    Private mTipoVisualizacion As zPLUBalanza.enumTipoVisualizacion = zPLUBalanza.enumTipoVisualizacion.GráficoYLetras
    <System.ComponentModel.Category("Mireto")> _
    <System.ComponentModel.Description("Apariencia de los PLUs.")> _
    <ComponentModel.Bindable(True)> _
    Public Property TipoVisualizacion() As zPLUBalanza.enumTipoVisualizacion
        Get
            Return mTipoVisualizacion
        End Get
        Set(ByVal value As zPLUBalanza.enumTipoVisualizacion)
            If mTipoVisualizacion <> value Then
                mTipoVisualizacion = value
                Me.NecesitaRedibujarControl(False, True)
            End If
        End Set
    End Property

    Enum enumSeleccion
        Nada = 0
        Fila = 1
        Columna = 2
    End Enum
    Private mModoSeleccion As enumSeleccion = enumSeleccion.Nada
    Property zModoSeleccion() As enumSeleccion
        Get
            Return mModoSeleccion
        End Get
        Set(value As enumSeleccion)
            If value <> mModoSeleccion Then
                mModoSeleccion = value
                ' Changing the mode drops any selection and repaints only if a selection existed.
                If mFilaSeleccionada > -1 OrElse mColumnaSeleccionada > -1 Then
                    mFilaSeleccionada = -1
                    mColumnaSeleccionada = -1
                    Refresh()
                End If
            End If
        End Set
    End Property
    Private mColumnaSeleccionada As Integer = -1
    ReadOnly Property zColumnaSeleccionada() As Integer
        Get
            ' This reads as -1 unless the mode is Columna, whatever the field holds.
            If mModoSeleccion = enumSeleccion.Columna Then
                Return mColumnaSeleccionada
            Else
                Return -1
            End If
        End Get
    End Property
    Private mFilaSeleccionada As Integer = -1
    ReadOnly Property zFilaSeleccionada() As Integer
        Get
            If mModoSeleccion = enumSeleccion.Fila Then
                Return mFilaSeleccionada
            Else
                Return -1
            End If
        End Get
    End Property

    <System.ComponentModel.CategoryAttribute("MiretoPLUs"), _
     System.ComponentModel.DescriptionAttribute("Devuelve o establece si el color de fondo de los PLUs es liso o degradado.")> _
    Public Property ColorDegradadoPLUs() As Boolean
        Get
            Return Me.mPluColorDegradado
        End Get
        Set(ByVal Value As Boolean)
            If Value <> Me.mPluColorDegradado Then
                Me.mPluColorDegradado = Value
                Dim oControl As System.Windows.Forms.Control
                For Each oControl In Me.Controls
                    If TypeOf oControl Is zPLUBalanza Then
                        DirectCast(oControl, zPLUBalanza).ColorDegradado = Value
                    End If
                Next
            End If
        End Set
    End Property
    Private mPluColorDegradado As Boolean

    <System.ComponentModel.CategoryAttribute("MiretoPLUs"), _
     System.ComponentModel.DescriptionAttribute("Color del borde de la imagen de los PLUs.")> _
    Public Property ColorBordePLUs() As Color
        Get
            Return Me.mPluColorBorde
        End Get
        Set(ByVal Value As Color)
            If Value <> Me.mPluColorBorde Then
                Me.mPluColorBorde = Value
                Dim oControl As System.Windows.Forms.Control
                For Each oControl In Me.Controls
                    If TypeOf oControl Is zPLUBalanza Then
                        DirectCast(oControl, zPLUBalanza).ColorBorde = Value
                    End If
                Next
            End If
        End Set
    End Property
    Private mPluColorBorde As Color

    <System.ComponentModel.CategoryAttribute("MiretoPLUs"), _
     System.ComponentModel.DescriptionAttribute("Grueso en píxels del borde de la imagen de los PLUs.")> _
    Public Property TamanyoBordePLUs() As Integer
        Get
            Return Me.mPluTamanyoBorde
        End Get
        Set(ByVal Value As Integer)
            If Value <> Me.mPluTamanyoBorde Then
                Me.mPluTamanyoBorde = Value
                Dim oControl As System.Windows.Forms.Control
                For Each oControl In Me.Controls
                    If TypeOf oControl Is zPLUBalanza Then
                        DirectCast(oControl, zPLUBalanza).TamanyoBorde = Value
                    End If
                Next
            End If
        End Set
    End Property
    Private mPluTamanyoBorde As Integer

    <System.ComponentModel.CategoryAttribute("Mireto"), _
        System.ComponentModel.DescriptionAttribute("Color del texto del subtítulo de los PLUs")> _
    Public Property ColorSubtituloPLUs() As Color
        Get
            Return Me.mPluColorSubtitulo
        End Get
        Set(ByVal Value As Color)
            If Value <> Me.mPluColorSubtitulo Then
                Me.mPluColorSubtitulo = Value
                Dim oControl As System.Windows.Forms.Control
                For Each oControl In Me.Controls
                    If TypeOf oControl Is zPLUBalanza Then
                        DirectCast(oControl, zPLUBalanza).ColorSubtitulo = Value
                    End If
                Next
            End If
        End Set
    End Property
    Private mPluColorSubtitulo As Color

    <System.ComponentModel.Browsable(False)> _
    Public Shadows Property TabIndex() As Integer
        Get
            Return 0
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows Property TabStop() As Boolean
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

#Region "Miembros que gestionan que el control necesita ser recalculado o redibujado"
    Private mPaginaOld As Integer = -1
    Private mRecalcularApariencia, mDibujarPagina As Boolean

    Private Sub NecesitaRedibujarControl(ByVal Recalcular As Boolean, Optional ByVal DibujarPagina As Boolean = False)
        ' Recalcular always implies drawing the page too. The method only sets the two flags and
        ' never clears them, so (False, False) does nothing.
        If Recalcular Then
            Me.mRecalcularApariencia = True
            Me.mDibujarPagina = True
        End If
        If DibujarPagina Then Me.mDibujarPagina = True
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        Me.NecesitaRedibujarControl(True)
    End Sub

    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' Any exception, for example from a control without Parent, ends the paint for that pass
        ' without reaching the caller.
        Try
            'Dibujar borde y fondo
            Dim oBorde As zModTiposTPV.AparienciaBorde
            oBorde.EstiloBorde = Me.mBorderStyle
            oBorde.Color = Me.mBorderColor
            oBorde.RadioCurvatura = Me.mBorderRadius
            oBorde.Tamanyo = Me.mBorderSize
            zClsGraf.DibujarBordeYFondo(Me, pe, oBorde, Me.Parent.BackColor, Me.mBackColorInt)

            'Pintar el control
            DibujarControl(pe)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deshabilita todos los temas visuales y los sustituye por pintar sólo el color de fondo y pintando así el contenedor
    ''' estético que tiene detrás.
    ''' </summary>
    ''' <param name="pevent"></param>
    Protected Overrides Sub OnPaintBackground(ByVal pevent As PaintEventArgs)
        ' The background erase is skipped. Together with the Opaque style, OnPaint alone fills the
        ' whole area, which avoids a flash of the default background.
        Return
    End Sub

    Private Sub DibujarControl(ByVal pe As System.Windows.Forms.PaintEventArgs)
        If mModoSeleccion <> enumSeleccion.Nada Then
            Dim r As Rectangle
            If mModoSeleccion = enumSeleccion.Columna Then
                ' A column band spans the full height at the selected element's X, and a row band
                ' spans the full width at its Y. The band size uses ImagenPluWidth or
                ' ImagenPluHeight.
                r = New Rectangle(Me.mPosicionPluSeleccionado.X, 0, Me.ImagenPluWidth, Me.Height)
            Else
                r = New Rectangle(0, Me.mPosicionPluSeleccionado.Y, Me.Width, Me.ImagenPluHeight)
            End If
            ' Nothing is drawn while no row or column is selected, even when a selection mode is
            ' set.
            If (Me.mColumnaSeleccionada > -1 OrElse Me.mFilaSeleccionada > -1) Then
                ' Alpha 128 gives a half-transparent black.
                Dim b As New SolidBrush(Color.FromArgb(128, Color.Black))
                Dim l As New Pen(Color.Black, 2)
                l.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
                ' Inset alignment keeps the 2-pixel dotted outline inside the band rectangle.
                l.Alignment = System.Drawing.Drawing2D.PenAlignment.Inset
                pe.Graphics.FillRectangle(b, r)
                pe.Graphics.DrawRectangle(l, r)
                l.Dispose()
                b.Dispose()

            End If
        End If
    End Sub

    'Propiedades que calcula el control para su apariencia en el método siguiente
    Private Nhor, Nver As Integer
    Private NPaginas As Integer = 1
    Private PosicionPLUs(0, 0) As zModTiposTPV.Posicion
    Private mPosicionPluSeleccionado As Point
    'Calcula las posiciones a dar a los PLUs en el control según sus medidas
    'y un posible cambio de tamaño del control.
    Private Sub CalcularAparienciaControl()
        Dim BorderOffset As Integer
        If Me.mBorderStyle = BorderStyle.None Then
            BorderOffset = 0
        Else
            BorderOffset = Me.mBorderSize
        End If

        'Variables auxiliares que marcan las medidas que tiene el contenedor(Aux) dentro del borde, y las correspondientes
        'a cada elemento(Ele) con imagen y subtítulo(usando la función AnchoDelControl y AltoDelControl).
        Dim AuxAncho, Auxalto, EleAncho, Elealto As Integer
        ' BorderOffset is subtracted once for the whole width, not once per side.
        AuxAncho = Me.Width - BorderOffset - 2 * Me.mMargenHor
        Auxalto = Me.Height - BorderOffset - 2 * Me.mMargenVer
        EleAncho = zPLUBalanza.AnchoDelControl(Me.ImagenPluWidth)
        Elealto = zPLUBalanza.AltoDelControl(Me.ImagenPluHeight, Me.mPlusConSubtitulo)
        ' When the border and margins leave no room, or the element size is not positive, Nhor,
        ' Nver and PosicionPLUs keep the values of the last successful pass.
        If (AuxAncho <= 0 Or Auxalto <= 0) OrElse (EleAncho <= 0 Or Elealto <= 0) Then Exit Sub

        'Número de elementos que caben en horizontal y en vertical
        Nhor = (AuxAncho + Me.mSepMinHor) \ (EleAncho + Me.mSepMinHor)
        ' n elements with n - 1 gaps fit when n * Ele + (n - 1) * Sep <= Aux, which is the same as
        ' n * (Ele + Sep) <= Aux + Sep, hence the separation added on both sides. Example: Width
        ' 300, border 1 and margins 10 give AuxAncho 279. With EleAncho 60 and separation 5, Nhor
        ' is 284 \ 65 = 4.
        Nver = (Auxalto + Me.mSepMinVer) \ (Elealto + Me.mSepMinVer)

        ' This runs after Nhor and Nver are updated, so the page count uses the new grid.
        Me.CalcularMaxPag()

        'Enlazar Número máximo de elementos y Separación Mínima para colocar los PLUS
        If Nhor <= 0 Or Nver <= 0 Then Exit Sub
        'En este punto ya sabemos que caben elementos. Nver y Nhor determinan el máximo número de ellos, por lo que el
        'array con sus posiciones se puede redimensionar a nPosV x nPosH
        'Primero calcula la separación entre elementos.
        Dim Sep_real_ver, Sep_real_hor, Auxhor, Auxver As Integer

        'Si hay más de un elemento en cada fila o columna la separación real le damos un valor para que el siguiente
        'divida esta distancia entre el número de huecos que queden y los reparta los elementos, eso sí, a partir de
        'la fase de ajuste. La resta es el número de huecos que quedan libres y hay que multiplicar por el total de 
        'la separación mínima
        If Nhor > 1 Then
            ' Continuing the example: (279 - 4 * 60) / 3 = 13, so columns start at 10, 83, 156 and
            ' 229. The fit test used the minimum gap, so the spread gap is never smaller than
            ' mSepMinHor.
            Sep_real_hor = CInt(Math.Floor(CDbl(AuxAncho - Nhor * EleAncho) / (Nhor - 1)))
            Auxhor = 0
        Else
            ' With a single column the element is centred instead. "/" divides as Double and CInt
            ' rounds a .5 to the even integer, so 219 / 2 gives 110.
            Auxhor = CInt((AuxAncho - EleAncho) / 2)
            Sep_real_hor = 0
        End If
        If Nver > 1 Then
            Sep_real_ver = CInt(Math.Floor(CDbl(Auxalto - Nver * Elealto) / (Nver - 1)))
            Auxver = 0
        Else
            Auxver = CInt((Auxalto - Elealto) / 2)
            Sep_real_ver = 0
        End If

        'Si sólo hay una fila o columna, la separación real debe ser cero, y determinamos la separación auxliar para centrar 
        'los elementos en el control.

        ReDim Me.PosicionPLUs(Nver - 1, Nhor - 1)
        ' PosicionPLUs is indexed (row, column), with Nver rows and Nhor columns.
        Dim i, j As Integer

        'Ahora se fijan las posiciones.
        For i = 0 To Nver - 1
            'Valor constante en toda la fila
            Dim val_auxiliar As Integer
            val_auxiliar = Me.mMargenVer + i * (Elealto + Sep_real_ver) + Auxver
            For j = 0 To Nhor - 1
                'Bucle principal, dirección horizontal
                PosicionPLUs(i, j).Left = Me.mMargenHor + j * (EleAncho + Sep_real_hor) + Auxhor
                PosicionPLUs(i, j).Top = val_auxiliar

            Next j
        Next i

    End Sub

#End Region '------ Fin miembros de gestión del estado del control

#Region "Métodos públicos"
    Private Sub PonerPagina()
        PonerPagina(Me.mPagina)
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
        Tecla.Width = zPLUBalanza.AnchoDelControl(mImgPluWidth)
        Tecla.Height = zPLUBalanza.AltoDelControl(mImgPluHeight, mPlusConSubtitulo)
        Tecla.Funcion = Funcion
        Tecla.Text = Texto
        Controls.Add(Tecla)
        AddHandler Tecla.MouseDown, AddressOf PluMouseDown
    End Sub

    Private Sub CrearElementoPagina(ByVal st As ModTiposTpv.EstructuraPLU, ByVal Indice As Integer, ByVal fil As Integer, ByVal col As Integer)
        Dim p As New zPLUBalanza(st)
        p.TipoVisualizacion = mTipoVisualizacion
        p.Left = PosicionPLUs(fil, col).Left
        p.Top = PosicionPLUs(fil, col).Top
        p.IndiceEnContenedor = Indice
        Controls.Add(p)
        AddHandler p.MouseDown, AddressOf PluMouseDown
        AddHandler p.MouseUp, AddressOf PluMouseUp
    End Sub

    ''' <summary>
    ''' Añade un PLU al final del array de PLUs (PLUs) que tiene el contenedor.
    ''' </summary>
    ''' <param name="Estructura">El PLU que va a añadirse en la forma de EstructuraPLU.</param>
    ''' <remarks>
    ''' La posición del nuevo PLU en el array de PLUs se iguala a !! PLUs.GetUpperBound(0) + 1 !!, 
    ''' pero ojo porque Estructura.Index SIGUE con el valor que se le haya pasado en la llamada,
    ''' mientras que el Index de la zPLUBalanza asociada a ese nuevo PLU es la posición en el array y no 0.
    ''' </remarks>
    Public Sub AnyadirPLU(ByVal Estructura As ModTiposTpv.EstructuraPLU)

        ' This grows the array by one and keeps the existing entries. mPLUs must not be Nothing
        ' here.
        ReDim Preserve Me.mPLUs(Me.mPLUs.GetUpperBound(0) + 1)

        Me.mPLUs(Me.mPLUs.GetUpperBound(0)) = Estructura
        ' The page count is updated first, so the last-page check below counts the new element.
        Me.CalcularMaxPag()

        'Ahora recolocar todos los PLUs necesita un redibujado de área de cliente total.
        'esto sucede si estamos añadiendo los PLUS inicialmente.
        If Me.mPLUs.GetLength(0) = 2 Then
            'Ecribir el resto de propiedades como si estuviera añadiendo el primer PLU al contenedor
            Me.mPLUs(Me.mPLUs.GetUpperBound(0)).AnchoImagen = Me.mImgPluWidth
            Me.mPLUs(Me.mPLUs.GetUpperBound(0)).AltoImagen = Me.mImgPluHeight
            Me.mPLUs(Me.mPLUs.GetUpperBound(0)).Subtitulo = Me.mPlusConSubtitulo

            Me.NecesitaRedibujarControl(True)

            'Pone la página a cero y obliga al contenedor a que se recalcule y redibuje todo el contenedor
            Me.PaginaInicio()
        Else
            'Si ya hay más de un PLU asociado, sólo debe redibujarse el área los elementos que cambian de lugar y 
            'se ha añadido uno nuevo.
            'Pasándole a True el segundo parámetro se obliga a redibujar la página actual, aunque no haya tenido lugar un cambio de página
            'El último pliegue de elementos de la secuencia dibujada sufre modificaciones por la llegada de un nuevo elemento.
            If Me.mPagina = Me.NPaginas - 1 Then Me.NecesitaRedibujarControl(False, True)
        End If
    End Sub

    Public Sub ActualizarPLU(ByVal PLU As zPLUBalanza, ByVal Estructura As ModTiposTpv.EstructuraPLU)
        ' Only the three TipoElemento values handled below change anything. Any other type leaves
        ' the element untouched.
        If Estructura.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLU Then
            PLU.SuspendLayout()

            'Si el control PLU no tiene asignada la Estructura (es decir, ha sido modificado o es nuevo) hay que asignar el ancho
            'y el alto de los plus contenidos en el contenedor. Esto sucederá siempre al borrar una tecla en la eliminación de un botón
            'en la programación del mismo.
            PLU.AltoImagen = Me.mImgPluHeight
            ' The image size always comes from the container, not from Estructura.
            PLU.AnchoImagen = Me.mImgPluWidth

            'Hay que proceder con cuidado, el orden de las propiedades de la zPLUBalanza es importante, 
            'pues su asignación modifica la estructura del PLU

            ' 2º El nuevo código, que abarca los tres primeros caracteres.

            PLU.Codigo = Estructura.Codigo

            ' 4º El color de fondo
            PLU.ColorFondo = Estructura.ColorFondo

            ' 5º El color de las letras que dependen del anterior
            PLU.ColorLetra = Estructura.ColorLetra

            ' 6º Los datos que serán pintados
            PLU.Foto = Estructura.Foto

            PLU.TextoLinea1 = Estructura.TextoLinea1
            PLU.TextoLinea2 = Estructura.TextoLinea2
            PLU.TextoLinea3 = Estructura.TextoLinea3

            ' 7º Y las características del subtítulo, en primer lugar si está o no presente:
            PLU.Subtitulo = Me.mPlusConSubtitulo
            PLU.TextoSubtitulo = Estructura.TextoSubtitulo
            PLU.ResumeLayout()

            'Lo último asignarles a lo que tiene el array, la estructura pasada.
            Me.mPLUs(PLU.IndiceEnContenedor) = PLU.Estructura
        ElseIf Estructura.TipoElemento = ModTiposTpv.ElementosMaxipantalla.TeclaMaxipantalla Then

            ' The key replaces the PLU in the same slot, with fixed grey gradient colours and the
            ' container's font.
            Dim Tecla As New zLaTecla

            'Transfomar plu en tecla y actualizar zPLUBalanza y array para 
            Tecla.Bounds = PLU.Bounds
            Tecla.Funcion = ModTiposTpv.FuncionesTpv.TpvMaxipantalla
            Tecla.CodigoEnlace = Estructura.CodigoEnlace
            Tecla.Text = Estructura.TextoLinea1
            Tecla.Text2 = Estructura.TextoLinea2
            Tecla.EstiloTecla = zModTiposTPV.EstilosTecla.Grafico
            Tecla.ColorExtInicial = Color.FromArgb(242, 242, 242)
            Tecla.ColorExtFinal = Color.FromArgb(118, 118, 118)
            Tecla.ColorBiselInicial = Color.FromArgb(177, 177, 177)
            Tecla.ColorBiselFinal = Color.FromArgb(212, 212, 212)
            Tecla.ColorIntInicial = Color.FromArgb(235, 235, 235)
            Tecla.ColorIntFinal = Color.FromArgb(124, 124, 124)
            Tecla.ColorSombra = Color.FromArgb(46, 46, 46)
            Tecla.Font = Me.Font

            'Eliminamos el plu correspondiente de los controles del contenedor
            Me.Controls.RemoveAt(PLU.IndiceEnContenedor)
            'Volvemos a añadir la tecla
            Me.Controls.Add(Tecla)
            ' Add appends the key at the end, so it is moved back to the slot the removed PLU
            ' held. The position in Controls has to match the index in mPLUs, because PluClick,
            ' BorrarTecla and PulsarPLU(Index) all find an element by its child index.
            Me.Controls.SetChildIndex(Tecla, PLU.IndiceEnContenedor)
            ' Only MouseDown is wired, which is all PluClick needs.
            AddHandler Tecla.MouseDown, AddressOf PluMouseDown

            ' IndiceEnContenedor is read from PLU here and on the next lines, so these lines must
            ' stay before PLU.Dispose.
            Estructura.Index = PLU.IndiceEnContenedor
            Tecla.IndiceEnContenedor = PLU.IndiceEnContenedor
            Me.mPLUs(PLU.IndiceEnContenedor) = Estructura

            PLU.Dispose()
            PLU = Nothing
            Tecla = Nothing
        ElseIf Estructura.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLUVacio Then
            'poner zPLUBalanza vacio
            'poner el PLU vacio en su elemento de la lista

            'Asignamos  las propiedades de letras y fondo igual que en el original para que el cambio entre zPLUBalanza 
            'y tecla tenga lugar sin cambios aparentes.
            PLU.SuspendLayout()
            ' The blank slot uses the container's interior colour so that it matches the
            ' background.
            PLU.ColorFondo = Me.mBackColorInt
            PLU.ColorBorde = Color.Black
            PLU.TextoLinea1 = ""
            PLU.TextoLinea2 = ""
            PLU.TextoLinea3 = ""
            PLU.TextoSubtitulo = ""
            PLU.Foto = ""
            PLU.Codigo = ""
            PLU.ResumeLayout()
            'Realizar la estructura
            Dim Aux As New ModTiposTpv.EstructuraPLU
            Aux.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLUVacio
            Aux.Foto = ""
            Aux.TextoLinea1 = ""
            Aux.TextoLinea2 = ""
            Aux.ColorFondo = Me.mBackColorInt
            Aux.AltoImagen = Me.mImgPluHeight
            Aux.AnchoImagen = Me.mImgPluWidth
            Aux.Codigo = ""
            Me.mPLUs(PLU.IndiceEnContenedor) = Aux

            'Asignamos el tipo de visualización, que no tiene nada que ver con los textos, sólo no tiene dibujado, fondos y bordes los PLUS
            PLU.TipoVisualizacion = Me.mTipoVisualizacion
        End If
    End Sub

    ''' <summary>
    ''' Elimina una tecla del contenedor y ajusta el array de Plus correspondiente.
    ''' </summary>
    ''' <param name="tecla">La Tecla a eliminar.</param>
    ''' <remarks>
    ''' El método convierte la tecla en un PLUVacio, que posteriormente será ajustado en la llamada a ActualizarPLU desde 
    ''' el DragDrop del contenedor.
    ''' </remarks>
    Public Sub BorrarTecla(ByVal tecla As zLaTecla)
        Dim Estructura As New ModTiposTpv.EstructuraPLU
        Estructura.AltoImagen = Me.mImgPluHeight
        Estructura.AnchoImagen = Me.mImgPluWidth
        Estructura.TipoElemento = ModTiposTpv.ElementosMaxipantalla.PLUVacio
        Estructura.Codigo = ""
        Estructura.TextoLinea1 = ""
        Estructura.TextoLinea2 = ""
        Estructura.TextoLinea3 = ""
        Estructura.Foto = ""
        Estructura.CodigoEnlace = 0
        ' IndexOf returns -1 when tecla is not a child of this container, and the array write
        ' below then fails.
        Estructura.Index = Me.Controls.IndexOf(tecla)
        ' The PLUs getter returns mPLUs itself, so this writes into the current array without
        ' going through the setter and its reset to page 0.
        Me.PLUs(Me.Controls.IndexOf(tecla)) = Estructura

        Me.NecesitaRedibujarControl(False, True)
        Me.PonerPagina()
    End Sub

    Public Sub PaginaAdelante()
        ' This does nothing in single-screen mode or on the last page.
        If Not Me.mMultipagina OrElse Me.mPagina >= Me.NPaginas - 1 Then Exit Sub
        Me.PonerPagina(Me.mPagina + 1)
    End Sub

    Public Sub PaginaAtras()
        ' This does nothing in single-screen mode or on the first page.
        If Not Me.mMultipagina OrElse Me.mPagina <= 0 Then Exit Sub
        Me.PonerPagina(Me.mPagina - 1)
    End Sub

    Public Sub PaginaInicio()
        If Me.mPagina <> 0 Then Me.PonerPagina(0)
    End Sub

    Public Sub PaginaFin()
        ' With NPaginas of 1 this asks for page 0.
        If Me.mPagina <> Me.NPaginas - 1 Then Me.PonerPagina(Me.NPaginas - 1)
    End Sub

    ''' <summary>
    ''' Similar al evento ClickPLU
    ''' </summary>
    ''' <param name="Index">Index del PLU dentro del contenedor.</param>
    ''' <remarks>No comprueba el rango de PLUs.</remarks>
    Public Sub PulsarPLU(ByVal Index As Integer)
        Try
            ' A key (zLaTecla) or an index outside Controls makes the lookup or cast throw. The
            ' exception is caught and no event is raised.
            Dim PLU As zPLUBalanza = DirectCast(Me.Controls(Index), zPLUBalanza)
            RaiseEvent ClickPlu(PLU, New EventArgs)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Similar al evento ClickPLU.
    ''' </summary>
    ''' <param name="Codigo">Código del PLU(zPLUBalanza) al que se quiere acceder.</param>
    Public Sub PulsarPLU(ByVal Codigo As String)
        Dim Aux As ModTiposTpv.EstructuraPLU
        For Each Aux In Me.mPLUs
            If Aux.Codigo = Codigo Then
                ' The event gets a new zPLUBalanza built from the structure, not the child control
                ' on screen. Special codes are not intercepted here, and with no match no event is
                ' raised.
                Dim Plu As New zPLUBalanza(Aux)
                RaiseEvent ClickPlu(Plu, New EventArgs)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Redibuja el contendor tanto paa visualizar los plus en caso de modificación como para visualizar
    ''' las teclas que permiten la programación en tiempo real.
    ''' </summary>
    Public Sub RedibujarControl()
        Me.SuspendLayout()
        Me.NecesitaRedibujarControl(True, True)

        If Me.mPLUs Is Nothing OrElse Me.mPLUs.Length = 0 Then
            Me.EliminarPLUs()
            Me.ResetPLUs()
        Else
            ' Passing True rewrites the image size and subtitle flag of every entry that has a
            ' code. Afterwards the page goes back to 0.
            Me.AsignarArray(Me.mPLUs, True)
        End If

        Me.PonerPagina(0)
        Me.ResumeLayout()
    End Sub

    'Funciones privadas auxiliares para el manejo de la pantalla multiple y las pulsaciones en teclasycontenedor
    Private Function PaginaDelElemento(ByVal Index As Integer) As Integer
        Dim i, Nmax As Integer
        Nmax = Nhor * Nver
        ' Single-screen mode always answers page 0, whatever the index.
        If Not Me.mMultipagina Then Return 0

        ' Worked example with Nmax of 12: indexes 0 to 10 give page 0. Indexes 11 to 20 give page
        ' 1, because the range for i = 1 is 11 to 20, and 21 to 30 give page 2. Anything past the
        ' last range falls back to the last page.
        If Index <= Nmax - 2 Then
            Return 0
        Else
            For i = 1 To NPaginas - 1
                If Index >= (Nmax - 2) * (i - 1) + Nmax - 1 And Index <= (Nmax - 2) * (i + 1) Then Return i
            Next
            Return NPaginas - 1
        End If
    End Function

    'Area de gestión del array de PLUs
    Private Sub AsignarArray(ByVal PLUs() As ModTiposTpv.EstructuraPLU, Optional ByVal ForzarRedibujado As Boolean = False)
        Dim i As Integer

        Me.mPLUs = PLUs

        If ForzarRedibujado Then
            'Para cada PLU con código, el siguiente fragmento intenta ajustar el ancho a la actual separación
            For i = 0 To (PLUs.GetLength(0) - 1) Step 1
                ' Entries with an empty code keep their own sizes.
                If PLUs(i).Codigo <> "" Then
                    PLUs(i).AnchoImagen = Me.mImgPluWidth
                    PLUs(i).AltoImagen = Me.mImgPluHeight
                    PLUs(i).Subtitulo = Me.mPlusConSubtitulo
                End If
            Next
        End If
        Me.CalcularMaxPag()
    End Sub

    ''' <summary>
    ''' Calcula el Número de Páginas.
    ''' </summary>
    ''' <remarks>Leer comentarios de mMultipagina.</remarks>
    Private Sub CalcularMaxPag()
        Dim TotalElems, ElemsPagina As Integer

        'No se definen la propiedades del contenedor si no cabe ni un elemento en el control.
        'n soportará un array de PLUs hasta que la separación del contenedor y sus márgenes permita que quepa algún PLU
        'en su interior.
        If Not Me.mMultipagina Then
            ' Single-screen mode always reports one page, whatever the array size.
            Me.NPaginas = 1
            Exit Sub
        End If

        ' The count is one more than the array length. ResetPLUs leaves a one-element array, so
        ' even a cleared container counts 2 here.
        TotalElems = Me.mPLUs.GetLength(0) + 1
        ElemsPagina = Nhor * Nver
        ' Example: with 12 slots there is one page for up to 10 array entries, which is a
        ' TotalElems of 11.
        If TotalElems <= ElemsPagina - 1 Then
            Me.NPaginas = 1
        Else
            'Controlar el overflow en un contenedor de maxipantalla, lo mínimo devuelve el tamaño máximo.
            Try
                ' Worked example with a 4 x 3 grid: ElemsPagina is 12, and 30 PLUs give TotalElems
                ' 31, so NPaginas is (31 - 12) \ 10 + 2 = 3. The formula counts ElemsPagina - 2
                ' elements for each page after the first. With ElemsPagina of 2 the divisor is
                ' zero, the integer division throws, and the Catch leaves a single page.
                Me.NPaginas = ((TotalElems - ElemsPagina) \ (ElemsPagina - 2)) + 2
            Catch
                Me.NPaginas = 1
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Elimina todos los PLUs y cualquier otro control asignado al contenedor.
    ''' </summary>
    ''' <remarks>
    ''' No sólo elimina los zPLUBalanza que debe, sino también cualquier otro control que esté asignado dentro del contenedor.
    ''' Esta es una excepción clara al uso habitual de las herramientas del IDE, pero necesaria aquí.
    ''' </remarks>
    Private Sub EliminarPLUs()
        Dim i As Integer
        ' Removing from the end keeps the indexes of the controls not yet visited unchanged.
        For i = Me.Controls.Count - 1 To 0 Step -1
            Dim oControl As Control
            oControl = Me.Controls.Item(i)
            ' Every child is removed, but the handler is detached only from PLUs and keys.
            If TypeOf oControl Is zPLUBalanza Or TypeOf oControl Is zLaTecla Then
                RemoveHandler oControl.MouseDown, AddressOf PluMouseDown
            End If
            Me.Controls.RemoveAt(i)
            oControl.Dispose()
        Next
        mPagina = 0
    End Sub
#End Region 'fin métodos públicos

#Region "Métodos que intervienen en la gestión de pulsaciones y clicks"
    Private WithEvents TimerPulsacion As New System.Windows.Forms.Timer

    ''' <summary>
    ''' Comprueba si se ha pulsado con el ratón sobre un PLU
    ''' </summary>
    Private Sub PluMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Elements react on MouseDown rather than Click, so the action happens as soon as the
        ' button is pressed.
        Me.PluClick(sender, Nothing)
    End Sub

    Private Sub PluMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Me.TimerPulsacion.Enabled = False
    End Sub

    ''' <summary>
    ''' Gestiona la pulsación sobre un PLU o una tecla del contenedor.
    ''' </summary>
    ''' <param name="sender">El PLU en el que se realizó click, no puede ser No.</param>
    ''' <param name="e">argumentos del evento.</param>
    Private Sub PluClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim oCtrl As Control
        Dim i As Integer

        If mModoSeleccion <> enumSeleccion.Nada Then
            oCtrl = CType(sender, Control)
            ' Row and column come from the child index. With Nhor of 4, index 9 is row 2, column
            ' 1.
            i = Me.Controls.IndexOf(oCtrl)
            If mModoSeleccion = enumSeleccion.Columna Then
                mFilaSeleccionada = -1
                mColumnaSeleccionada = i Mod Nhor
            Else
                mFilaSeleccionada = i \ Nhor
                mColumnaSeleccionada = -1
            End If
            ' DibujarControl draws the highlight band from this location.
            Me.mPosicionPluSeleccionado = oCtrl.Location
            Refresh()
        End If

        If TypeOf sender Is zLaTecla Then
            Dim oTecla As zLaTecla
            oTecla = CType(sender, zLaTecla)
            If oTecla.Funcion = ModTiposTpv.FuncionesTpv.AnteriorHor Then PaginaAtras()
            If oTecla.Funcion = ModTiposTpv.FuncionesTpv.SiguienteHor Then PaginaAdelante()
            ' When called from PluMouseDown, e is Nothing, and that Nothing is what ClickTecla and
            ' ClickPlu handlers receive.
            If oTecla.Funcion = ModTiposTpv.FuncionesTpv.TpvMaxipantalla Then RaiseEvent ClickTecla(oTecla, CType(e, EventArgs))
            If oTecla.Funcion = ModTiposTpv.FuncionesTpv.Salir Then
                ' The exit key does not raise ClickTeclaSalir at once. It starts the timer, and
                ' the event comes SegundosSalir seconds (10 000 ms) later from
                ' TimerPulsacion_Tick.
                TimerPulsacion.Interval = SegundosSalir * 1000
                TimerPulsacion.Enabled = True
            End If
        End If

        If TypeOf sender Is zPLUBalanza Then
            Dim oPlus As zPLUBalanza = DirectCast(sender, zPLUBalanza)
            ' Matched codes are handled here and never reach ClickPlu.
            If oPlus.Codigo.Trim.ToUpper = CodigoPluAvPag Then
                PaginaAdelante()
            ElseIf oPlus.Codigo.Trim.ToUpper = CodigoPluRePag Then
                PaginaAtras()
            ElseIf oPlus.Codigo.Trim.ToUpper = CodigoPluSalir Then
                TimerPulsacion.Interval = SegundosSalir * 1000
                TimerPulsacion.Enabled = True
            Else
                RaiseEvent ClickPlu(DirectCast(sender, zPLUBalanza), e)
            End If
        End If
    End Sub

    Private Sub TimerPulsacion_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerPulsacion.Tick
        ' The timer is disabled before raising, so the event fires once per started countdown.
        TimerPulsacion.Enabled = False
        RaiseEvent ClickTeclaSalir()
    End Sub

#End Region  'métodos que utiliza el evento click de la zPLUBalanza

#Region "Administración de estados visual del contenedor"

    Private Class EstadoVisual
        Public Identificador As String
        Public PLUs() As ModTiposTpv.EstructuraPLU
        Public Pagina As Integer
        Public BackColorInterior As Color
    End Class

    Private Class ListaEstadoVisual
        Public mEstado() As EstadoVisual

        Public Sub Guardar(ByVal Estado As EstadoVisual)
            If mEstado Is Nothing Then
                ReDim mEstado(0)
                mEstado(0) = Estado
                Exit Sub
            End If

            Dim e As EstadoVisual, l As Integer
            For Each e In mEstado
                ' A state with the same name is overwritten in place. Names are compared exactly.
                If e.Identificador = Estado.Identificador Then
                    e.PLUs = Estado.PLUs
                    e.Pagina = Estado.Pagina
                    e.BackColorInterior = Estado.BackColorInterior
                    Exit Sub
                End If
            Next

            l = mEstado.GetUpperBound(0) + 1
            ReDim Preserve mEstado(l)
            mEstado(l) = Estado
        End Sub

        Public Function Recuperar(ByVal nombre As String) As EstadoVisual
            Dim e As EstadoVisual
            If mEstado Is Nothing Then Return Nothing
            For Each e In mEstado
                If e.Identificador = nombre Then
                    Return e
                End If
            Next
            ' An unknown name gives Nothing, and EstadoGraficoRecuperar then leaves the control
            ' unchanged.
            Return Nothing
        End Function
    End Class
    Private mListaEstadoVisual As New ListaEstadoVisual

    Public Sub EstadoGraficoGuardar(ByVal nombre As String)
        Dim Estado As New EstadoVisual
        Estado.Identificador = nombre
        ' The array reference is stored, not a copy, so later in-place edits made by ActualizarPLU
        ' or BorrarTecla also change the saved state.
        Estado.PLUs = Me.mPLUs
        Estado.Pagina = Me.mPagina
        Estado.BackColorInterior = Me.mBackColorInt

        mListaEstadoVisual.Guardar(Estado)
    End Sub

    Public Sub EstadoGraficoRecuperar(ByVal nombre As String)
        Dim Estado As EstadoVisual
        Estado = mListaEstadoVisual.Recuperar(nombre)
        If Estado IsNot Nothing Then
            ' PLUs must be restored before Pagina, because the PLUs setter always returns to page
            ' 0. If the saved array is the current one, the PLUs setter does nothing.
            Me.BackColorInterior = Estado.BackColorInterior
            Me.PLUs = Estado.PLUs
            Me.Pagina = Estado.Pagina
        End If
    End Sub
#End Region 'del área que guarda los estados visuales al programar con la propiedad Dock = fill

    ''' <summary>
    ''' Pone la página que contiene el plu con el código pasado
    ''' </summary>
    ''' <param name="Cod">Código del plu a buscar.</param>
    ''' <remarks>El código se busca en el array de Plus, por lo que sólo se usa en plantillas.</remarks>
    Public Sub PaginaDelPlu(ByVal Cod As String)
        ' Single-screen mode has only page 0.
        If Not Me.mMultipagina Then
            PonerPagina(0)
            Exit Sub
        End If

        If Me.mPLUs Is Nothing OrElse Me.mPLUs.Length <= 0 Then
            PonerPagina(0)
            Exit Sub
        End If

        Dim ElementosVis As Integer = Me.Nhor * Me.Nver
        Dim i As Integer = 0

        Dim plu As ModTiposTpv.EstructuraPLU
        ' The loop stops at the first element whose code matches, so with duplicate codes the
        ' earlier one decides the page. When nothing matches, i ends equal to mPLUs.Length and no
        ' page is set.
        For Each plu In Me.mPLUs
            If plu.Codigo = Cod Then
                Exit For
            End If
            i += 1
        Next

        If i < Me.mPLUs.Length Then
            'Para que el algoritmo funcione siempre que el código esté dentro del último grupo no completo, por ejemplo dentro de la última
            'página, hay que convertir el dato i dentro del rango y despejar Qpaginas. El dato important no es el que coincide con alguna
            'de las fronteras; en ese caso, fiándonos de la inicialización del for, tenemos que i cumple a la vez TOP e i1=i1+(ElemsPag-2)*QPag+1
            'por lo tanto QPag=0, es decir, la primera. Con la misma lógica i1=(ElemsPagina-2) da QPag=0 y se buscaría correctamente en la primera página.
            '
            'Metemos i dentro del rango del último grupo: en las elecciones que tenemos siempre quedan más elementos hacia atrás
            'en el último grupo no completo que en toda la serie anterior, por lo que al meter i en el grupo sigue cumpliendo la forma i1.
            '
            '0<= i1 <= (ElemsPagina-2)-1, resta (ElemsPagina-2)+1
            '-(ElemsPagina-2)  <=  i1 - (ElemsPagina-2) - 1  <= -2
            '(ElemsPagina-2) <= (ElemsPagina-2) + i1-(ElemsPagina-2) - 1 <= (ElemsPagina-2) - 2
            '                 (ElemsPagina-2) <= i1 <= 2(ElemsPagina-2) - 2
            '
            'La siguiente corrección resuelve ese problema.
            Dim QPag As Integer
            ' Worked example with ElementosVis of 12: indexes 0 to 10 give page 0. Index 11
            ' becomes 0 and gives page 1, index 20 becomes 9 and still gives page 1, and index 21
            ' becomes 10 and gives page 2.
            If i <= ElementosVis - 1 - 1 Then 'Así se restringe al primer rectángulo lleno, es decir, la primera página.
                QPag = 0
            Else
                i = i - (ElementosVis - 1)  'Sólo lo restamos allí donde hay al menos dos páginas.
                QPag = (i \ (ElementosVis - 2)) + 1
            End If

            PonerPagina(QPag)
        End If
    End Sub

    ''' <summary>
    ''' Redibuja el control y elimina todos los zpluBalanza y teclas asociados.
    ''' </summary>
    Public Sub ReiniciaControl()
        ' The field is written directly, so the work done by the Multipagina setter does not run
        ' here.
        Me.mMultipagina = False
        Me.SuspendLayout()
        Me.EliminarPLUs()
        Me.ResetPLUs()
        Me.PonerPagina(0)
        Me.ResumeLayout()
    End Sub

#Region " Rutina IDisposable estándar "

    ''' <summary>
    ''' This guards zLiberarRecursos so that a second Dispose does not repeat it.
    ''' </summary>
    Private disposedValue As Boolean = False        'Para detectar llamadas redundantes

    ''' <summary>
    ''' Realiza la main parte de la liberación de recursos (lugar donde poner opcionalmente el código).
    ''' No debes culpar al método Dispose de contener todo el código necesario para la liberación de
    ''' recursos de la clase, pues en la mayoría de los casos ese método se hereda y su única 
    ''' finalidad es la de llamar a éste método, que es el que realmente contiene ese código.
    ''' </summary>
    Private Sub zLiberarRecursos()
        ' Liberar recursos compartidos
        Try
            'En nuestro caso sólo hay propiedades con código de automatización que liberar
            If Me.mPLUs IsNot Nothing Then Me.mPLUs = Nothing

        Catch ex As Exception
        End Try
    End Sub

#End Region 'Rutina IDisposable estándar

End Class
