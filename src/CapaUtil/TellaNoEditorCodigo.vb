' Extends the Infragistics UltraCombo into a code-entry box that looks codes up in a database
' table. The configured table, column list and filter feed a DataTable that is refilled each time
' the list opens. An optional search dialog and a maintenance-form link can supply or edit the
' code, and an optional disabled button on the right shows a description read by a scalar query.
' The Cfg properties come from the designer or from RestriccionAsignar, and OnCreateControl turns
' them into the right-hand buttons. Opening the list needs FijarEsteticaColumnas to build the
' columns and fill list first; FireBeforeDropDown then loads rows, and FireAfterCloseUp refreshes
' the label, writes bindings and empties the table.
Imports System.ComponentModel

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

''' <summary>
''' DefaultBindingProperty points simple data binding at the shadowed Value property rather than
''' Text, so in numeric mode a bound field receives DBNull when the box is empty and a Decimal
''' otherwise.
''' </summary>
<DefaultBindingProperty("Value")> Public Class TellaNoEditorCodigo
    Inherits UltraCombo

#Region "Declaraciones"

    ''' <summary>
    ''' Each event passes Cancel by reference; a handler that sets it to True stops the search
    ''' dialog, the combo opening or the maintenance link before anything is shown or loaded.
    ''' </summary>
    Public Event AntesLanzarBuscador(ByRef Cancel As Boolean)
    Public Event AntesLanzarCombo(ByRef Cancel As Boolean)
    Public Event AntesEnlaceMto(ByRef Cancel As Boolean)

    ''' <summary>
    ''' Numerico restricts typing to unshifted digits and makes Value a Decimal, or DBNull when
    ''' empty; AlfaNumerico accepts any text and returns it as a string.
    ''' </summary>
    Public Enum enumTipoBuscadorCodigo
        Numerico
        AlfaNumerico
    End Enum

    'Configuración de la propiedad
    Private mTipoBuscador As enumTipoBuscadorCodigo
    ''' <summary>
    ''' Column list for the drop-down, which may contain "AS" aliases that become the column
    ''' captions.
    ''' </summary>
    Private sColumnasSQL As String
    ''' <summary>
    ''' Alias-free form of sColumnasSQL used in the fill query; it is set only by
    ''' zFijarColumnasDataTableGrid, so it stays empty until FijarEsteticaColumnas has run.
    ''' </summary>
    Private sColumnasSQL_Fill As String
    Private sTablaSQL As String
    Private sWhereSQL As String
    ''' <summary>
    ''' Comma-separated widths counted in characters, one per list column, in the same order as
    ''' sColumnasSQL.
    ''' </summary>
    Private sAnchoColumnas As String
    Private bVerCombo As Boolean
    Private bVerBuscador As Boolean
    Private bVerLabelInfo As Boolean
    Private bVerConexMto As Boolean
    Private sLabelTablaSQL As String
    Private sLabelColumnaBuscarSQL As String
    Private sLabelColumnaMostrarSQL As String
    Private mLabelColor As Color
    Private mLabelAncho As Integer
    ''' <summary>
    ''' Search-dialog columns as configured, aliases included; the _Fill field below holds the
    ''' alias-free keys actually passed to zFormBuscador.
    ''' </summary>
    Private sBuscarColumnasSQL As String
    Private sBuscarColumnasSQL_Fill As String
    Private sBuscarAnchoColumnas As String
    Private sBuscarOrderBySQL As String
    ''' <summary>
    ''' When True, accepting a value through the list or the search dialog also sends a keystroke
    ''' after the bindings are written.
    ''' </summary>
    Private bBuscarEnlazado_A_Clave As Boolean
    ''' <summary>
    ''' Form type instantiated by zProcesoEnlaceMto when no menu command is configured.
    ''' </summary>
    Private mFormEnlace As Type
    Private sComandoMenuGeneral As String

    'Variables de control de procesos internos
    Private ValorAntesDropDown As Object
    ''' <summary>
    ''' Shared by the grid layout, whose columns are built in zFijarColumnasDataTableGrid, and the
    ''' row loading in FireBeforeDropDown; rows are cleared again after every close-up.
    ''' </summary>
    Private Dt As DataTable
    Private BtnCombo As EditorButton
    Private BtnBuscador As EditorButton
    Private BtnConexMto As EditorButton
    Private BtnLabelInfo As EditorButton
    Private taBusqueda As zTableAdapter
    ''' <summary>
    ''' Cache key of the last description query; it holds the SQL literal of the value, so an
    ''' unchanged value does not query again.
    ''' </summary>
    Private UltimoValorLeido As String = ""

    'Objetos compartidos entre controles
    Private Shared SharedFuenteModelo As Drawing.Font
    Private Shared SharedFiltroCrearControlSinDropDownPorDefecto As NoDropDownButtonCreationFilter
    Private Shared SharedButtonAppearance As Appearance '-- Compartimos la appearance entre todos los controles

    'Objetos compartidos entre controles: Carga de datos para label info
    Private Shared ReadOnly lockBDLabelInfo As New Object()

#End Region

    ''' <summary>
    ''' Creates the shared creation filter and button appearance on first use, then runs every Reset
    ''' method. This makes the runtime defaults equal the values the ShouldSerialize methods treat
    ''' as default, which the designer therefore leaves out of generated code.
    ''' </summary>
    Public Sub New()

        '-- El BackColor para los botones si está deshabilitado el combo por defecto es gris claro, pero si está activo no...
        '-- Con este filtro siempre tenemos la misma apariencia
        If SharedFiltroCrearControlSinDropDownPorDefecto Is Nothing Then
            SharedFiltroCrearControlSinDropDownPorDefecto = New NoDropDownButtonCreationFilter()
        End If
        MyClass.CreationFilter = SharedFiltroCrearControlSinDropDownPorDefecto

        If SharedButtonAppearance Is Nothing Then
            SharedButtonAppearance = New Appearance
            Dim App As Appearance = SharedButtonAppearance
            App.TextHAlign = HAlign.Center
            App.TextVAlign = VAlign.Middle
            App.FontData.Name = "Arial"
            App.FontData.SizeInPoints = 10
            App.FontData.Bold = DefaultableBoolean.True
        End If

        'Inicializar...
        ResetCfg01_TipoBuscador()
        ResetCfg02_TablaSQL()
        ResetCfg03_ColumnasSQL()
        ResetCfg04_WhereSQL()
        ResetCfg05_AnchoColumnas()
        ResetCfg06_VerCombo()
        ResetCfg07_VerBuscador()
        ResetCfg08_VerLabelInfo()
        ResetCfg09_VerConexMto()
        ResetCfg10_LabelTablaSQL()
        ResetCfg11_LabelColumnaBuscarSQL()
        ResetCfg12_LabelColumnaMostrarSQL()
        ResetCfg13_LabelColor()
        ResetCfg14_LabelAncho()
        ResetCfg15_BuscarColumnasSQL()
        ResetCfg16_BuscarOrderBySQL()
        ResetCfg17_BuscarAnchoColumnas()
        ResetCfg18_BuscarEnlazado_A_Clave()
        ResetCfg19_FormMto()
        ResetCfg20_ComandoMenuGeneral()

    End Sub

    '---------------------------------------------------------------------------------------------------- Configuración inicial
#Region "Configuración inicial"

    '----------------------------------------------- Propiedades visuales (solo a nivel diseño y VisualStudio)

    Public Property ResetVisual As Boolean
        Get
            ' Works as a designer command: reading always gives False and
            ' ShouldSerializeResetVisual never persists it, so choosing True in the property grid
            ' only reapplies ReseteaVisualizacion once.
            Return False
        End Get
        Set(value As Boolean)
            If value Then
                ReseteaVisualizacion()
            End If
        End Set
    End Property
    Protected Sub ResetResetVisual() 'Se declara así por convenio (no resetea nada)
    End Sub
    Protected Function ShouldSerializeResetVisual() As Boolean
        Return False 'No se serializa nunca
    End Function

    Public Property Cfg01_TipoBuscador() As enumTipoBuscadorCodigo
        Get
            Return mTipoBuscador
        End Get
        Set(ByVal value As enumTipoBuscadorCodigo)
            mTipoBuscador = value
        End Set
    End Property
    Protected Sub ResetCfg01_TipoBuscador()
        mTipoBuscador = enumTipoBuscadorCodigo.Numerico
    End Sub
    ''' <summary>
    ''' The designer finds ResetX and ShouldSerializeX by name. ShouldSerialize is True only when
    ''' the value differs from what the matching Reset sets, and the same pairing repeats for every
    ''' Cfg property below.
    ''' </summary>
    Protected Function ShouldSerializeCfg01_TipoBuscador() As Boolean
        Return mTipoBuscador <> enumTipoBuscadorCodigo.Numerico
    End Function

    Public Property Cfg02_TablaSQL() As String
        Get
            Return sTablaSQL
        End Get
        Set(ByVal value As String)
            ' In VB, comparing a string with Nothing using = is also true for "", so both become
            ' "" before trimming. The field is never Nothing here; only zLiberarRecursos sets it
            ' to Nothing.
            If value = Nothing Then value = ""
            sTablaSQL = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg02_TablaSQL()
        sTablaSQL = ""
    End Sub
    Protected Function ShouldSerializeCfg02_TablaSQL() As Boolean
        Return sTablaSQL <> ""
    End Function

    Public Property Cfg03_ColumnasSQL() As String
        Get
            Return sColumnasSQL
        End Get
        Set(ByVal value As String)
            ' Nothing, empty and blank input all fall back to "*", so the list query always has a
            ' column list; "  Codigo , Nombre " is stored as "Codigo , Nombre" because only the
            ' outer spaces are trimmed.
            If value = Nothing Then value = "*"
            If value.Trim() = "" Then value = "*"
            sColumnasSQL = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg03_ColumnasSQL()
        sColumnasSQL = "*"
    End Sub
    Protected Function ShouldSerializeCfg03_ColumnasSQL() As Boolean
        Return sColumnasSQL <> "*"
    End Function

    Public Property Cfg04_WhereSQL() As String
        Get
            Return sWhereSQL
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = ""
            sWhereSQL = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg04_WhereSQL()
        sWhereSQL = ""
    End Sub
    Protected Function ShouldSerializeCfg04_WhereSQL() As Boolean
        Return sWhereSQL <> ""
    End Function

    Public Property Cfg05_AnchoColumnas() As String
        Get
            Return sAnchoColumnas
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = ""
            sAnchoColumnas = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg05_AnchoColumnas()
        sAnchoColumnas = ""
    End Sub
    Protected Function ShouldSerializeCfg05_AnchoColumnas() As Boolean
        Return sAnchoColumnas <> ""
    End Function

    Public Property Cfg06_VerCombo() As Boolean
        Get
            Return bVerCombo
        End Get
        Set(ByVal value As Boolean)
            bVerCombo = value
            ' The buttons are rebuilt immediately only while designing. At run time
            ' zFiltraVisualizacionBotones runs from OnCreateControl, so the flag must be set
            ' before the control is created for the buttons to match it. LanzarBusqueda and
            ' FiltrarKeyDown still read the flag directly whenever they run.
            If DesignMode Then zFiltraVisualizacionBotones()
        End Set
    End Property
    Protected Sub ResetCfg06_VerCombo()
        bVerCombo = True
    End Sub
    Protected Function ShouldSerializeCfg06_VerCombo() As Boolean
        Return bVerCombo <> True
    End Function

    Public Property Cfg07_VerBuscador() As Boolean
        Get
            Return bVerBuscador
        End Get
        Set(ByVal value As Boolean)
            bVerBuscador = value
            If DesignMode Then zFiltraVisualizacionBotones()
        End Set
    End Property
    Protected Sub ResetCfg07_VerBuscador()
        bVerBuscador = False
    End Sub
    Protected Function ShouldSerializeCfg07_VerBuscador() As Boolean
        Return bVerBuscador
    End Function

    Public Property Cfg08_VerLabelInfo() As Boolean
        Get
            Return bVerLabelInfo
        End Get
        Set(ByVal value As Boolean)
            bVerLabelInfo = value
            ' Turning the label on after creation is not enough at run time:
            ' RealizarLecturaLabelAsociado exits while BtnLabelInfo is Nothing, and only
            ' zFiltraVisualizacionBotones creates that button.
            If DesignMode Then zFiltraVisualizacionBotones()
        End Set
    End Property
    Protected Sub ResetCfg08_VerLabelInfo()
        bVerLabelInfo = False
    End Sub
    Protected Function ShouldSerializeCfg08_VerLabelInfo() As Boolean
        Return bVerLabelInfo
    End Function

    Public Property Cfg09_VerConexMto() As Boolean
        Get
            Return bVerConexMto
        End Get
        Set(ByVal value As Boolean)
            bVerConexMto = value
            If DesignMode Then zFiltraVisualizacionBotones()
        End Set
    End Property
    Protected Sub ResetCfg09_VerConexMto()
        bVerConexMto = False
    End Sub
    Protected Function ShouldSerializeCfg09_VerConexMto() As Boolean
        Return bVerConexMto
    End Function

    Public Property Cfg10_LabelTablaSQL() As String
        Get
            Return sLabelTablaSQL
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = ""
            sLabelTablaSQL = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg10_LabelTablaSQL()
        sLabelTablaSQL = ""
    End Sub
    Protected Function ShouldSerializeCfg10_LabelTablaSQL() As Boolean
        Return sLabelTablaSQL <> ""
    End Function

    Public Property Cfg11_LabelColumnaBuscarSQL() As String
        Get
            Return sLabelColumnaBuscarSQL
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = ""
            sLabelColumnaBuscarSQL = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg11_LabelColumnaBuscarSQL()
        sLabelColumnaBuscarSQL = ""
    End Sub
    Protected Function ShouldSerializeCfg11_LabelColumnaBuscarSQL() As Boolean
        Return sLabelColumnaBuscarSQL <> ""
    End Function

    Public Property Cfg12_LabelColumnaMostrarSQL() As String
        Get
            Return sLabelColumnaMostrarSQL
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = ""
            sLabelColumnaMostrarSQL = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg12_LabelColumnaMostrarSQL()
        sLabelColumnaMostrarSQL = ""
    End Sub
    Protected Function ShouldSerializeCfg12_LabelColumnaMostrarSQL() As Boolean
        Return sLabelColumnaMostrarSQL <> ""
    End Function

    Public Property Cfg13_LabelColor() As Color
        Get
            Return mLabelColor
        End Get
        Set(ByVal value As Color)
            mLabelColor = value
            If DesignMode Then zFiltraVisualizacionBotones()
        End Set
    End Property
    Protected Sub ResetCfg13_LabelColor()
        ' ShouldSerializeCfg13_LabelColor compares against the same RGB triple, so the two values
        ' must change together.
        mLabelColor = Color.FromArgb(255, 255, 192)
    End Sub
    Protected Function ShouldSerializeCfg13_LabelColor() As Boolean
        Return mLabelColor <> Color.FromArgb(255, 255, 192)
    End Function

    Public Property Cfg14_LabelAncho() As Integer
        Get
            Return mLabelAncho
        End Get
        Set(ByVal value As Integer)
            ' Becomes the width of the label button; RestriccionAsignar sets it to 0 in grid mode.
            mLabelAncho = value
            If DesignMode Then zFiltraVisualizacionBotones()
        End Set
    End Property
    Protected Sub ResetCfg14_LabelAncho()
        mLabelAncho = 150
    End Sub
    Protected Function ShouldSerializeCfg14_LabelAncho() As Boolean
        Return mLabelAncho <> 150
    End Function

    Public Property Cfg15_BuscarColumnasSQL() As String
        Get
            Return sBuscarColumnasSQL
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = "*"
            If value.Trim() = "" Then value = "*"
            sBuscarColumnasSQL = value.Trim()

            ' Derives the fill list with the same alias parsing used for the list columns. For
            ' example, "Codigo AS [Código],Nombre" gives the fill list "Codigo,Nombre", while the
            ' full text with aliases stays in sBuscarColumnasSQL. A blank value has already become
            ' "*", which yields the fill list "*".
            sBuscarColumnasSQL_Fill = ""
            Dim Columnas As String() = value.Split(","c)
            If Columnas.Length >= 1 Then
                Dim Keys As String() = Nothing
                Dim Colums As String() = Nothing
                zDesglosarKey_y_Header(Columnas, Keys, Colums) 'Obtenidas las claves ya habilitadas
                sBuscarColumnasSQL_Fill = Join(Keys, ",")
            End If
        End Set
    End Property
    Protected Sub ResetCfg15_BuscarColumnasSQL()
        sBuscarColumnasSQL = "*"
        ' Both fields are reset together because the fill list is otherwise derived only inside
        ' the setter.
        sBuscarColumnasSQL_Fill = "*"
    End Sub
    Protected Function ShouldSerializeCfg15_BuscarColumnasSQL() As Boolean
        Return sBuscarColumnasSQL <> "*"
    End Function

    Public Property Cfg16_BuscarOrderBySQL() As String
        Get
            Return sBuscarOrderBySQL
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = ""
            sBuscarOrderBySQL = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg16_BuscarOrderBySQL()
        sBuscarOrderBySQL = ""
    End Sub
    Protected Function ShouldSerializeCfg16_BuscarOrderBySQL() As Boolean
        Return sBuscarOrderBySQL.Length > 0
    End Function

    Public Property Cfg17_BuscarAnchoColumnas() As String
        Get
            Return sBuscarAnchoColumnas
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = ""
            sBuscarAnchoColumnas = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg17_BuscarAnchoColumnas()
        sBuscarAnchoColumnas = ""
    End Sub
    Protected Function ShouldSerializeCfg17_BuscarAnchoColumnas() As Boolean
        Return sBuscarAnchoColumnas <> ""
    End Function

    Public Property Cfg18_BuscarEnlazado_A_Clave() As Boolean
        Get
            Return bBuscarEnlazado_A_Clave
        End Get
        Set(ByVal value As Boolean)
            bBuscarEnlazado_A_Clave = value
        End Set
    End Property
    Protected Sub ResetCfg18_BuscarEnlazado_A_Clave()
        bBuscarEnlazado_A_Clave = False
    End Sub
    Protected Function ShouldSerializeCfg18_BuscarEnlazado_A_Clave() As Boolean
        Return bBuscarEnlazado_A_Clave <> False
    End Function

    Public Property Cfg19_FormMto() As Type
        Get
            Return mFormEnlace
        End Get
        Set(ByVal value As Type)
            ' The type must be a Form with a public parameterless constructor for
            ' Activator.CreateInstance in zProcesoEnlaceMto; otherwise that method shows the
            ' exception message instead.
            mFormEnlace = value
        End Set
    End Property
    Protected Sub ResetCfg19_FormMto()
        mFormEnlace = Nothing
    End Sub
    Protected Function ShouldSerializeCfg19_FormMto() As Boolean
        Return (Not mFormEnlace Is Nothing)
    End Function

    Public Property Cfg20_ComandoMenuGeneral() As String
        Get
            Return sComandoMenuGeneral
        End Get
        Set(ByVal value As String)
            If value = Nothing Then value = ""
            sComandoMenuGeneral = value.Trim()
        End Set
    End Property
    Protected Sub ResetCfg20_ComandoMenuGeneral()
        sComandoMenuGeneral = ""
    End Sub
    Protected Function ShouldSerializeCfg20_ComandoMenuGeneral() As Boolean
        Return sComandoMenuGeneral <> ""
    End Function

    '-------------------------------------

    Public Overloads Property BackColor As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.BackColor = value
        End Set
    End Property
    ''' <summary>
    ''' Overloading the Reset/ShouldSerialize pair makes White the designer default for BackColor
    ''' instead of the base control's default.
    ''' </summary>
    Protected Overloads Sub ResetBackColor()
        MyBase.BackColor = Color.White
    End Sub
    Protected Overloads Function ShouldSerializeBackColor() As Boolean
        Return MyBase.BackColor <> Color.White
    End Function

    Public Overloads Property Font As Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Drawing.Font)
            MyBase.Font = value
        End Set
    End Property
    Protected Overloads Sub ResetFont()
        ' The model font is created once and shared, but each control receives its own clone of
        ' it. ShouldSerializeFont compares the current font with the model by value, so a reset
        ' font is not written to designer code.
        If SharedFuenteModelo Is Nothing Then SharedFuenteModelo = New System.Drawing.Font("Microsoft Sans Serif", 8.25)
        MyBase.Font = DirectCast(SharedFuenteModelo.Clone(), System.Drawing.Font)
    End Sub
    Protected Overloads Function ShouldSerializeFont() As Boolean
        Return MyBase.Font.Equals(SharedFuenteModelo) = False 'Reseteada.. no serializa
    End Function

    Public Overloads ReadOnly Property ButtonsRight() As Infragistics.Win.UltraWinEditors.EditorButtonsCollection
        Get
            Return MyBase.ButtonsRight
        End Get
    End Property
    Protected Overloads Sub ResetButtonsRight()
        ' The buttons are always built in code by zFiltraVisualizacionBotones, so the collection
        ' is never persisted. Resetting it removes every button, including the ones that method
        ' added.
        MyBase.ButtonsRight.Clear()
    End Sub
    Protected Overloads Function ShouldSerializeButtonsRight() As Boolean
        Return False 'No se puede añadir nada a esa propiedad a nivel diseño
    End Function

    Public Overloads Property Appearance() As Infragistics.Win.AppearanceBase
        Get
            Return MyBase.Appearance
        End Get
        Set(ByVal value As Infragistics.Win.AppearanceBase)
            MyBase.Appearance = value
        End Set
    End Property
    Protected Overloads Sub ResetAppearance()
        ' After the base reset, both the enabled and disabled backgrounds are set to White, so a
        ' disabled box keeps the same background as an enabled one.
        MyBase.ResetAppearance()
        MyBase.Appearance.BackColor = System.Drawing.Color.White 'Color Blanco
        MyBase.Appearance.BackColorDisabled = System.Drawing.Color.White 'Color Blanco cuando está desactivado
    End Sub
    Protected Overloads Function ShouldSerializeAppearance() As Boolean
        ' Persists the appearance only when one of the properties checked below differs from the
        ' state that ResetAppearance leaves; properties not listed here play no part in the
        ' decision.
        If MyBase.Appearance Is Nothing Then
            Return False
        End If
        If MyBase.Appearance.BackColor <> System.Drawing.Color.White Then
            Return True
        End If
        If MyBase.Appearance.BackColorDisabled <> System.Drawing.Color.White Then
            Return True
        End If
        If MyBase.Appearance.ForeColor <> System.Drawing.Color.Empty Then
            Return True
        End If
        If MyBase.Appearance.ForeColorDisabled <> System.Drawing.Color.Empty Then
            Return True
        End If
        If MyBase.Appearance.ShouldSerializeFontData() Then
            Return True
        End If
        If MyBase.Appearance.TextHAlign <> HAlign.Default Then
            Return True
        End If
        If MyBase.Appearance.TextVAlign <> VAlign.Default Then
            Return True
        End If
        Return False
    End Function

    Public Overloads Property ButtonAppearance() As Infragistics.Win.AppearanceBase
        Get
            Return MyBase.ButtonAppearance
        End Get
        Set(ByVal value As Infragistics.Win.AppearanceBase)
            MyBase.ButtonAppearance = value
        End Set
    End Property
    Protected Overloads Sub ResetButtonAppearance() 'Compartida entre todos los controles para menos memoria utilizada
        ' Assigns the appearance built once in the constructor. ShouldSerialize is always False,
        ' so the appearance is reapplied from code by ReseteaVisualizacion on every creation.
        MyBase.ButtonAppearance = SharedButtonAppearance
    End Sub
    Protected Overloads Function ShouldSerializeButtonAppearance() As Boolean
        Return False
    End Function

#End Region

    '---------------------------------------------------------------------------------------------------- Interacción con programador GUI y diseño
#Region "Interacción con programador GUI y diseño"

    '---------------------------------------------- Propiedades preparadas para desarrollo (no de diseño)

    <System.ComponentModel.Bindable(True)>
    <System.ComponentModel.DefaultValue("")>
    Public Shadows Property Value() As Object
        Get
            ' Reads Text instead of the base Value. In numeric mode, empty text gives DBNull and
            ' any other text goes through zDecimales.CDecRenverel with 0D as its second argument.
            ' In alphanumeric mode the text itself is returned, or "" for Nothing. The setter
            ' writes the base Value, so what reads back depends on how the base control turns that
            ' value into Text.
            If mTipoBuscador = enumTipoBuscadorCodigo.Numerico Then
                If Text Is Nothing OrElse Text = "" Then Return DBNull.Value Else Return zDecimales.CDecRenverel(Me.Text, 0D)
            Else
                If Text Is Nothing Then Return "" Else Return Me.Text
            End If
        End Get
        Set(value As Object)
            MyBase.Value = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property ValueDecimal() As Decimal
        Get
            If mTipoBuscador = enumTipoBuscadorCodigo.Numerico Then
                ' Unlike Value, empty text is not mapped to DBNull here. Alphanumeric mode always
                ' returns 0, and RealizarLecturaLabelAsociado treats 0 as having no code.
                Return zDecimales.CDecRenverel(Me.Text, 0D)
            Else
                Return 0
            End If
        End Get
        Set(value As Decimal)
            MyBase.Value = value
        End Set
    End Property
    Protected Sub ResetValueDecimal()
    End Sub
    Protected Function ShouldSerializeValueDecimal() As Boolean
        'No se serializa nunca
        Return False
    End Function

    <System.ComponentModel.Browsable(False)>
    Public Property ValueInteger(Optional ValorSiError As Integer = 0) As Integer
        Get
            ' Any exception in the conversion, such as a value too large for Convert.ToInt32,
            ' returns ValorSiError, which is also passed to zDecimales.CDecRenverel. Alphanumeric
            ' mode returns 0 whatever ValorSiError is.
            If mTipoBuscador = enumTipoBuscadorCodigo.Numerico Then
                Try
                    Return Convert.ToInt32(zDecimales.CDecRenverel(Me.Text, ValorSiError))
                Catch ex As Exception
                    Return ValorSiError
                End Try
            Else
                Return 0
            End If
        End Get
        Set(value As Integer)
            MyBase.Value = value
        End Set
    End Property
    Protected Sub ResetValueInteger()
    End Sub
    Protected Function ShouldSerializeValueInteger() As Boolean
        'No se serializa nunca
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Resetea la apariencia del control: Font, Color de fondo, Apariencia, etc...
    ''' </summary>
    Public Sub ReseteaVisualizacion()
        ' Runs from OnCreateControl and from the ResetVisual designer command, applying the font,
        ' back color, appearance and shared button appearance in that order.
        ResetFont()
        ResetBackColor()
        ResetAppearance()
        ResetButtonAppearance()
    End Sub

    ''' <summary>
    ''' Aplica al control las restricciones 
    ''' </summary>
    ''' <param name="rest">Restricción guardada por el Mantenimiento padre y que se entrega al control</param>
    ''' <param name="EsGrid">Indica si la entrega de la restricción es para un buscador o para un campo del maestro del Mantenimiento</param>
    Public Sub RestriccionAsignar(ByVal rest As zClsRestriccion, Optional EsGrid As Boolean = False)

        ' Does nothing for Nothing. The button flags only show their effect when
        ' zFiltraVisualizacionBotones runs, so this call belongs before the control is created. In
        ' grid mode the label is turned off, set to white and given width 0; otherwise label
        ' visibility, color and width keep their values, as do Cfg18 and Cfg19.
        If Not rest Is Nothing Then
            Me.MaxLength = rest.MaxLength
            Me.ReadOnly = Not rest.ColumnaEditable
            ' Values are assigned through the Cfg properties rather than the fields, so the same
            ' trimming, the "*" fallback and the derivation of the search fill list all apply.
            Cfg01_TipoBuscador = rest.SQLCombo_TipoBuscador
            Cfg02_TablaSQL = rest.SQL_Tabla
            Cfg03_ColumnasSQL = rest.SQLCombo_Columnas
            Cfg04_WhereSQL = rest.SQL_Where
            Cfg05_AnchoColumnas = rest.SQLCombo_AnchosColumna
            Cfg06_VerCombo = rest.ColumnaBotonCombo
            Cfg07_VerBuscador = rest.ColumnaBotonBusqueda
            If EsGrid Then Cfg08_VerLabelInfo = False
            Cfg09_VerConexMto = rest.ColumnaBotonEnlaceMto
            Cfg10_LabelTablaSQL = rest.LabelTabla
            Cfg11_LabelColumnaBuscarSQL = rest.LabelBuscar
            Cfg12_LabelColumnaMostrarSQL = rest.LabelMostrar
            If EsGrid Then Cfg13_LabelColor = Color.White
            If EsGrid Then Cfg14_LabelAncho = 0
            Cfg15_BuscarColumnasSQL = rest.SQL_Columnas
            Cfg16_BuscarOrderBySQL = rest.SQL_OrderBy
            Cfg17_BuscarAnchoColumnas = rest.SQL_AnchosColumna
            Cfg20_ComandoMenuGeneral = rest.ComandoMenuGeneral
        End If

    End Sub

    ''' <summary>
    ''' Tras haber fijado el sql y anchos, permite hacer la llamada y ya 
    ''' dejará la colección de columnas y la estética definida para su trabajo
    ''' como "grid".
    ''' </summary>
    Public Sub FijarEsteticaColumnas()

        ' Does nothing while designing or when the list columns or widths are empty. If it has
        ' never completed, sColumnasSQL_Fill stays empty and FireBeforeDropDown loads nothing, so
        ' widths are required for the list to open with data.
        If Not DesignMode AndAlso Not String.IsNullOrEmpty(sColumnasSQL) AndAlso Not String.IsNullOrEmpty(sAnchoColumnas) Then
            ' The table is created once and kept; later calls only rebuild its columns and the
            ' layout.
            If Dt Is Nothing Then
                Dt = New DataTable
                Me.DataSource = Dt
            End If

            Dim Layout As UltraGridLayout = Me.DisplayLayout
            Layout.AutoFitStyle = AutoFitStyle.ExtendLastColumn
            Layout.Override.HeaderClickAction = HeaderClickAction.SortSingle
            Layout.Appearance.FontData.Name = "Arial"
            Layout.Appearance.FontData.Bold = DefaultableBoolean.True
            Layout.Appearance.FontData.SizeInPoints = 9
            Layout.Scrollbars = UltraWinGrid.Scrollbars.Vertical '-- Para que no empiece con la caja de scroll

            ' Columns must exist before widths are applied, because zFijarCaracteresAnchoColumnas
            ' sets widths on band columns by position.
            zFijarColumnasDataTableGrid(sColumnasSQL)
            zFijarCaracteresAnchoColumnas(sAnchoColumnas)
        End If
    End Sub

    Private Sub zFijarColumnasDataTableGrid(strColumnas As String)

        ' The list passes through Traducs.Traducs_SQL.SQL_TraducCols with the table name before
        ' splitting, so the parsing below works on whatever that call returns.
        strColumnas = Traducs.Traducs_SQL.SQL_TraducCols(sTablaSQL, strColumnas)

        Dim Columnas As String() = strColumnas.Split(","c)
        If Columnas.Length >= 1 Then

            Dim Keys As String() = Nothing
            Dim Colums As String() = Nothing

            zDesglosarKey_y_Header(Columnas, Keys, Colums) 'Obtenidas las claves ya habilitadas
            ' The alias-free keys become the DataTable column names and, joined with commas, the
            ' column list that FireBeforeDropDown passes to the fill.
            sColumnasSQL_Fill = Join(Keys, ",")

            ' All columns are dropped and re-added on each call, then DataSource is reassigned
            ' before captions are set by index, so band column n lines up with key n and header n.
            Dt.Columns.Clear()
            For n As Integer = 0 To Columnas.Length - 1
                Dt.Columns.Add(Keys(n))
            Next
            Me.DataSource = Dt

            For n As Integer = 0 To Columnas.Length - 1
                Me.DisplayLayout.Bands(0).Columns(n).Header.Caption = Colums(n)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Splits each entry on " AS " (upper, lower or capitalised, with a space on each side) into a
    ''' key and a header. With no alias the key is also the header, and a bracketed header loses its
    ''' brackets. For example, "Codigo AS [Código]" and "Nombre" give keys "Codigo" and "Nombre" and
    ''' headers "Código" and "Nombre". An empty entry leaves both slots Nothing; both arrays match
    ''' the input length.
    ''' </summary>
    Private Sub zDesglosarKey_y_Header(Columnas As String(), ByRef ColumnsSQL As String(), ByRef ColumsHeader As String())

        ReDim ColumnsSQL(Columnas.Length - 1)
        ReDim ColumsHeader(Columnas.Length - 1)

        For n As Integer = 0 To Columnas.Length - 1
            Dim sSubColumnaSQL = Columnas(n).Split(New String() {" AS ", " as ", " As "}, StringSplitOptions.RemoveEmptyEntries)
            If sSubColumnaSQL.GetUpperBound(0) >= 0 Then
                ColumnsSQL(n) = sSubColumnaSQL(0)
                If sSubColumnaSQL.GetUpperBound(0) = 0 Then
                    ColumsHeader(n) = ColumnsSQL(n)
                Else
                    If sSubColumnaSQL(1).StartsWith("[") AndAlso sSubColumnaSQL(1).EndsWith("]") Then
                        sSubColumnaSQL(1) = sSubColumnaSQL(1).Substring(1, sSubColumnaSQL(1).Length - 2)
                    End If
                    ColumsHeader(n) = sSubColumnaSQL(1)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Converts each width from characters to pixels by measuring that many "0" characters in the
    ''' layout font and adding 10. For "8,30", column 0 gets the width of eight zeros plus 10 and
    ''' column 1 the width of thirty zeros plus 10. Unparsable, zero or negative entries count as 10
    ''' characters.
    ''' </summary>
    Private Sub zFijarCaracteresAnchoColumnas(strAnchuras As String)

        Dim Columnas As String() = strAnchuras.Split(","c)
        If Columnas.Length >= 1 Then

            Dim Ancho As Integer
            Dim AnchoTotal As Integer
            Dim AnchoReal As Integer

            Dim nColumnas As Integer
            Dim nCols As Integer
            Dim xFuente As System.Drawing.Font
            Dim gr As Graphics

            nColumnas = Me.DisplayLayout.Bands(0).Columns.Count
            gr = Me.CreateGraphics


            For Each strAncho As String In Columnas
                Try
                    Ancho = Integer.Parse(strAncho.Trim)
                Catch ex As Exception
                    Ancho = 0
                End Try
                If Ancho <= 0 Then Ancho = 10
                With Me.DisplayLayout.Appearance.FontData
                    Dim FontStyle As System.Drawing.FontStyle
                    If .Bold = DefaultableBoolean.True Then FontStyle = FontStyle Or Drawing.FontStyle.Bold
                    If .Italic = DefaultableBoolean.True Then FontStyle = FontStyle Or Drawing.FontStyle.Italic
                    If .Underline = DefaultableBoolean.True Then FontStyle = FontStyle Or Drawing.FontStyle.Underline
                    xFuente = New System.Drawing.Font(.Name, .SizeInPoints, FontStyle)
                End With
                ' A Font is built from the layout FontData for each entry and disposed right after
                ' measuring, so no font outlives the loop.
                AnchoReal = gr.MeasureString(New String("0"c, Ancho), xFuente).ToSize().Width + 10
                xFuente.Dispose()

                ' Widths beyond the number of band columns are ignored, but only after their text
                ' has been measured.
                If nCols >= nColumnas Then Exit For

                Me.DisplayLayout.Bands(0).Columns(nCols).Width = AnchoReal
                AnchoTotal += AnchoReal

                nCols += 1
            Next

            gr.Dispose()

            ' The drop-down is widened to fit the sum of the column widths but is never narrowed
            ' below its current width.
            Me.DropDownWidth = Math.Max(AnchoTotal, Me.DropDownWidth)

        End If
    End Sub

    '----------------------------------------------------------------------------------- Procesos de trabajo con botones y controles

#Region "Procesos de trabajo con botones y controles"

    ''' <summary>
    ''' Removes and disposes any buttons it created earlier, then recreates only those whose flags
    ''' are set, always in the order combo, search, maintenance link, label. The Key strings are
    ''' what OnEditorButtonClick dispatches on.
    ''' </summary>
    Private Sub zFiltraVisualizacionBotones()
        If Not BtnCombo Is Nothing Then
            Me.ButtonsRight.Remove(BtnCombo)
            BtnCombo.Dispose()
            BtnCombo = Nothing
        End If
        If Not BtnBuscador Is Nothing Then
            Me.ButtonsRight.Remove(BtnBuscador)
            BtnBuscador.Dispose()
            BtnBuscador = Nothing
        End If
        If Not BtnConexMto Is Nothing Then
            Me.ButtonsRight.Remove(BtnConexMto)
            BtnConexMto.Dispose()
            BtnConexMto = Nothing
        End If
        If Not BtnLabelInfo Is Nothing Then
            Me.ButtonsRight.Remove(BtnLabelInfo)
            BtnLabelInfo.Dispose()
            BtnLabelInfo = Nothing
        End If
        If bVerCombo Then
            BtnCombo = New EditorButton
            BtnCombo.Text = "▼"
            BtnCombo.Key = "KeyCombo"
            Me.ButtonsRight.Add(BtnCombo)
        End If
        If bVerBuscador Then
            BtnBuscador = New EditorButton
            BtnBuscador.Text = "…"
            BtnBuscador.Key = "KeyBuscador"
            Me.ButtonsRight.Add(BtnBuscador)
        End If
        If bVerConexMto Then
            BtnConexMto = New EditorButton
            BtnConexMto.Text = ">>"
            BtnConexMto.Key = "KeyConexMto"
            Me.ButtonsRight.Add(BtnConexMto)
        End If
        If bVerLabelInfo Then
            ' The label button is disabled, so it cannot be clicked and only shows text; for that
            ' reason the colors are set on its disabled-state appearance.
            BtnLabelInfo = New EditorButton
            BtnLabelInfo.Key = "KeyLabelInfo"
            BtnLabelInfo.ButtonStyle = UIElementButtonStyle.WindowsXPCommandButton
            BtnLabelInfo.Enabled = False
            BtnLabelInfo.Appearance.BackColorDisabled = mLabelColor
            BtnLabelInfo.Appearance.BackColorDisabled2 = mLabelColor
            BtnLabelInfo.Appearance.ForeColorDisabled = System.Drawing.Color.Black
            BtnLabelInfo.Width = mLabelAncho
            Me.ButtonsRight.Add(BtnLabelInfo)

        End If

    End Sub

    ''' <summary>
    ''' Al abrir o cerrar el combo, o al hacer clic al botón
    ''' </summary>
    Private Sub zProcesoAbrirCerrarCombo()
        ' Toggles the list, so a second press while it is open closes it. When closed, handlers
        ' may cancel; otherwise the columns are rebuilt on every opening, ahead of the drop-down
        ' action, so the row loading in FireBeforeDropDown finds them in place.
        If Me.IsDroppedDown Then
            Me.PerformAction(UltraWinGrid.UltraComboAction.CloseDropdown)
        Else

            '-- Aviso de custom form override...
            Dim Cancel As Boolean = False
            RaiseEvent AntesLanzarCombo(Cancel)
            If Cancel Then Exit Sub
            '-- Fin aviso de custom form override...

            FijarEsteticaColumnas()
            Me.PerformAction(UltraWinGrid.UltraComboAction.Dropdown)
        End If
    End Sub

    ''' <summary>
    ''' At run time this is the only place the button set is built; the label read ignores the
    ''' UltimoValorLeido cache.
    ''' </summary>
    Protected Overrides Sub OnCreateControl()

        'Inicializa visualmente
        ReseteaVisualizacion()
        zFiltraVisualizacionBotones()
        If bVerLabelInfo AndAlso Not DesignMode Then RealizarLecturaLabelAsociado(True)

        MyBase.OnCreateControl()
    End Sub

    ''' <summary>
    ''' Public so a host can route keys to it. It returns at once if an earlier handler already
    ''' suppressed the key, and otherwise acts only by setting SuppressKeyPress.
    ''' </summary>
    Public Sub FiltrarKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.SuppressKeyPress Then Exit Sub

        ' Escape while the list is open restores the value from before opening and closes the
        ' list, instead of leaving the highlighted row.
        If bVerCombo AndAlso Me.IsDroppedDown AndAlso e.KeyCode = Keys.Escape Then
            'Gestionar la acción del ESCAPE para devolver el texto anterior
            Me.Value = ValorAntesDropDown
            If Me.Enabled Then Me.PerformAction(UltraWinGrid.UltraComboAction.CloseDropdown)
            e.SuppressKeyPress = True
            Exit Sub
        ElseIf e.KeyCode = Keys.F11 Then
            LanzarBusqueda()
            e.SuppressKeyPress = True
            Exit Sub
        End If

        ' Codes below 32 (Back, Tab, Enter) and 36 to 46 (Home, the arrows, Insert, Delete) pass
        ' untouched; the rest, including Space, PageUp, PageDown and End, go through the checks
        ' below.
        If e.KeyCode >= 32 AndAlso (e.KeyCode < 36 OrElse e.KeyCode > 46) Then
            ' Any Ctrl or Alt combination with a filtered key is dropped in both modes, for
            ' example Ctrl+V.
            If e.Control Or e.Alt Then
                e.SuppressKeyPress = True
                Exit Sub
            End If
            ' In numeric mode only unshifted digits from the top row or keypad pass; Shift+D5,
            ' letters and the decimal or minus keys are dropped.
            If mTipoBuscador = enumTipoBuscadorCodigo.Numerico Then
                If (e.KeyCode >= Keys.NumPad0 AndAlso e.KeyCode <= Keys.NumPad9) OrElse (e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9) Then
                    If e.Shift Then
                        e.SuppressKeyPress = True
                        Exit Sub
                    End If
                Else
                    e.SuppressKeyPress = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fuerza desde el acceso Form, el lanzamiento de la búsqueda o del desplegable del combo
    ''' </summary>
    Public Sub LanzarBusqueda()

        ' When both features are on, both run in turn: the search dialog first (only while
        ' enabled), then the combo toggle, which is not gated by Enabled here.
        If bVerBuscador AndAlso Me.Enabled Then zProcesoBusqueda()
        If bVerCombo Then zProcesoAbrirCerrarCombo()

    End Sub

    ''' <summary>
    ''' Filtering runs before the base handler, so the base code and KeyDown subscribers already see
    ''' SuppressKeyPress set.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        FiltrarKeyDown(e)
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)

        ' Refreshes the description when focus leaves; the UltimoValorLeido cache avoids a query
        ' if the value has not changed.
        If bVerLabelInfo Then RealizarLecturaLabelAsociado()

        MyBase.OnLeave(e)
    End Sub

    Protected Overrides Sub OnValueChanged(e As EventArgs)

        ' While focused, typing changes the value on each keystroke; the lookup waits for OnLeave
        ' then, and only changes made while unfocused, such as from binding or code, query at
        ' once.
        If bVerLabelInfo AndAlso Not Me.Focused Then RealizarLecturaLabelAsociado()

        MyBase.OnValueChanged(e)
    End Sub

    Protected Overrides Sub OnEditorButtonClick(e As EditorButtonEventArgs)

        ' The combo button acts only while the control is enabled, while the search and
        ' maintenance buttons are dispatched regardless.
        If e.Button.Key = "KeyCombo" AndAlso Me.Enabled Then zProcesoAbrirCerrarCombo()
        If e.Button.Key = "KeyBuscador" Then zProcesoBusqueda()
        If e.Button.Key = "KeyConexMto" Then zProcesoEnlaceMto()

        MyBase.OnEditorButtonClick(e)
    End Sub

    Protected Overrides Function FireBeforeDropDown() As Boolean

        ' Without a fill column list or a table, returns False without loading rows or calling the
        ' base. Dt always exists when the fill list is set, because both are set together in
        ' FijarEsteticaColumnas. Each opening reloads the rows from the table and filter, then
        ' stores the current Value for the Escape and empty-text restores.
        If String.IsNullOrEmpty(sColumnasSQL_Fill) OrElse String.IsNullOrEmpty(sTablaSQL) Then Return False

        Dim taCombo As New zTableAdapter
        taCombo.Fill(Dt, sColumnasSQL_Fill, sTablaSQL, sWhereSQL, "", False, True, "")

        ValorAntesDropDown = Me.Value
        Return MyBase.FireBeforeDropDown()

    End Function

    Protected Overrides Sub FireAfterDropDown()

        MyBase.FireAfterDropDown()
        If String.IsNullOrEmpty(Me.Text) Then
            'Si deja al text vacío, cuando nada seleccionado, dejarlo que devuelva el valor anterior
            Me.Value = ValorAntesDropDown
        End If

    End Sub

    Protected Overrides Sub FireAfterCloseUp()

        ' Runs in a fixed order: refresh the label, write the bindings through zFijarCambiosValor,
        ' then discard the rows. Dt keeps its columns, so the next FireBeforeDropDown only reloads
        ' rows.
        MyBase.FireAfterCloseUp()
        If bVerLabelInfo Then RealizarLecturaLabelAsociado()
        zFijarCambiosValor()
        If Not Dt Is Nothing Then Dt.Clear() 'FireBeforeDropDown la vuelve a cargar
    End Sub

    ''' <summary>
    ''' Public so forms can force a refresh. It acts only when the label is enabled and its button
    ''' exists. All instances share lockBDLabelInfo, and leaving through Exit Sub inside SyncLock
    ''' still releases the lock.
    ''' </summary>
    Public Sub RealizarLecturaLabelAsociado(Optional IgnorarOptimizacion As Boolean = False)

        Dim newValorSeleccionado As String
        Dim ValorEncontrado As Object = Nothing

        If Not bVerLabelInfo Then Exit Sub
        If BtnLabelInfo Is Nothing Then Exit Sub

        SyncLock lockBDLabelInfo

            ' A numeric value of 0, or empty alphanumeric text, clears both the label and the
            ' cache without running any query.
            If mTipoBuscador = enumTipoBuscadorCodigo.Numerico Then
                If Me.ValueDecimal = 0 Then
                    Me.BtnLabelInfo.Text = ""
                    UltimoValorLeido = ""
                    Exit Sub
                End If
            Else
                If String.IsNullOrEmpty(Me.Text) Then
                    Me.BtnLabelInfo.Text = ""
                    UltimoValorLeido = ""
                    Exit Sub
                End If
            End If

            ' The SQL literal of the value also serves as the cache key: reading the same value
            ' twice skips the query unless IgnorarOptimizacion is True.
            newValorSeleccionado = zSQL.ValorToStringSQL(Me.Value)
            If UltimoValorLeido = newValorSeleccionado AndAlso Not IgnorarOptimizacion Then Exit Sub

            Dim taLabel As New zTableAdapter
            taLabel.MostrarMensajesError = False
            Dim StrSQL As String
            Dim stabla As String
            ' Uses a separate description table when one is configured, otherwise the same table
            ' as the list.
            If sLabelTablaSQL <> "" Then
                stabla = sLabelTablaSQL
            Else
                stabla = sTablaSQL
            End If
            ' Example: with no description table, main table Clientes, display column Nombre and
            ' search column Codigo, this gives SELECT Nombre FROM Clientes WHERE Codigo = followed
            ' by the literal from zSQL.ValorToStringSQL.
            StrSQL = String.Format("SELECT {0} FROM {1} WHERE {2} = {3}", sLabelColumnaMostrarSQL, stabla, sLabelColumnaBuscarSQL, newValorSeleccionado)

            ValorEncontrado = taLabel.EjecutarEscalar(StrSQL)

            ' The cache is updated before the result is checked, so a value with no matching row
            ' is not queried again until it changes. Nothing clears the label; any other result is
            ' shown after a leading space, and DBNull shows as that space alone.
            UltimoValorLeido = newValorSeleccionado
            If Not ValorEncontrado Is Nothing Then
                Me.BtnLabelInfo.Text = " " & ValorEncontrado.ToString
            Else
                Me.BtnLabelInfo.Text = ""
            End If

        End SyncLock

    End Sub

    ''' <summary>
    ''' Checks the flag again so that callers need not. The dialog gets the table, the alias-free
    ''' search columns, the list filter, the sort order and 0. On OK the chosen code becomes Value,
    ''' is written to the bindings and the label is refreshed. Focus returns to the control whether
    ''' or not a code was chosen, and the dialog is disposed.
    ''' </summary>
    Private Sub zProcesoBusqueda()

        If Not bVerBuscador Then Exit Sub

        '-- Aviso de custom form override...
        Dim Cancel As Boolean = False
        RaiseEvent AntesLanzarBuscador(Cancel)
        If Cancel Then Exit Sub
        '-- Fin aviso de custom form override...

        Dim fBusca As New zFormBuscador

        fBusca.EnlaceDatos(Me.sTablaSQL, sBuscarColumnasSQL_Fill, sWhereSQL, sBuscarOrderBySQL, 0)
        If fBusca.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.Value = fBusca.CodSeleccionado
            zFijarCambiosValor()
            If bVerLabelInfo Then RealizarLecturaLabelAsociado()
        End If

        Me.Focus()

        fBusca.Dispose()
    End Sub

    Private Sub zFijarCambiosValor()

        ' Skipped when Value is DBNull, which happens only for empty text in numeric mode.
        ' Otherwise every binding writes the value to its source, and with Cfg18 on SendKeys sends
        ' Alt+Enter ("%" is Alt) and waits for it to be processed.
        If Not Me.Value Is DBNull.Value Then
            If Me.DataBindings.Count > 0 Then
                Dim b As Binding
                For Each b In Me.DataBindings
                    b.WriteValue()
                Next
            End If

            If bBuscarEnlazado_A_Clave Then
                My.Computer.Keyboard.SendKeys("%({ENTER})", True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' With no menu command, the Cfg19 form type is created and shown modally, and a zFormBase
    ''' receives the current text in ConsultarDirectamente. After it closes, or after any error, the
    ''' label is read again with the cache bypassed, so a description edited in that form shows for
    ''' the same code. With a command set, SeleccionarComando handles it and the form type is
    ''' ignored.
    ''' </summary>
    Private Sub zProcesoEnlaceMto()

        If Not bVerConexMto Then Exit Sub

        '-- Aviso de custom form override...
        Dim Cancel As Boolean = False
        RaiseEvent AntesEnlaceMto(Cancel)
        If Cancel Then Exit Sub
        '-- Fin aviso de custom form override...

        If sComandoMenuGeneral Is Nothing OrElse sComandoMenuGeneral = "" Then
            'Plan A
            If mFormEnlace IsNot Nothing Then
                Dim f As Form = Nothing
                Try
                    ' DirectCast throws when the type is not a Form, and CreateInstance throws
                    ' without a public parameterless constructor; both land in the Catch, which
                    ' disposes any created form and shows the message.
                    f = DirectCast(Activator.CreateInstance(mFormEnlace), Form)

                    If TypeOf f Is zFormBase Then
                        DirectCast(f, zFormBase).ConsultarDirectamente = Me.Text
                    End If
                    f.ShowDialog()
                    f.Dispose()
                    f = Nothing
                    RealizarLecturaLabelAsociado(True)

                Catch ex As Exception
                    If f IsNot Nothing Then f.Dispose()
                    zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Error)
                    RealizarLecturaLabelAsociado(True)
                End Try
                ' Focus returns after both the normal and the error path, but only in the
                ' form-type branch.
                Me.Focus()
            End If
        Else
            'Plan B
            zClsOpcionesMenuGeneral.SeleccionarComando(sComandoMenuGeneral, True, Text, False, Nothing)
        End If

    End Sub

#End Region

    '---------------------------------------------------------------------------------------------------- Destructores
#Region "Destructores"

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    'IDisposable: Elimina recursos en cliente tras el Dispose del Form
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' zLiberarRecursos runs at most once even if Dispose is called again, while the base
        ' Dispose runs on every call.
        If Not Me.disposedValue Then
            zLiberarRecursos()
        End If
        Me.disposedValue = True

        MyBase.Dispose(disposing)
    End Sub
    Private Sub zLiberarRecursos()

        ' Clears the bindings, disposes Dt and unbinds the data source. With sColumnasSQL_Fill set
        ' to Nothing below, a later FireBeforeDropDown exits before querying.
        If Not Me.DataBindings Is Nothing Then Me.DataBindings.Clear()
        If Not Dt Is Nothing Then Dt.Dispose() : Dt = Nothing
        If Not Me.DataSource Is Nothing Then Me.DataSource = Nothing

        sColumnasSQL = Nothing
        sColumnasSQL_Fill = Nothing
        sTablaSQL = Nothing
        sWhereSQL = Nothing
        sAnchoColumnas = Nothing
        sLabelTablaSQL = Nothing
        sLabelColumnaBuscarSQL = Nothing
        sLabelColumnaMostrarSQL = Nothing
        sBuscarColumnasSQL = Nothing
        sBuscarColumnasSQL_Fill = Nothing
        sBuscarAnchoColumnas = Nothing
        sBuscarOrderBySQL = Nothing
        mFormEnlace = Nothing
        sComandoMenuGeneral = Nothing

    End Sub

#End Region

    '----------------------------------------------------------------------------------------------------------------

#Region "Clases"

    ''' <summary>
    ''' Holds no state, so the constructor shares one instance among all controls. After the editor
    ''' element builds its children, it removes the built-in drop-down arrow and stretches the text
    ''' element over the whole area inside the borders, leaving the "▼" EditorButton as the visible
    ''' way to open the list.
    ''' </summary>
    Protected Class NoDropDownButtonCreationFilter
        Implements IUIElementCreationFilter
        '-- Filtro de creación de controles: Para simplificar el formato del botón a visualizar

        Public Sub AfterCreateChildElements(ByVal parent As UIElement) Implements IUIElementCreationFilter.AfterCreateChildElements
            If TypeOf parent Is EditorWithComboUIElement Then
                With DirectCast(parent, EditorWithComboUIElement)
                    Dim dropDownButtonElement As DropDownButtonUIElement = DirectCast(.GetDescendant(GetType(DropDownButtonUIElement)), DropDownButtonUIElement)
                    Dim textUIElement As EditorWithTextUIElement = DirectCast(.GetDescendant(GetType(EditorWithTextUIElement)), EditorWithTextUIElement)

                    If dropDownButtonElement IsNot Nothing AndAlso .ChildElements.Contains(dropDownButtonElement) Then
                        .ChildElements.Remove(dropDownButtonElement)

                        If textUIElement IsNot Nothing Then
                            textUIElement.Rect = .RectInsideBorders
                        End If

                    End If
                End With
            End If
        End Sub

        ''' <summary>
        ''' Returning False lets the default child elements be created, so AfterCreateChildElements
        ''' has the arrow element to remove.
        ''' </summary>
        Public Function BeforeCreateChildElements(ByVal parent As UIElement) As Boolean Implements IUIElementCreationFilter.BeforeCreateChildElements
            Return False
        End Function
    End Class

#End Region

End Class
