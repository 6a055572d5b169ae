' Shows one kitchen order in a header panel and a hierarchical UltraWinGrid: band 0 holds the
' levels, band 1 holds the lines, and deeper bands hold sub-lines. AsignarDatos binds the dataset
' and SetParámetrosDeVisualizacion stores the monitor configuration, which the painting code
' reads. MostrarComanda then filters the binding sources to a single order. Each row that is
' initialized is painted, and painting a line also updates its level's summary icon and colour.
' Level expansion is remembered by level number across grid rebuilds, a timer refreshes elapsed
' times once a minute, and menu actions are passed to the host as events.
Imports CapaUtil
Imports CapaUtil.CompartidoTPV_Y_MonitorCocina
Imports Infragistics.Win

''' <summary>
''' Representa el grid de una comanda compuesta por sus niveles y sus líneas dentro de cada nivel
''' </summary>
''' <remarks></remarks>
Partial Public Class CtrlComandaCocina
#Region " CONSTANTES PARA ALTURA DE LINEAS "
    ''' <summary>
    ''' Fixed row heights in pixels, before scaling, for the FijaGrande and FijaMuyGrande height
    ''' types. The first one also serves as the starting width of the lines band's Unidades column.
    ''' </summary>
    Const ALTURA_LINEA_FIJA_GRANDE As Int32 = 36
    Const ALTURA_LINEA_FIJA_MUY_GRANDE As Int32 = 80
    ''' <summary>
    ''' Most text lines a row may grow to when the height type is AjustadaMultilinea.
    ''' </summary>
    Const MAXIMO_LINEAS_MULTILINEA As Int32 = 3

    ''' <summary>
    ''' Corner radius before scaling. SetParámetrosDeVisualizacion multiplies it by the vertical
    ''' scale factor and rounds up.
    ''' </summary>
    Public Const RADIO_REDONDEO As Int32 = 8
#End Region

#Region "Constructores"

    ''' <summary>
    ''' Raw row last accepted by MostrarComanda. Other code reads it through ComandaMostrada, which
    ''' returns Nothing once this row is deleted or detached.
    ''' </summary>
    Private mComandaMostrada As DsMonitorCocina.CabeceraComandaRow
    ''' <summary>
    ''' Builds the fixed grid layout for each band. It hides every column, makes them all
    ''' display-only, and then reveals and arranges a chosen few. Unbound columns are added only
    ''' when they are not already there.
    ''' </summary>
    Public Sub New()
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Layout is suspended while all bands are reconfigured in bulk and resumed once the last
        ' band is done.
        Me.SuspendLayout()

        ' The elapsed-time timer stays off until MostrarComanda shows an order outside read-only
        ' mode.
        Me.TimerActualizacionTiempo.Enabled = False

        ' Level band. It adds unbound Descripcion and status-image columns, which PintarLineaNivel
        ' and ActualizarEstadoComunNivel fill in per row.
        With Me.GridComanda.DisplayLayout.Bands(BandaNiveles)
            If Not .Columns.Exists("Descripcion") Then
                .Columns.Add("Descripcion")
            End If
            If Not .Columns.Exists(COLUMNA_ESTADO_NIVEL) Then
                .Columns.Add(COLUMNA_ESTADO_NIVEL)
            End If

            ' Hide everything first, so any other column in the bound table stays invisible unless
            ' it is re-shown below. NoEdit keeps every cell read-only.
            For i As Int32 = 0 To .Columns.Count - 1
                .Columns.Item(i).Hidden = True
                .Columns.Item(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next

            .Columns("Nivel").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns(COLUMNA_ACCION_NIVEL).Hidden = False
            .Columns(COLUMNA_ESTADO_NIVEL).Hidden = False

            ' Left-to-right order on a level row: action button, description, status image, level
            ' number.
            .Columns(COLUMNA_ACCION_NIVEL).Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns(COLUMNA_ESTADO_NIVEL).Header.VisiblePosition = 2
            .Columns.Item("Nivel").Header.VisiblePosition = 3

            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Center
            .Columns.Item("Nivel").Width = 15

            .Columns.Item("Nivel").CellAppearance.TextHAlign = HAlign.Center

            .Columns(COLUMNA_ESTADO_NIVEL).Header.VisiblePosition = 2
            ' The status column width is copied from the lines band's status column so level and
            ' line icons take the same width. This runs before the lines band is resized, so it
            ' takes that column's width at this point.
            .Columns(COLUMNA_ESTADO_NIVEL).Width = Me.GridComanda.DisplayLayout.Bands(BandaLineas).Columns.Item(COLUMNA_ESTADO_LINEA).Width
            .Columns(COLUMNA_ESTADO_NIVEL).CellAppearance.ImageHAlign = HAlign.Center
            .Columns(COLUMNA_ESTADO_NIVEL).CellAppearance.ImageVAlign = VAlign.Middle
            .Columns(COLUMNA_ESTADO_NIVEL).CellAppearance.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered


            ' Button column. Every cell shows the text "estado", and clicks on it are handled in
            ' GridComanda_ClickCellButton. It is hidden in read-only mode.
            With .Columns(COLUMNA_ACCION_NIVEL)
                .Style = UltraWinGrid.ColumnStyle.Button
                .ButtonDisplayStyle = UltraWinGrid.ButtonDisplayStyle.Always
                .Width = 40
                .DefaultCellValue = "estado"
                .CellAppearance.TextHAlign = HAlign.Center
            End With

            ' Description takes whatever width is left. For example, a 400 px grid minus 15 for
            ' level, 16 for status, 40 for the button and 18 for the scroll bar leaves 311 px.
            .Columns.Item("Descripcion").Width = Me.GridComanda.Width - _
                .Columns.Item("Nivel").Width - _
                .Columns(COLUMNA_ESTADO_NIVEL).Width - _
                .Columns(COLUMNA_ACCION_NIVEL).Width - 18 '18 pixels para la barra de scroll

        End With

        ' Lines band. The unbound Tiempo column holds the h:mm text written by PintarTiempoLinea.
        With Me.GridComanda.DisplayLayout.Bands(BandaLineas)
            If Not .Columns.Exists("Tiempo") Then
                .Columns.Add("Tiempo")
            End If

            For i As Int32 = 0 To .Columns.Count - 1
                .Columns.Item(i).Hidden = True
                .Columns.Item(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next

            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Tiempo").Hidden = False
            .Columns(COLUMNA_ESTADO_LINEA).Hidden = False

            .Columns("Unidades").Header.Caption = "Uds"
            .Columns("Descripcion").Header.Caption = "Descripción"
            .Columns("Tiempo").Header.Caption = "T.Prep"
            .Columns(COLUMNA_ESTADO_LINEA).Header.Caption = ""

            ' Input mask for units: a localized signed number with one decimal place,
            ' right-aligned.
            .Columns("Unidades").MaskInput = "{LOC}{double:-10.1}"
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Tiempo").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Unidades").Header.Appearance.TextHAlign = HAlign.Left
            .Columns("Descripcion").Header.Appearance.TextHAlign = HAlign.Left
            .Columns("Tiempo").Header.Appearance.TextHAlign = HAlign.Left

            .Columns("Unidades").Width = ALTURA_LINEA_FIJA_GRANDE
            ' For example, a 400 px grid minus 36 for units, 48 for time, 16 for status and 18 for
            ' the scroll bar gives 282 px for the description.
            .Columns("Descripcion").Width = Me.GridComanda.Width - ALTURA_LINEA_FIJA_GRANDE - _
                48 - _
                16 - 18 '18 pixels para la barra de scroll
            .Columns("Tiempo").Width = 48
            .Columns(COLUMNA_ESTADO_LINEA).Width = 16
            ' Only lines with IdLinea greater than 0 are shown. The level-state helpers apply the
            ' same IdLinea > 0 rule when they scan lines.
            .ColumnFilters("IdLinea").FilterConditions.Add(UltraWinGrid.FilterComparisionOperator.GreaterThan, 0)
        End With

        ' Bands 2, 4 and 5 get the same sub-line layout. Band 3 is skipped here because it is set
        ' up separately with the UdsAlfa text column.
        For i As Int32 = 2 To 5
            If i = 3 Then
                Continue For
            End If

            With Me.GridComanda.DisplayLayout.Bands(i)
                For k As Int32 = 0 To .Columns.Count - 1
                    .Columns.Item(k).Hidden = True
                    .Columns.Item(k).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                Next
                .Columns("Unidades").Hidden = False
                .Columns("Descripcion").Hidden = False
                .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
                .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
                .Columns("Unidades").Width = 61
            End With
        Next

        ' Band 3 gets a text column, UdsAlfa, swapped into Unidades' place.
        ' PintarSinIngredienteFastfood writes "SIN", a whole number or nothing into it.
        With Me.GridComanda.DisplayLayout.Bands(3)
            If Not .Columns.Exists("UdsAlfa") Then
                .Columns.Add("UdsAlfa")
            End If
            .Columns.Item("Unidades").Swap(.Columns.Item("UdsAlfa"))
            For i As Int32 = 0 To .Columns.Count - 1
                .Columns.Item(i).Hidden = True
                .Columns.Item(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next
            .Columns("UdsAlfa").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("UdsAlfa").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
            .Columns("UdsAlfa").Width = 61
        End With


        Me.ResumeLayout()


        'Añadimos el evento click a todos los controles de la cabecera
        For Each ctlTmp As Control In Me.Controls
            AddHandler ctlTmp.Click, AddressOf MiClick
        Next
        ' Header controls also select the order, except the two number labels, whose Click handler
        ' opens the options menu instead.
        For Each ctlTmp As Control In CabeceraTableLayoutPanel.Controls
            If ctlTmp Is Num_ComandaLabel OrElse ctlTmp Is LabelSuturno Then
                Continue For 'Estos dos controles tienen asignado un eventhandler que también hace selección
            End If

            AddHandler ctlTmp.Click, AddressOf MiClick
        Next
        ' Status bitmaps are loaded once and reused for every line and level shown as Impreso or
        ' Avisado.
        bmpLineaEmitida = My.Resources.ico_impresora
        bmpLineaAvisada = My.Resources.AVISO_COCINA32x32
        AddHandler GridComanda.AfterRowActivate, AddressOf GridComanda_AfterRowActivate
    End Sub

#End Region


#Region " EVENTOS "
    ''' <summary>
    ''' Raised just before this control marks itself as selected, both from clicks and from
    ''' SeleccionarComanda and the cancel menu.
    ''' </summary>
    Public Event ComandaAntesDeSeleccionar(sender As CtrlComandaCocina)
    Public Event BorrarComanda(Comanda As DsMonitorCocina.CabeceraComandaRow)
    Public Event RealizarCambio(LineaACambiar As DsMonitorCocina.ComandasLineasRow)
    ''' <summary>
    ''' The menu-driven requests carry this control and the order shown. Dispatch, cancellation and
    ''' pinning are left to the handler.
    ''' </summary>
    Public Event SalidaPlatosSolicitada(sender As CtrlComandaCocina, comanda As DsMonitorCocina.CabeceraComandaRow)
    Public Event AnularComandaSolicitada(sender As CtrlComandaCocina, comanda As DsMonitorCocina.CabeceraComandaRow)
    Public Event AlternarComandaFijadaSolicitada(sender As CtrlComandaCocina, comanda As DsMonitorCocina.CabeceraComandaRow)

#End Region

#Region " PROPIEDADES "

    ''' <summary>
    ''' Text colours: ColorPasado marks lines and levels that are done. ColorIntermitente is the
    ''' blinking background for lines with a negative IdLineaSubstituta.
    ''' </summary>
    Private ReadOnly ColorNormal As Color = Color.Black
    Private ReadOnly ColorPasado As Color = Color.Red
    Private ReadOnly ColorIntermitente As Color = Color.White
    Private ReadOnly ColorFondoCabecera As Color = Color.White
    Private ReadOnly ColorFondoCabeceraLectura As Color = Color.Silver
    Private ReadOnly ColorFondoCabeceraSeleccionada As Color = Color.DarkOrange
    ''' <summary>
    ''' Dark red (192, 0, 0) background for the order-number label when the order is not pinned.
    ''' Goldenrod is used when it is pinned.
    ''' </summary>
    Private ReadOnly ColorNumeroComandaNormal As Color = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Private ReadOnly ColorNumeroComandaFijada As Color = Color.Goldenrod
    Private ReadOnly ColorNoCantada As Color = Color.Red

    Private ReadOnly bmpLineaEmitida As Bitmap
    Private ReadOnly bmpLineaAvisada As Bitmap

    ''' <summary>
    ''' Direct pass-through to the grid's layout back colour. SetParámetrosDeVisualizacion
    ''' overwrites it according to read-only mode.
    ''' </summary>
    Public Property ColorFondoComanda As Color
        Get
            Return Me.GridComanda.DisplayLayout.Appearance.BackColor
        End Get
        Set(value As Color)
            Me.GridComanda.DisplayLayout.Appearance.BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' Configuration row stored by SetParámetrosDeVisualizacion. Painting, numbering and scroll
    ''' code dereference it, so it is Nothing until that call.
    ''' </summary>
    Private _DrConfiguracion As DsConfigCocina.ConfiguracionMonitorRow
    Private ReadOnly Property DrConfiguracion As DsConfigCocina.ConfiguracionMonitorRow
        Get
            Return _DrConfiguracion
        End Get
    End Property

    Private _TipoAvisoATPV As EnumAvisosTPV = EnumAvisosTPV.Desactivado
    Private ReadOnly Property TipoAvisoATPV As EnumAvisosTPV
        Get
            Return _TipoAvisoATPV
        End Get
    End Property
    Public Event AvisarTPV(drComanda As DsMonitorCocina.CabeceraComandaRow, drLinea As DsMonitorCocina.ComandasLineasRow, tipo As EnumAvisosTPV)
    Public Event LineaCambioEstado(LineaPulsada As DsMonitorCocina.ComandasLineasRow)

    ''' <summary>
    ''' Values are cast directly from the configuration's AutoscrollTipo, so they must match the
    ''' numbers stored there. They select the behaviour of AplicarScroll.
    ''' </summary>
    Private Enum TipoAutoScroll As Int16
        Desactivado = 0
        NivelAlMostrarComanda = 1
        PorNivelPasado = 2
        PorLineaPasada = 3
    End Enum
    Private _AutoScrollTipo As TipoAutoScroll = TipoAutoScroll.Desactivado
    Private ReadOnly Property AutoScrollTipo As TipoAutoScroll
        Get
            Return _AutoScrollTipo
        End Get
    End Property

    Private _ComportamientoAlReestablecerEstado As EnumComportamientoAlReestablecer = EnumComportamientoAlReestablecer.Reestablecer
    Private ReadOnly Property ComportamientoAlReestablecerEstado As EnumComportamientoAlReestablecer
        Get
            Return _ComportamientoAlReestablecerEstado
        End Get
    End Property

    Private mRedondeada As Boolean = False
    ''' <summary>
    ''' Only stores the flag. The rounded clipping region itself is built in
    ''' SetParámetrosDeVisualizacion.
    ''' </summary>
    Public Property Redondeada() As Boolean
        Get
            Return mRedondeada
        End Get
        Set(ByVal value As Boolean)
            mRedondeada = value
        End Set
    End Property

    ''' <summary>
    ''' True only when the configuration's NivelesMostrados equals 1. It enables collapsing levels
    ''' whose lines have all reached the last passed state.
    ''' </summary>
    Private mContraerNivelFinalizado As Boolean
    Private ReadOnly Property ContraerNivelFinalizado As Boolean
        Get
            Return mContraerNivelFinalizado
        End Get
    End Property

    Private mFijada As Boolean
    Public Property Fijada() As Boolean
        Get
            Return mFijada
        End Get
        Set(ByVal value As Boolean)
            ' The number label is recoloured only when the value actually changes.
            If mFijada <> value Then
                mFijada = value
                ActualizarAspectoComandaFijada()
            End If
        End Set
    End Property


#End Region

#Region " METODOS "

    ''' <summary>
    ''' Read-only mode hides the level action buttons, blocks selection and menus, and keeps the
    ''' elapsed-time timer off.
    ''' </summary>
    Private mModoLectura As Boolean = False
    Private Const COLUMNA_ESTADO_NIVEL As String = "ImgEstadoNivel"
    Private Const COLUMNA_ESTADO_LINEA As String = "ImgImpresion"
    Private Const COLUMNA_ACCION_NIVEL As String = "NivelCambioEstado"
    Private Const BandaNiveles As Int32 = 0
    Private Const BandaLineas As Int32 = 1
#Region " CONFIGURACION "
    ''' <summary>
    ''' Level numbers that the code collapsed by itself. It is cleared together with
    ''' mExpansionNiveles whenever a different order is shown.
    ''' </summary>
    Private mNivelesContraidosAutomaticamente As New HashSet(Of Int32)
    ''' <summary>
    ''' Expanded state per level number. It survives grid rebuilds, so AplicarExpansionFilaNivel
    ''' restores the previous state when rows are re-initialized.
    ''' </summary>
    Private mExpansionNiveles As New Dictionary(Of Int32, Boolean)
    ''' <summary>
    ''' Set during programmatic refreshes and cleared in their Finally blocks. The two click flags
    ''' below are set by MouseDown and cleared after each refresh.
    ''' </summary>
    Private mActualizandoGrid As Boolean
    Private mClickUsuarioEnNivel As Boolean
    Private mClickEnBotonAccionNivel As Boolean

    ''' <summary>
    ''' Makes filtered rows disappear instead of being greyed out. Only the EstadoLinea filter is
    ''' replaced, with "not equal to 8", so the IdLinea &gt; 0 filter from the constructor stays in
    ''' place.
    ''' </summary>
    Public Sub SetOcultarPostPasado()
        Me.GridComanda.DisplayLayout.Override.RowFilterAction = UltraWinGrid.RowFilterAction.HideFilteredOutRows
        Dim ColEstado As UltraWinGrid.UltraGridColumn = Me.GridComanda.DisplayLayout.Bands(BandaLineas).Columns("EstadoLinea")
        Me.GridComanda.DisplayLayout.Bands(BandaLineas).ColumnFilters(ColEstado).ClearFilterConditions()
        Dim Condicion As New UltraWinGrid.FilterCondition(ColEstado, UltraWinGrid.FilterComparisionOperator.NotEquals, 8)
        Me.GridComanda.DisplayLayout.Bands(BandaLineas).ColumnFilters(ColEstado).FilterConditions.Add(Condicion)
    End Sub

    ''' <summary>
    ''' Finds the first line, in grid order, whose state is below the salon's last passed state,
    ''' skipping rowpasada, and scrolls according to the configured mode. If no such line exists,
    ''' nothing scrolls. With Desactivado and no passed row it scrolls to the top; with a passed row
    ''' it returns without scrolling.
    ''' </summary>
    Public Sub AplicarScroll(rowpasada As UltraWinGrid.UltraGridRow)
        If Me.ComandaMostrada IsNot Nothing Then
            Dim SinRowPasada As Boolean = rowpasada Is Nothing
            If Me.AutoScrollTipo = TipoAutoScroll.Desactivado Then
                If SinRowPasada Then
                    Me.GridComanda.DisplayLayout.RowScrollRegions(0).Scroll(UltraWinGrid.RowScrollAction.Top)
                    Return
                End If
            End If

            ' The final state depends on the order's salon or bar, so "pending" means lower than
            ' that state's numeric value.
            Dim UltimoEstado As EstadosLineaComandaMonitorCocina = ClsGestorEstados.Instancia.UltimoEstadoPasado(ComandaMostrada.Salon_Barra)
            For Each RNivel As UltraWinGrid.UltraGridRow In Me.GridComanda.Rows
                For Each child As UltraWinGrid.UltraGridChildBand In RNivel.ChildBands
                    For Each RLinea As UltraWinGrid.UltraGridRow In child.Rows
                        If RLinea IsNot rowpasada AndAlso CInt(RLinea.Cells("EstadoLinea").Value) < CInt(UltimoEstado) Then
                            Select Case Me.AutoScrollTipo
                                ' Scrolls only on the initial call with no passed row. After a
                                ' pass it returns on the first pending line and leaves the view
                                ' where it is.
                                Case TipoAutoScroll.NivelAlMostrarComanda
                                    If SinRowPasada Then
                                        Me.GridComanda.DisplayLayout.RowScrollRegions(0).FirstRow = RNivel
                                    End If
                                    Return
                                Case TipoAutoScroll.PorNivelPasado
                                    ' Lines in the same level as the one just passed are skipped,
                                    ' so the view jumps to the next level that still has pending
                                    ' lines.
                                    If rowpasada IsNot Nothing AndAlso RNivel Is rowpasada.ParentRow Then
                                        Continue For
                                    End If
                                    Me.GridComanda.DisplayLayout.RowScrollRegions(0).FirstRow = RNivel
                                    Return
                                Case TipoAutoScroll.PorLineaPasada
                                    ' Puts the first pending line itself at the top of the view.
                                    Me.GridComanda.DisplayLayout.RowScrollRegions(0).FirstRow = RLinea
                                    Return
                                Case Else
                                    Return
                            End Select
                        End If
                    Next
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Aplica los parámetros globales de visualización en el control (letra, tamaño, inclinación de alturas)
    ''' </summary>
    ''' <param name="factorEscalado"></param>
    ''' <param name="Config"></param>
    ''' <remarks></remarks>
    Public Sub SetParámetrosDeVisualizacion(ByVal factorEscalado As SizeF, Config As DsConfigCocina.ConfiguracionMonitorRow, Modolectura As Boolean)
        ' The configuration is stored first because later steps here, and every painting method,
        ' read DrConfiguracion.
        Dim Block As Boolean = Config.ComandaRedondeada
        _TipoAvisoATPV = CType(Config.AvisosTPVTipo, EnumAvisosTPV)
        _AutoScrollTipo = CType(Config.AutoscrollTipo, TipoAutoScroll)
        _ComportamientoAlReestablecerEstado = CType(Config.AlReestablecerLinea, EnumComportamientoAlReestablecer)
        _DrConfiguracion = Config
        ' Auto-collapse of finished levels applies only when the configuration shows one level.
        mContraerNivelFinalizado = (Config.NivelesMostrados = 1)

        Dim TipoAlturaLineaComandaVisual As TipoAlturaLinea = CType(CShort(Config.TipoLineaComandaVisual), TipoAlturaLinea)

        'Si no se va a hacer AutoScroll deja desactivado el ScrollBounds (que evita que el control deje espacios al final de la banda)
        If Me.AutoScrollTipo = TipoAutoScroll.Desactivado Then
            Me.GridComanda.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Else
            Me.GridComanda.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        End If
        mModoLectura = Modolectura
        ' The level action button is hidden in read-only mode, and the header and grid turn silver
        ' instead of white.
        Me.GridComanda.DisplayLayout.Bands(BandaNiveles).Columns(COLUMNA_ACCION_NIVEL).Hidden = Modolectura
        If mModoLectura Then
            Me.CabeceraTableLayoutPanel.BackColor = Me.ColorFondoCabeceraLectura
            Me.GridComanda.DisplayLayout.Appearance.BackColor = Me.ColorFondoCabeceraLectura
        Else
            Me.CabeceraTableLayoutPanel.BackColor = Me.ColorFondoCabecera
            Me.GridComanda.DisplayLayout.Appearance.BackColor = Me.ColorFondoCabecera
        End If

        ' Scales the control font by the vertical factor. For example, 10 pt at 1.2 becomes a 12
        ' pt bold font.
        Me.Font = New Font(Me.Font.FontFamily, Me.Font.SizeInPoints * factorEscalado.Height, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        'Si es más pequeño que el original, el factor es menor que uno

        Dim AlturaNivel As Single = GridComanda.DisplayLayout.Bands(BandaNiveles).Override.RowAppearance.FontData.SizeInPoints * factorEscalado.Height
        ' For example, a 12 pt level font at factor 1.5 gives 18 pt for levels and 18 − 3 = 15 pt
        ' for sub-line bands.
        Dim AlturaLinea As Single = AlturaNivel - (2 * factorEscalado.Height)  'Un poco menor que el nivel y sus subniveles (que no estan gobernados por esta línea-guía)

        For Each Banda As UltraWinGrid.UltraGridBand In Me.GridComanda.DisplayLayout.Bands
            ' Bands 0 and 1, levels and lines, use the level size. Only deeper bands use the
            ' smaller size.
            Dim Altura As Single = If(Banda.Index > BandaLineas, AlturaLinea, AlturaNivel)
            Banda.Override.RowAppearance.FontData.SizeInPoints = Altura
            Banda.Override.HeaderAppearance.FontData.SizeInPoints = Altura

        Next
        ' These sizes and the column widths below are multiplied by the current value, so each
        ' further call scales them again.
        Me.GridComanda.DisplayLayout.Appearance.FontData.SizeInPoints *= factorEscalado.Height
        Me.GridComanda.DisplayLayout.Override.HeaderAppearance.FontData.SizeInPoints *= factorEscalado.Height

        ' Row heights are configured after the fonts are scaled.
        ConfigurarAlturaLineas(TipoAlturaLineaComandaVisual, factorEscalado.Height)

        With Me.GridComanda.DisplayLayout.Bands(BandaLineas)
            .Columns("Unidades").Width = CInt(.Columns("Unidades").Width * factorEscalado.Height)
            .Columns("Tiempo").Width = CInt(.Columns("Tiempo").Width * factorEscalado.Height)
            .Columns(COLUMNA_ESTADO_LINEA).Width = CInt(.Columns(COLUMNA_ESTADO_LINEA).Width * factorEscalado.Height)
            ' Description width is recomputed from the scaled widths plus 18 px for the scroll
            ' bar. For example, 400 − 43 − 58 − 19 − 18 = 262.
            .Columns("Descripcion").Width = Me.GridComanda.Width - .Columns("Unidades").Width - _
                .Columns("Tiempo").Width - _
                .Columns(COLUMNA_ESTADO_LINEA).Width - 18 '18 pixels para la barra de scroll
        End With
        Dim BandaLineasGrid As UltraWinGrid.UltraGridBand = Me.GridComanda.DisplayLayout.Bands(BandaLineas)
        ' Level columns copy the line widths so both bands add up to the same total width.
        With Me.GridComanda.DisplayLayout.Bands(BandaNiveles)
            .Columns(COLUMNA_ACCION_NIVEL).Width = BandaLineasGrid.Columns("Unidades").Width
            .Columns("Descripcion").Width = BandaLineasGrid.Columns("Descripcion").Width
            .Columns(COLUMNA_ESTADO_NIVEL).Width = BandaLineasGrid.Columns(COLUMNA_ESTADO_LINEA).Width
            .Columns("Nivel").Width = BandaLineasGrid.Columns("Tiempo").Width
        End With

        Me.Redondeada = Block
        If Block Then
            ' For example, radius 8 at factor 1.3 gives 10.4, which rounds up to 11 px for both
            ' corner axes.
            Dim Radiocorte As Int32 = CInt(Math.Ceiling(RADIO_REDONDEO * factorEscalado.Height))
            Dim RadioCorteH As Int32 = Radiocorte : Dim RadioCorteV As Int32 = Radiocorte
            ' The clipping region is built from the control's current size, so a later resize
            ' keeps the old region until this runs again.
            Me.Region = zClsGraf.RegionRectanguloRedondeado(New Rectangle(Point.Empty, Me.Size), Radiocorte, Radiocorte, RadioCorteH, RadioCorteV)
        Else
            Me.Region = New Region(New Rectangle(Point.Empty, Me.Size))
        End If

        'Si no hay impresoras por salón no ofrecerá la opción de salida de platos
        If Not ClsGestorImpresorasXSalon.DameInstancia().HayImpresorasXSalonConfiguradas Then
            OpcionesComandaContextMenuStrip.Items.Remove(SalidaDePlatosToolStripMenuItem)
            OpcionesComandaContextMenuStrip.Items.Remove(SalidaDePlatosBotomToolStripSeparator)
        End If

        ' Pedido drops the turn label and lets the number span both rows. Comanda drops the number
        ' and moves the turn label to row 0 across two rows. TipoComanda rebinds the turn label to
        ' NumeroReferencia and leaves the number label for ActualizarLabelsCabecera to fill. Value
        ' 4 binds IdVending.
        If DrConfiguracion.TipoNumeracionesVisibles = EnumTipoNumeracion.Pedido Then
            LabelSuturno.Visible = False
            CabeceraTableLayoutPanel.Controls.Remove(LabelSuturno)
            CabeceraTableLayoutPanel.SetRowSpan(Num_ComandaLabel, 2)
        ElseIf DrConfiguracion.TipoNumeracionesVisibles = EnumTipoNumeracion.Comanda Then
            Num_ComandaLabel.Visible = False
            CabeceraTableLayoutPanel.Controls.Remove(Num_ComandaLabel)
            CabeceraTableLayoutPanel.SetRow(LabelSuturno, 0)
            CabeceraTableLayoutPanel.SetRowSpan(LabelSuturno, 2)
        ElseIf DrConfiguracion.TipoNumeracionesVisibles = EnumTipoNumeracion.TipoComanda Then
            LabelSuturno.Visible = True
            Num_ComandaLabel.DataBindings.Clear()
            Num_ComandaLabel.Text = ""
            LabelSuturno.DataBindings.Clear()
            LabelSuturno.DataBindings.Add(New Binding("Text", CabeceraComandaBindingSource, "NumeroReferencia", True))
        ElseIf DrConfiguracion.TipoNumeracionesVisibles = 4 Then
            LabelSuturno.Visible = True
            LabelSuturno.DataBindings.Clear()
            LabelSuturno.DataBindings.Add(New Binding("Text", CabeceraComandaBindingSource, "IdVending", True))
        End If
        ' The employee-name label is bound to the last sender's name only when AvisosTPVEmpleado
        ' is positive.
        If DrConfiguracion.AvisosTPVEmpleado > 0 Then
            LabelNomEmpleado.DataBindings.Clear()
            LabelNomEmpleado.DataBindings.Add(New Binding("Text", CabeceraComandaBindingSource, "NombreEmpleadoUltimoEnvio", True))
        End If
    End Sub

    ''' <summary>
    ''' Maps the height type to three settings: adjusted or fixed, multiline allowed, and maximum
    ''' lines or pixel height. It applies them to the layout and to every band. An unknown type
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub ConfigurarAlturaLineas(tipoAltura As TipoAlturaLinea, factorEscaladoVertical As Single)

        Dim AlturaFilaFijaMinimaPx As Int32 = 0

        Dim PermitirMultilinea As Boolean = False
        Dim Ajustada As Boolean = False
        Dim MaxLineasEnAjuste As Int32 = 1

        Select Case tipoAltura
            Case TipoAlturaLinea.AjustadaSimple
                Ajustada = True
                PermitirMultilinea = False
                MaxLineasEnAjuste = 1
            Case TipoAlturaLinea.AjustadaMultilinea
                Ajustada = True
                PermitirMultilinea = True
                MaxLineasEnAjuste = MAXIMO_LINEAS_MULTILINEA
            Case TipoAlturaLinea.Fija
                ' Fija measures the grid font, while the two large types scale fixed constants.
                ' For example, FijaGrande at 1.5 gives 54 px.
                AlturaFilaFijaMinimaPx = CalcularAlturaMinimaFila()
            Case TipoAlturaLinea.FijaGrande
                AlturaFilaFijaMinimaPx = CInt(ALTURA_LINEA_FIJA_GRANDE * factorEscaladoVertical)
            Case TipoAlturaLinea.FijaMuyGrande
                AlturaFilaFijaMinimaPx = CInt(ALTURA_LINEA_FIJA_MUY_GRANDE * factorEscaladoVertical)
            Case Else
                Throw New ArgumentOutOfRangeException("tipoAlturaLinea", tipoAltura, "El tipo de altura de línea no es válido.")
        End Select

        'Global, valdrá para todas las bandas salvo que se reconfigure banda a banda
        With Me.GridComanda.DisplayLayout.Override
            ' The layout-wide override is set here, and then each band's override is given the
            ' same values so no band keeps an older setting.
            .CellMultiLine = If(
                              PermitirMultilinea,
                              DefaultableBoolean.True,
                              DefaultableBoolean.False
                              )
            If Ajustada Then
                .RowSizing = UltraWinGrid.RowSizing.AutoFree
                .RowSizingAutoMaxLines = MaxLineasEnAjuste
            Else
                .RowSizing = UltraWinGrid.RowSizing.Fixed
                .DefaultRowHeight = AlturaFilaFijaMinimaPx
            End If
        End With
        For Each Banda As UltraWinGrid.UltraGridBand In Me.GridComanda.DisplayLayout.Bands
            Banda.Override.CellMultiLine = If(
                               PermitirMultilinea,
                               DefaultableBoolean.True,
                               DefaultableBoolean.False
                               )
            If Ajustada Then
                Banda.Override.RowSizing = UltraWinGrid.RowSizing.AutoFree
                Banda.Override.RowSizingAutoMaxLines = MaxLineasEnAjuste
            Else
                Banda.Override.RowSizing = UltraWinGrid.RowSizing.Fixed
                Banda.Override.DefaultRowHeight = AlturaFilaFijaMinimaPx
            End If

            ' Si la línea es multilinea, dejamos algo de margen en vertical (que la letra no quede pegada al límite) 
            ' tanto en el texto de los platos, como en el nombre del nivel.
            If PermitirMultilinea Then

                ' With multiline, text is top-aligned so wrapped rows read from their first line.
                ' Otherwise it is centred vertically.
                Banda.Override.RowAppearance.TextVAlign = Infragistics.Win.VAlign.Top

                If Banda.Columns.Exists("Descripcion") Then
                    Banda.Columns("Descripcion").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Top
                End If

            Else

                Banda.Override.RowAppearance.TextVAlign = Infragistics.Win.VAlign.Middle

                If Banda.Columns.Exists("Descripcion") Then
                    Banda.Columns("Descripcion").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
                End If

            End If

        Next

        ' Refrescamos los rows para que se aplique el resize de filas
        Me.GridComanda.Rows.Refresh(Infragistics.Win.UltraWinGrid.RefreshRow.ReloadData)

    End Sub

    ''' <summary>
    ''' Hides the options menu on any click. It selects the order only when one is shown and it is
    ''' not already selected, raising ComandaAntesDeSeleccionar first.
    ''' </summary>
    Private Sub MiClick(sender As Object, e As EventArgs)
        'Establece que la comanda está seleccionada
        Me.OpcionesComandaContextMenuStrip.Hide()
        If Not (Me.SinDatos Or Me.mSeleccionado) Then
            RaiseEvent ComandaAntesDeSeleccionar(Me)
            Me.Seleccionado = True
        End If
    End Sub

#End Region

#End Region

#Region " CABECERA DE COMANDA "
    ''' <summary>
    ''' Same selection rule as a click, for callers outside the control.
    ''' </summary>
    Public Sub SeleccionarComanda()
        If Not Seleccionado AndAlso Not SinDatos Then
            RaiseEvent ComandaAntesDeSeleccionar(Me)
            Seleccionado = True
        End If
    End Sub
#End Region

#Region " DATOS "
    ''' <summary>
    ''' All three binding sources share the same dataset. The DsMonitorCocina field is also used for
    ''' level lookups in PintarLineaNivel.
    ''' </summary>
    Public Sub AsignarDatos(Datos As DsMonitorCocina)
        Me.ComandaNivelesBindingSource.DataSource = Datos
        Me.CabeceraComandaBindingSource.DataSource = Datos
        Me.AvisoDeComandaBindingSource.DataSource = Datos
        Me.DsMonitorCocina = Datos

        RefrescarAvisoComanda()

    End Sub
    Public Sub LimpiarComanda()
        Me.MostrarComanda(Nothing, False)
    End Sub
    ''' <summary>
    ''' Header row 3 is shown at 64 px only when there are unread notices for the order. The count
    ''' label appears only when there are two or more.
    ''' </summary>
    Private Sub RefrescarAvisoComanda()

        If Me.AvisoDeComandaBindingSource.Count > 0 Then
            Me.CabeceraTableLayoutPanel.RowStyles(3).Height = 64
            Me.AvisoCantidadLabel.Text = Me.AvisoDeComandaBindingSource.Count.ToString
            Me.AvisoCantidadLabel.Visible = Me.AvisoDeComandaBindingSource.Count > 1
        Else
            Me.CabeceraTableLayoutPanel.RowStyles(3).Height = 0
            Return
        End If
    End Sub

    ''' <summary>
    ''' Shows drComandaAMostrar, or clears the control when it is Nothing. If the same order, by
    ''' Num_Comanda and Terminal, is already shown and its row is still live, nothing is redone,
    ''' including the fijada value.
    ''' </summary>
    Public Sub MostrarComanda(drComandaAMostrar As DsMonitorCocina.CabeceraComandaRow, fijada As Boolean)
        ' Clears the active row before the binding filters change.
        Me.GridComanda.ActiveRow = Nothing

        If drComandaAMostrar Is Nothing Then
            Me.Seleccionado = False
            Me.Fijada = False
            Me.GridComanda.SuspendLayout()
            ' Filtering on Terminal = -1 drops the previous order's header, levels and notices
            ' from the bound views.
            Me.CabeceraComandaBindingSource.Filter = "Terminal = -1"
            Me.ComandaNivelesBindingSource.Filter = "Terminal = -1"
            Me.AvisoDeComandaBindingSource.Filter = "Terminal = -1"
            Me.RefrescarAvisoComanda()
            Me.mComandaMostrada = Nothing
            TellaNoEditorHoraDeLlegada.DateTime = zSQL.FechaMinima
            Me.TimerActualizacionTiempo.Enabled = False
            Me.GridComanda.ResumeLayout()
            Me.LabelTerm.Text = ""
            Me.LabelPax.Text = ""
            Me.LabelMesaTaburete.Text = ""
            Me.ResumeLayout()
            Return
        End If

        ' A rebuild is needed when nothing is shown, when the old row was deleted or detached, or
        ' when the number or terminal differs.
        If Me.mComandaMostrada Is Nothing OrElse
           Me.mComandaMostrada.RowState = DataRowState.Deleted OrElse
           Me.mComandaMostrada.RowState = DataRowState.Detached OrElse
           Not (Decimal.Equals(Me.mComandaMostrada.Num_Comanda, drComandaAMostrar.Num_Comanda) And
           Decimal.Equals(Me.mComandaMostrada.Terminal, drComandaAMostrar.Terminal)) Then

            ' Stored expansion belongs to the previous order, so it is cleared and the new order's
            ' levels start from their defaults.
            Me.mExpansionNiveles.Clear()
            Me.mNivelesContraidosAutomaticamente.Clear()

            Me.SuspendLayout()
            Me.Seleccionado = False
            Me.mComandaMostrada = drComandaAMostrar
            Me.Fijada = fijada
            Me.CabeceraComandaBindingSource.Filter = String.Format("Num_Comanda = {0} AND Terminal = {1}",
                                                                    drComandaAMostrar.Num_Comanda,
                                                                    drComandaAMostrar.Terminal)
            Me.ComandaNivelesBindingSource.Filter = String.Format("NumComanda = {0} AND Terminal = {1}",
                                                                  drComandaAMostrar.Num_Comanda,
                                                                  drComandaAMostrar.Terminal)
            ' Leido = 0 restricts notices to unread ones, which is what RefrescarAvisoComanda
            ' counts.
            Me.AvisoDeComandaBindingSource.Filter = String.Format("NumComanda = {0} AND Terminal = {1} AND Leido = 0",
                                                                  drComandaAMostrar.Num_Comanda,
                                                                  drComandaAMostrar.Terminal)
            Me.RefrescarAvisoComanda()
            ' Levels are sorted by level number before the grid is rebound.
            Me.ComandaNivelesBindingSource.Sort = "Nivel"
            Me.ComandaNivelesBindingSource.ResetBindings(False)
            ' Deferred with BeginInvoke so the initial expansion runs after the grid has built its
            ' rows from the reset bindings.
            Me.BeginInvoke(New MethodInvoker(AddressOf EstablecerExpansionInicialNiveles))
            ActualizarLabelsCabecera()
            Me.AplicarScroll(Nothing)

            If Me.mModoLectura Then
                Me.TimerActualizacionTiempo.Enabled = False
            Else
                If Not Me.TimerActualizacionTiempo.Enabled Then
                    ' The first tick is aligned to the next whole minute. For example, at
                    ' 10:15:42.300 the target becomes 10:16:00.000, so the first interval is
                    ' 17,700 ms; after that the Tick handler switches to 60,000 ms.
                    Dim Inicio As DateTime = Date.Now
                    Inicio = Inicio.AddMinutes(1)
                    Inicio = Inicio.AddSeconds(-Inicio.Second)
                    Inicio = Inicio.AddMilliseconds(-Inicio.Millisecond)
                    Dim RestoParaInicio As TimeSpan = New TimeSpan(Inicio.Ticks - Date.Now.Ticks)
                    Me.TimerActualizacionTiempo.Interval = CInt(RestoParaInicio.TotalMilliseconds)
                    Me.TimerActualizacionTiempo.Enabled = True
                    Me.TimerActualizacionTiempo.Start()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills terminal, guest count and table texts from the shown order, or blanks them when none
    ''' is shown, and then refreshes the notice row.
    ''' </summary>
    Public Sub ActualizarLabelsCabecera()
        If Me.ComandaMostrada Is Nothing Then
            Me.LabelTerm.Text = ""
            Me.LabelPax.Text = ""
            Me.LabelMesaTaburete.Text = ""
            Return
        End If

        LabelTerm.Visible = True
        LabelTerm.Text = String.Format("T {0}", ComandaMostrada.Terminal)
        ' The guest label is shown only when Comensales is positive.
        LabelPax.Visible = (ComandaMostrada.Comensales > 0)
        If LabelPax.Visible Then
            LabelPax.Text = String.Format("Pax {0}", Me.ComandaMostrada.Comensales)
        End If
        LabelMesaTaburete.Visible = (ComandaMostrada.NumeroReferencia > 0)

        Dim TxtTipoComanda As String
        Select Case ComandaMostrada.Tipo_Comanda
            Case ClsMonitorCocina.TipoComandaMostrada.Barra
                ' A bar order with a reference number reads "Tab n". Without one, the label is
                ' hidden and the type text is "Barra".
                TxtTipoComanda = If(LabelMesaTaburete.Visible, "Tab", "Barra")
            Case ClsMonitorCocina.TipoComandaMostrada.Mesa
                TxtTipoComanda = "Mesa"
            Case ClsMonitorCocina.TipoComandaMostrada.ServicioADomicilio
                TxtTipoComanda = "SDO"
            Case Else
                TxtTipoComanda = ""
        End Select
        LabelMesaTaburete.Text = If(LabelMesaTaburete.Visible, String.Format("{0} {1}", TxtTipoComanda, Me.ComandaMostrada.NumeroReferencia), "")
        ' In TipoComanda numbering the number label shows the order type instead of a number.
        If DrConfiguracion.TipoNumeracionesVisibles = EnumTipoNumeracion.TipoComanda Then
            Num_ComandaLabel.Text = TxtTipoComanda
        End If
        RefrescarAvisoComanda()
    End Sub

    Private mIntermitente As Boolean = False
    ''' <summary>
    ''' When the value changes, every line with a non-zero IdLineaSubstituta is repainted. Only
    ''' lines with a negative value get the white blinking background.
    ''' </summary>
    Public Property IntermitenteOn As Boolean
        Get
            Return Me.mIntermitente
        End Get
        Set(ByVal value As Boolean)
            If Me.mIntermitente <> value Then
                Me.mIntermitente = value
                For Each R As UltraWinGrid.UltraGridRow In Me.GridComanda.DisplayLayout.Rows
                    For Each child As UltraWinGrid.UltraGridChildBand In R.ChildBands
                        For Each Rtras As Infragistics.Win.UltraWinGrid.UltraGridRow In child.Rows
                            If Rtras.Band.Index = BandaLineas AndAlso Decimal.Compare(CType(Rtras.Cells("IdLineaSubstituta").Value, Decimal), 0) <> 0 Then
                                PintarLineaComanda(Rtras)
                            End If
                        Next
                    Next
                Next


            End If
        End Set
    End Property

    ''' <summary>
    ''' Paints each row by band as the grid initializes it. Level rows also get their stored or
    ''' default expansion, and every row then expands its own sub-rows.
    ''' </summary>
    Private Sub GridComanda_InitializeRow(sender As Object, e As UltraWinGrid.InitializeRowEventArgs) Handles GridComanda.InitializeRow
        Select Case e.Row.Band.Index
            Case BandaNiveles
                PintarLineaNivel(e.Row)
                AplicarExpansionFilaNivel(e.Row)
            Case BandaLineas
                PintarLineaComanda(e.Row)
            Case 3 'Banda para los platos sin ingredientes que se numeran
                PintarSinIngredienteFastfood(e.Row)
        End Select

        ExpandirLinea(e.Row)

    End Sub


    ''' <summary>
    ''' Expande todas las filas (niveles y líneas) de la comanda mostrada (si hay alguna)
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Expandir()
        ' Does nothing once the control is disposed or before its handle exists, because
        ' BeginInvoke needs a handle.
        If Me.IsDisposed OrElse Me.Disposing OrElse Not Me.IsHandleCreated Then
            Return
        End If

        ' Calls from other threads are re-posted to the UI thread.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(AddressOf Expandir))
            Return
        End If

        ' Several requests before the refresh runs collapse into a single
        ' RefrescarEstructuraYExpandir.
        If mRefrescoEstructuraPendiente Then
            Return
        End If
        mRefrescoEstructuraPendiente = True
        Me.BeginInvoke(New MethodInvoker(AddressOf RefrescarEstructuraYExpandir))
    End Sub

    ''' <summary>
    ''' Refresca de arriba hacia abajo los descendientes de cada nivel y dispara la actualización en grid híbrido
    ''' de los bindings de datos para que las filas padre y las hijas se generen todas al mismo tiempo
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefrescarEstructuraYExpandir()
        ' The pending flag is cleared first so a request made during this refresh schedules
        ' another one.
        mRefrescoEstructuraPendiente = False
        If Me.IsDisposed OrElse Me.Disposing Then
            Return
        End If

        ' Expansion is saved before the bindings are reset, because new level rows pick it back up
        ' from mExpansionNiveles in InitializeRow.
        GuardarExpansionNiveles()

        mActualizandoGrid = True
        Me.GridComanda.BeginUpdate()
        Try
            Me.ComandaNivelesBindingSource.ResetBindings(False)
            ' First re-initializes the top rows, then walks each level's descendants, then reloads
            ' data. After EndUpdate another FireInitializeRow repaints everything with the final
            ' structure.
            Me.GridComanda.Rows.Refresh(Infragistics.Win.UltraWinGrid.RefreshRow.FireInitializeRow)
            For Each rowPadre As UltraWinGrid.UltraGridRow In Me.GridComanda.Rows
                RefrescarYExpandirDescendientes(rowPadre)
            Next
            Me.GridComanda.Rows.Refresh(Infragistics.Win.UltraWinGrid.RefreshRow.ReloadData)
        Finally
            Me.GridComanda.EndUpdate()
            Me.GridComanda.Rows.Refresh(Infragistics.Win.UltraWinGrid.RefreshRow.FireInitializeRow)
            mActualizandoGrid = False
            mClickUsuarioEnNivel = False
            mClickEnBotonAccionNivel = False
        End Try
    End Sub

    ''' <summary>
    ''' Depth-first: each child band is re-initialized and reloaded before its rows are visited.
    ''' Every non-level row is expanded, while level rows keep the state set by
    ''' AplicarExpansionFilaNivel.
    ''' </summary>
    Private Sub RefrescarYExpandirDescendientes(rowPadre As UltraWinGrid.UltraGridRow)
        If rowPadre Is Nothing OrElse rowPadre.ChildBands Is Nothing Then
            Return
        End If

        For Each childBand As UltraWinGrid.UltraGridChildBand In rowPadre.ChildBands
            childBand.Rows.Refresh(Infragistics.Win.UltraWinGrid.RefreshRow.FireInitializeRow)
            childBand.Rows.Refresh(Infragistics.Win.UltraWinGrid.RefreshRow.ReloadData)

            For Each rowHijo As UltraWinGrid.UltraGridRow In childBand.Rows
                RefrescarYExpandirDescendientes(rowHijo)

                If rowHijo.Band.Index > BandaNiveles Then
                    rowHijo.Expanded = True
                End If
            Next
        Next

        If rowPadre.Band.Index > BandaNiveles Then
            rowPadre.Expanded = True
        End If
    End Sub

    ''' <summary>
    ''' Expande recursivamente una línea y todas sus inferiores
    ''' </summary>
    ''' <param name="linea"></param>
    ''' <remarks></remarks>
    Private Sub ExpandirLinea(linea As UltraWinGrid.UltraGridRow)
        ' Levels are never expanded here, so collapsed levels stay collapsed. Only lines and
        ' sub-lines are forced open.
        If linea Is Nothing OrElse linea.ChildBands Is Nothing Then Return
        If linea.Band.Index > BandaNiveles Then
            linea.Expanded = True
        End If
        For Each child As UltraWinGrid.UltraGridChildBand In linea.ChildBands
            For Each hija As UltraWinGrid.UltraGridRow In child.Rows
                ExpandirLinea(hija)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills UdsAlfa on band 3. A highlighted row (Destacar) gets an empty value. Otherwise 0 units
    ''' gives "SIN" and 2 units gives the text of zDecimales.bDec(2, 0).
    ''' </summary>
    Private Sub PintarSinIngredienteFastfood(R As Infragistics.Win.UltraWinGrid.UltraGridRow)
        If R.Band.Index <> 3 Then
            Return
        End If
        'Tratamiento del Alfanumerico de unidades
        If Not Me.GridComanda.DisplayLayout.Bands(3).Columns.Exists("UdsAlfa") Then
            Return
        End If

        Dim Uds As Decimal = CType(R.Cells("Unidades").Value, Decimal)
        Dim UdsAlfa As String = ""
        If Not CType(R.Cells("Destacar").Value, Boolean) Then
            If Decimal.Compare(Uds, 0) = 0 Then
                UdsAlfa = "SIN"
            Else
                UdsAlfa = zDecimales.bDec(CType(R.Cells("Unidades").Value, Decimal), 0)
            End If
        End If
        R.Cells("UdsAlfa").Value = UdsAlfa
    End Sub


    Private Sub PintarLineaNivel(R As Infragistics.Win.UltraWinGrid.UltraGridRow)
        If R.Band.Index <> BandaNiveles Then
            Return
        End If

        ' A 1 px height effectively hides the level header row when level headers are turned off.
        If Not DrConfiguracion.MostrarCabeceraDeNivel Then
            R.Height = 1
        End If

        If Me.GridComanda.DisplayLayout.Bands(BandaNiveles).Columns.Exists("Descripcion") Then
            Dim IdNivel As Integer = CType(R.Cells("Nivel").Value, Int32)
            Dim DrNivel As DsMonitorCocina.NivelPlatosRow = Nothing
            ' Looks up the level in NivelPlatos by Codigo. Only the first match is used; with no
            ' match the description and colours are left unchanged.
            Dim Rows As Data.DataRow() = Me.DsMonitorCocina.NivelPlatos.Select(String.Format("Codigo = {0}", IdNivel))
            For I As Int32 = 0 To Rows.Length - 1
                DrNivel = CType(Rows(I), DsMonitorCocina.NivelPlatosRow)
                R.Cells("Descripcion").Value = DrNivel.Descripcion.Trim
                If DrConfiguracion.ColorPorNivel Then
                    ' Stored colours are OLE colour values converted to .NET colours.
                    R.Appearance.BackColor = ColorTranslator.FromOle(DrNivel.ColorFondo)
                    R.Appearance.ForeColor = ColorTranslator.FromOle(DrNivel.ColorLetra)
                End If
                For Each child As Infragistics.Win.UltraWinGrid.UltraGridChildBand In R.ChildBands

                    For Each Rtras As Infragistics.Win.UltraWinGrid.UltraGridRow In child.Rows
                        ' Child lines are repainted after the level colours change, because line
                        ' painting copies the parent row's colours.
                        PintarLineaComanda(Rtras)
                    Next
                Next
                Exit For
            Next
        End If

        ActualizarEstadoComunNivel(R)
    End Sub

    ''' <summary>
    ''' A level is painted ColorPasado only when it has at least one active line and none of them is
    ''' below Pasado. Otherwise it takes the level's text colour from NivelPlatos or the normal
    ''' colour. A level with no active lines is painted as pending.
    ''' </summary>
    Private Sub ActualizarColorLineaNivel(rowNivel As UltraWinGrid.UltraGridRow)
        If rowNivel Is Nothing OrElse rowNivel.Band.Index <> BandaNiveles Then
            Return
        End If

        Dim hayLineasActivas As Boolean = False
        Dim todasPasadas As Boolean = True

        For Each child As UltraWinGrid.UltraGridChildBand In rowNivel.ChildBands
            If child.Band.Index <> BandaLineas Then Continue For

            For Each lineaRow As UltraWinGrid.UltraGridRow In child.Rows
                If lineaRow.ListObject Is Nothing Then Continue For

                Dim dataView As DataRowView = TryCast(lineaRow.ListObject, DataRowView)
                If dataView Is Nothing Then Continue For

                Dim drLinea As DsMonitorCocina.ComandasLineasRow = TryCast(dataView.Row, DsMonitorCocina.ComandasLineasRow)
                ' Deleted, detached and non-positive IdLinea rows are ignored, matching the grid's
                ' IdLinea > 0 filter.
                If drLinea Is Nothing OrElse drLinea.RowState = DataRowState.Deleted OrElse drLinea.RowState = DataRowState.Detached OrElse drLinea.IdLinea <= 0 Then Continue For

                hayLineasActivas = True

                If drLinea.EstadoLinea < EstadosLineaComandaMonitorCocina.Pasado Then
                    todasPasadas = False
                    Exit For
                End If
            Next
            If Not todasPasadas Then Exit For
        Next

        If hayLineasActivas AndAlso todasPasadas Then
            rowNivel.Appearance.ForeColor = ColorPasado
            Return
        End If

        'Si aún queda alguna línea activa de la comanda la linea del nivel se pinta como una línea normal
        If DrConfiguracion.ColorPorNivel Then
            Dim IdNivel As Int32 = CType(rowNivel.Cells("Nivel").Value, Int32)
            Dim DrNivel As DsMonitorCocina.NivelPlatosRow = Nothing
            Dim Rows As Data.DataRow() = Me.DsMonitorCocina.NivelPlatos.Select(String.Format("Codigo = {0}", IdNivel))
            For I As Int32 = 0 To Rows.Length - 1
                DrNivel = CType(Rows(I), DsMonitorCocina.NivelPlatosRow)
                rowNivel.Appearance.ForeColor = ColorTranslator.FromOle(DrNivel.ColorLetra)
                Exit For
            Next
        Else
            rowNivel.Appearance.ForeColor = ColorNormal
        End If

    End Sub
    ''' <summary>
    ''' Pinta la columna de tiempo transcurrindo desde que pasó a cocina (o desde que se emitió el pedido) hasta que se pasó
    ''' </summary>
    ''' <param name="R"></param>
    ''' <remarks></remarks>
    Private Sub PintarTiempoLinea(R As Infragistics.Win.UltraWinGrid.UltraGridRow)
        If R.Band.Index <> BandaLineas OrElse Not Me.GridComanda.DisplayLayout.Bands(BandaLineas).Columns.Exists("Tiempo") Then
            Return
        End If
        Dim TiempoTranscurrido As TimeSpan
        Dim EstadoLinea As EstadosLineaComandaMonitorCocina = CType(CInt(R.Cells("EstadoLinea").Value), EstadosLineaComandaMonitorCocina)
        ' Lines still waiting (Cantada or PendienteDeCantada) show live time since HoraAlta. All
        ' other states show the stored minutes from entry to passing.
        If EstadoLinea = EstadosLineaComandaMonitorCocina.Cantada OrElse EstadoLinea = EstadosLineaComandaMonitorCocina.PendienteDeCantada Then
            Dim HoraAlta As Date = CType(R.Cells("HoraAlta").Value, Date)
            TiempoTranscurrido = New TimeSpan(DateTime.Now.Ticks - HoraAlta.Ticks)
        Else
            TiempoTranscurrido = New TimeSpan(0, CType(R.Cells("MinutosDesdeAltaHastaPasado").Value, Int32), 0)
        End If
        Dim Txt As String
        ' For example, 125 minutes shows as "2:05". Totals over 99 hours show "--:--".
        If Math.Floor(TiempoTranscurrido.TotalHours) > 99 Then
            Txt = "--:--"
        Else
            Txt = String.Format("{0}:{1:00}", Math.Floor(TiempoTranscurrido.TotalHours), TiempoTranscurrido.Minutes)
        End If
        ' The cell is written only when its text changes, so the minute refresh does not rewrite
        ' unchanged cells.
        If Not Convert.ToString(R.Cells("Tiempo").Value) = Txt Then
            R.Cells("Tiempo").Value = Txt
        End If
    End Sub
    ''' <summary>
    ''' Chooses the text colour and status icon from the line state, then sets the background
    ''' (blinking, level colour or default). It refreshes the time, copies colours and strikeout
    ''' down two levels of sub-rows, and finally updates the parent level's summary.
    ''' </summary>
    Private Sub PintarLineaComanda(R As Infragistics.Win.UltraWinGrid.UltraGridRow)
        If R.Band.Index <> BandaLineas Then
            Return
        End If
        Dim EstadoLinea As EstadosLineaComandaMonitorCocina = CType(CInt(R.Cells("EstadoLinea").Value), EstadosLineaComandaMonitorCocina)
        Dim ColorTexto As Color = ColorNormal

        Select Case EstadoLinea
            Case EstadosLineaComandaMonitorCocina.PendienteDeCantada
                ' With "cantadas" enabled, an un-called line gets a red status cell and no icon.
                If ClsGestorEstados.Instancia.ConCantadas Then
                    If DrConfiguracion.ColorPorNivel Then
                        ColorTexto = R.ParentRow.Appearance.ForeColor
                    End If
                    R.Appearance.ResetBackColor()
                    R.Cells(COLUMNA_ESTADO_LINEA).Appearance.BackColor = ColorNoCantada
                    R.Cells(COLUMNA_ESTADO_LINEA).Value = Nothing
                Else
                    R.Appearance.ResetBackColor()
                    R.Cells(COLUMNA_ESTADO_LINEA).Appearance.ResetBackColor()
                    If DrConfiguracion.ColorPorNivel Then
                        ColorTexto = R.ParentRow.Appearance.ForeColor
                    End If
                    R.Cells(COLUMNA_ESTADO_LINEA).Value = Nothing
                End If

            Case EstadosLineaComandaMonitorCocina.Cantada
                R.Appearance.ResetBackColor()
                R.Cells(COLUMNA_ESTADO_LINEA).Appearance.ResetBackColor()
                If DrConfiguracion.ColorPorNivel Then
                    ColorTexto = R.ParentRow.Appearance.ForeColor
                End If
                R.Cells(COLUMNA_ESTADO_LINEA).Value = Nothing
            Case EstadosLineaComandaMonitorCocina.Pasado
                ColorTexto = ColorPasado
                R.Cells(COLUMNA_ESTADO_LINEA).Value = My.Resources.tick_ok
            Case EstadosLineaComandaMonitorCocina.Impreso
                R.Cells(COLUMNA_ESTADO_LINEA).Value = bmpLineaEmitida
                ColorTexto = ColorPasado
            Case EstadosLineaComandaMonitorCocina.Avisado
                R.Cells(COLUMNA_ESTADO_LINEA).Value = bmpLineaAvisada
                ColorTexto = ColorPasado
            Case EstadosLineaComandaMonitorCocina.Anulada
                R.Appearance.ResetBackColor()
                R.Cells(COLUMNA_ESTADO_LINEA).Appearance.ResetBackColor()
                If DrConfiguracion.ColorPorNivel Then
                    ColorTexto = R.ParentRow.Appearance.ForeColor
                End If
                R.Cells(COLUMNA_ESTADO_LINEA).Value = Nothing
                ' Cancelled lines are struck through. Sub-rows copy this flag further down.
                R.Appearance.FontData.Strikeout = DefaultableBoolean.True
            Case EstadosLineaComandaMonitorCocina.Varios1Quitado
                R.Appearance.ResetBackColor()
                R.Cells(COLUMNA_ESTADO_LINEA).Appearance.ResetBackColor()
                R.Cells(COLUMNA_ESTADO_LINEA).Value = Nothing
                ColorTexto = Drawing.Color.Gray
        End Select
        ' Only lines with a negative IdLineaSubstituta blink, and only while IntermitenteOn is
        ' true.
        Dim EstaIntermitente As Boolean = mIntermitente AndAlso Decimal.Compare(CType(R.Cells("IdLineaSubstituta").Value, Decimal), 0) < 0
        R.Appearance.ForeColor = ColorTexto
        If EstaIntermitente Then
            R.Appearance.BackColor = ColorIntermitente
        ElseIf DrConfiguracion.ColorPorNivel Then
            R.Appearance.BackColor = R.ParentRow.Appearance.BackColor
        Else
            R.Appearance.ResetBackColor()
        End If
        PintarTiempoLinea(R)

        ' Sub-lines follow the level background only when both ColorPorNivel and
        ' ColorPorNivelEnSublineas are on. The third level copies the second level's background.
        For Each child As Infragistics.Win.UltraWinGrid.UltraGridChildBand In R.ChildBands.All
            For Each R2 As UltraWinGrid.UltraGridRow In child.Rows.All
                R2.Appearance.ForeColor = ColorTexto
                If EstaIntermitente Then
                    R2.Appearance.BackColor = ColorIntermitente
                ElseIf DrConfiguracion.ColorPorNivel AndAlso DrConfiguracion.ColorPorNivelEnSublineas Then
                    R2.Appearance.BackColor = R.ParentRow.Appearance.BackColor
                Else
                    R2.Appearance.ResetBackColor()
                End If
                R2.Appearance.FontData.Strikeout = R.Appearance.FontData.Strikeout
                If R2.ChildBands IsNot Nothing Then
                    For Each child2 As UltraWinGrid.UltraGridChildBand In R2.ChildBands.All
                        For Each R3 As UltraWinGrid.UltraGridRow In child2.Rows.All
                            R3.Appearance.ForeColor = ColorTexto
                            If EstaIntermitente Then
                                R3.Appearance.BackColor = ColorIntermitente
                            ElseIf DrConfiguracion.ColorPorNivel AndAlso DrConfiguracion.ColorPorNivelEnSublineas Then
                                R3.Appearance.BackColor = R2.Appearance.BackColor
                            Else
                                R3.Appearance.ResetBackColor()
                            End If
                            R3.Appearance.FontData.Strikeout = R.Appearance.FontData.Strikeout
                        Next
                    Next
                End If
            Next
        Next

        ' Each painted line refreshes its level's icon and colour, so the level summary reflects
        ' the newest line states.
        If R.ParentRow IsNot Nothing Then
            ActualizarEstadoComunNivel(R.ParentRow)
        End If

    End Sub

    ''' <summary>
    ''' Used when another monitor passes a line. It acts only if remote autoscroll is enabled and
    ''' the line has just reached the salon's last passed state.
    ''' </summary>
    Public Sub ScrollLineaPasadaEnOtroMonitor(dr As DsMonitorCocina.ComandasLineasRow)
        If Not DrConfiguracion.AutoscrollComandaRemota OrElse dr.EstadoLinea <> ClsGestorEstados.Instancia.UltimoEstadoPasado(ComandaMostrada.Salon_Barra) Then
            Return
        End If

        Dim RGrid As Infragistics.Win.UltraWinGrid.UltraGridRow = Nothing

        For Each R2 As UltraWinGrid.UltraGridRow In Me.GridComanda.Rows
            ' Searches the first child band of each level for the grid row bound to this data row.
            For Each R3 As UltraWinGrid.UltraGridRow In R2.ChildBands(0).Rows
                If R3.ListObject IsNot Nothing AndAlso dr Is CType(R3.ListObject, System.Data.DataRowView).Row Then
                    RGrid = R3
                    Exit For
                End If
            Next
        Next
        If RGrid IsNot Nothing Then
            Dim HayPosteriores As Boolean = False
            ' Counts active lines of the same level still below Pasado. HayPosteriores becomes
            ' True when none remain.
            Dim Filtro As String = String.Format("Num_Comanda = {0} AND Terminal = {1} AND  Nivel = {2} AND EstadoLinea < {3} AND IdLinea > 0",
                                                 Me.mComandaMostrada.Num_Comanda,
                                                 Me.mComandaMostrada.Terminal,
                                                 dr.Nivel, CInt(EstadosLineaComandaMonitorCocina.Pasado))
            If Me.DsMonitorCocina.ComandasLineas.Select(Filtro).Length < 1 Then
                HayPosteriores = True
            End If
            ' With autoscroll off and the level finished, the passed line is brought into view and
            ' scrolled down one line. In every other case AplicarScroll decides.
            If HayPosteriores And Me.AutoScrollTipo = TipoAutoScroll.Desactivado Then
                'Si no hay más líneas en cocina, hace scroll manual
                Me.GridComanda.ActiveRowScrollRegion.ScrollRowIntoView(RGrid)
                Me.GridComanda.ActiveRowScrollRegion.Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.LineDown)
            Else
                'Si quedan líneas activas en cocina, permite que el autoscroll cuando se pase alguna otra línea aquí
                'situe en la línea pasada y muestre las que queden activas a partir de ella.
                Me.AplicarScroll(RGrid)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Reacts only to the level action button, outside read-only mode.
    ''' </summary>
    Private Sub GridComanda_ClickCellButton(sender As Object, e As UltraWinGrid.CellEventArgs) Handles GridComanda.ClickCellButton
        If mModoLectura Then
            Return
        End If
        If e.Cell.Column.Key <> COLUMNA_ACCION_NIVEL Then
            Return
        End If
        Dim rowNivel As UltraWinGrid.UltraGridRow = e.Cell.Row
        If rowNivel Is Nothing OrElse rowNivel.Band.Index <> BandaNiveles Then
            Return
        End If


        ' After CambiarEstadoLineasDelNivel runs on the level, the level icon is recomputed and
        ' the level may be collapsed when every line is in the final state.
        CambiarEstadoLineasDelNivel(rowNivel)
        If mComandaMostrada IsNot Nothing Then
            ActualizarEstadoComunNivel(rowNivel)
            ActualizarExpansionNivel(rowNivel)
        End If
    End Sub

    Public ReadOnly Property SinDatos As Boolean
        Get
            ' True when no order is shown or the shown row has been deleted or detached.
            Return ComandaMostrada Is Nothing
        End Get
    End Property

    Private mSeleccionado As Boolean
    Public Property Seleccionado As Boolean
        Get
            Return mSeleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Selection is forced off when no order is shown and cannot change in read-only mode.
            ' The header turns dark orange while selected.
            If Me.SinDatos Then
                value = False
            End If
            If Me.mSeleccionado <> value AndAlso Not mModoLectura Then
                Me.mSeleccionado = value And Me.SinDatos = False
                If Me.mSeleccionado Then
                    Me.CabeceraTableLayoutPanel.BackColor = Me.ColorFondoCabeceraSeleccionada
                Else
                    Me.CabeceraTableLayoutPanel.BackColor = Me.ColorFondoCabecera
                End If
                Me.LabelSuturno.ForeColor = Color.White
            End If
        End Set
    End Property

    ''' <summary>
    ''' Filters out deleted or detached rows so callers never read fields from a dead row.
    ''' </summary>
    Public ReadOnly Property ComandaMostrada As Global.CapaDatosCocina.DsMonitorCocina.CabeceraComandaRow

        Get
            If mComandaMostrada Is Nothing Then
                Return Nothing
            ElseIf Me.mComandaMostrada.RowState = DataRowState.Detached OrElse Me.mComandaMostrada.RowState = DataRowState.Deleted Then
                Return Nothing
            Else
                Return Me.mComandaMostrada
            End If
        End Get


    End Property

#Region " AVISO DE COMANDA "
    ''' <summary>
    ''' Recomputes time text for band-1 lines only, with drawing suspended. The FireInitializeRow
    ''' afterwards repaints every row, which runs PintarTiempoLinea again.
    ''' </summary>
    Private Sub ActualizarTiempoTranscurrido()

        Me.GridComanda.BeginUpdate()
        Try
            For Each currentRow As UltraWinGrid.UltraGridRow In Me.GridComanda.Rows
                For Each horizRow As UltraWinGrid.UltraGridChildBand In currentRow.ChildBands
                    If horizRow.Band.Index = 1 Then
                        For Each verticRow As UltraWinGrid.UltraGridRow In horizRow.Rows
                            PintarTiempoLinea(verticRow)
                        Next
                    End If
                Next
            Next
        Finally
            Me.GridComanda.EndUpdate()
            Me.GridComanda.Rows.Refresh(Infragistics.Win.UltraWinGrid.RefreshRow.FireInitializeRow)
        End Try
    End Sub

    ''' <summary>
    ''' After the first aligned tick, the interval is reset to a steady 60 s. The Stop and Start
    ''' pair restarts the count from now.
    ''' </summary>
    Private Sub TimerActualizacionTiempo_Elapsed(sender As Object, e As EventArgs) Handles TimerActualizacionTiempo.Tick
        Me.ActualizarTiempoTranscurrido()
        If Me.TimerActualizacionTiempo.Interval <> 60000 Then
            Me.TimerActualizacionTiempo.Stop()
            Me.TimerActualizacionTiempo.Interval = 60000
            Me.TimerActualizacionTiempo.Start()
        End If
    End Sub

    ''' <summary>
    ''' Marks the current unread notice as read. The Leido = 0 filter then drops it and the next
    ''' notice becomes current. Any exception, for example when there is no current notice, is
    ''' discarded by the empty Catch.
    ''' </summary>
    Private Sub AvisoLabel_Click(sender As Object, e As EventArgs) Handles AvisoLabel.Click
        Try
            Me.AvisoDeComandaBindingSource.EndEdit()
            CType(Me.AvisoDeComandaBindingSource.Current, DataRowView).Row("Leido") = True
            Me.AvisoDeComandaBindingSource.EndEdit()
            Me.RefrescarAvisoComanda()
        Catch ex As Exception

        End Try
    End Sub

#End Region
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' Antialiasing is set on this paint call's Graphics after the base class has drawn.
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
    End Sub

#End Region

    Private Sub TellaNoBotonSinFoco1_Click(sender As Object, e As EventArgs)

    End Sub

#Region " CONTRAER AL FINALIZAR LOS NIVELES "

    ''' <summary>
    ''' Devuelve el estado compartido de las líneas de un nivel si todas ellas son iguales, 
    ''' o Nothing si todas las líneas son "Varios1Quitados" o hay varios estados intermedios.
    ''' </summary>
    Private Function ObtenerEstadoComunNivel(rowNivel As UltraWinGrid.UltraGridRow) As EstadosLineaComandaMonitorCocina?
        ' Returns Nothing for a level with no active lines, because estadoComun is never set.
        If rowNivel Is Nothing OrElse rowNivel.Band.Index <> BandaNiveles Then
            Return Nothing
        End If

        Dim estadoComun As EstadosLineaComandaMonitorCocina? = Nothing

        For Each child As UltraWinGrid.UltraGridChildBand In rowNivel.ChildBands
            If child.Band.Index <> BandaLineas Then Continue For

            For Each lineaRow As UltraWinGrid.UltraGridRow In child.Rows
                If lineaRow.ListObject Is Nothing Then Continue For

                Dim dataView As DataRowView = TryCast(lineaRow.ListObject, DataRowView)
                If dataView Is Nothing Then Continue For

                Dim drLinea As DsMonitorCocina.ComandasLineasRow = TryCast(dataView.Row, DsMonitorCocina.ComandasLineasRow)
                If drLinea Is Nothing OrElse drLinea.RowState = DataRowState.Deleted OrElse drLinea.RowState = DataRowState.Detached OrElse drLinea.IdLinea <= 0 Then Continue For

                Dim estadoActual As EstadosLineaComandaMonitorCocina = CType(drLinea.EstadoLinea, EstadosLineaComandaMonitorCocina)
                If estadoActual = EstadosLineaComandaMonitorCocina.Varios1Quitado Then
                    'Hay dos formas de no actualizar el estado del nivel, el operador puede quitar varios 1 (o cualesquiera otras) y eso vaciará las
                    'casillas de estado de líneas correspondientes, rompiendo la progresión
                    ' O bien puede haber líneas emitidas pero no pasadas, se mantiene el estado del nivel aunquemas tarde las tache a pasadas
                    Return Nothing
                End If

                ' For example, two Pasado lines give Pasado, while a Pasado line with an Impreso
                ' line gives Nothing.
                If Not estadoComun.HasValue Then
                    estadoComun = estadoActual
                ElseIf estadoComun.Value <> estadoActual Then
                    ' Las líneas emitidas, anuladas o avisadas a tpv siguen superándose normalmente.
                    Return Nothing
                End If
            Next
        Next

        Return estadoComun
    End Function

    ''' <summary>
    ''' True only when the level has at least one active line and every active line is Anulada. An
    ''' empty level returns False.
    ''' </summary>
    Private Function NivelTotalmenteAnulado(rowNivel As UltraWinGrid.UltraGridRow) As Boolean
        If rowNivel Is Nothing OrElse rowNivel.Band.Index <> BandaNiveles Then
            Return False
        End If

        Dim hayLineas As Boolean = False
        For Each child As UltraWinGrid.UltraGridChildBand In rowNivel.ChildBands
            If child.Band.Index <> BandaLineas Then Continue For

            For Each lineaRow As UltraWinGrid.UltraGridRow In child.Rows
                If lineaRow.ListObject Is Nothing Then Continue For

                Dim dataView As DataRowView = TryCast(lineaRow.ListObject, DataRowView)
                If dataView Is Nothing Then Continue For

                Dim drLinea As DsMonitorCocina.ComandasLineasRow = TryCast(dataView.Row, DsMonitorCocina.ComandasLineasRow)
                If drLinea Is Nothing OrElse drLinea.RowState = DataRowState.Deleted OrElse drLinea.RowState = DataRowState.Detached OrElse drLinea.IdLinea <= 0 Then Continue For

                hayLineas = True
                If drLinea.EstadoLinea <> EstadosLineaComandaMonitorCocina.Anulada Then
                    Return False
                End If
            Next
        Next

        Return hayLineas
    End Function
    ''' <summary>
    ''' Clears the level status cell and then sets an icon from the common line state. With mixed
    ''' states or an empty level it shows the unknown-state icon, unless every line is cancelled, in
    ''' which case it stays blank. The level text colour is always updated afterwards.
    ''' </summary>
    Private Sub ActualizarEstadoComunNivel(rowNivel As UltraWinGrid.UltraGridRow)
        If rowNivel IsNot Nothing AndAlso
        rowNivel.Band.Index = BandaNiveles AndAlso
        rowNivel.Cells.Exists(COLUMNA_ESTADO_NIVEL) Then

            Dim cell As UltraWinGrid.UltraGridCell = rowNivel.Cells(COLUMNA_ESTADO_NIVEL)
            cell.Value = Nothing
            cell.Appearance.ResetBackColor()
            cell.Appearance.ResetForeColor()
            Dim todosEstadosIguales As EstadosLineaComandaMonitorCocina? = ObtenerEstadoComunNivel(rowNivel)
            If todosEstadosIguales Is Nothing Then

                If NivelTotalmenteAnulado(rowNivel) Then
                    cell.Value = Nothing
                Else
                    cell.Value = My.Resources.estadodesconocido
                End If
                ActualizarColorLineaNivel(rowNivel)
                Return
            End If

            Select Case todosEstadosIguales.Value
                Case EstadosLineaComandaMonitorCocina.PendienteDeCantada
                    ' A common un-called state shows only a red background, and only with
                    ' "cantadas" enabled.
                    If ClsGestorEstados.Instancia.ConCantadas Then
                        cell.Appearance.BackColor = ColorNoCantada
                    End If
                Case EstadosLineaComandaMonitorCocina.Cantada
                    cell.Value = Nothing
                Case EstadosLineaComandaMonitorCocina.Pasado
                    cell.Value = My.Resources.tick_ok
                Case EstadosLineaComandaMonitorCocina.Impreso
                    cell.Value = bmpLineaEmitida
                Case EstadosLineaComandaMonitorCocina.Avisado
                    cell.Value = bmpLineaAvisada
                Case EstadosLineaComandaMonitorCocina.Varios1Quitado,
                     EstadosLineaComandaMonitorCocina.Anulada,
                     CType(EstadosLineaComandaMonitorCocina.Desconocido, EstadosLineaComandaMonitorCocina)
                    cell.Value = Nothing
            End Select
            ActualizarColorLineaNivel(rowNivel)
        End If
    End Sub

    ''' <summary>
    ''' True only when the level has active lines and every one is in the salon's last passed state.
    ''' An empty level returns False.
    ''' </summary>
    Private Function NivelEnUltimoEstado(rowNivel As UltraWinGrid.UltraGridRow) As Boolean
        ' A tile bound before its first order (the monitor's load) has no salon to read.
        If rowNivel Is Nothing OrElse rowNivel.Band.Index <> BandaNiveles OrElse ComandaMostrada Is Nothing Then
            Return False
        End If

        Dim estadoFin As EstadosLineaComandaMonitorCocina = ClsGestorEstados.Instancia.UltimoEstadoPasado(ComandaMostrada.Salon_Barra)
        Dim hayLineasRelevantes As Boolean = False

        For Each child As UltraWinGrid.UltraGridChildBand In rowNivel.ChildBands
            If child.Band.Index <> BandaLineas Then Continue For

            For Each lineaRow As UltraWinGrid.UltraGridRow In child.Rows
                If lineaRow.ListObject Is Nothing Then Continue For

                Dim dataView As DataRowView = TryCast(lineaRow.ListObject, DataRowView)
                If dataView Is Nothing Then Continue For

                Dim drLinea As DsMonitorCocina.ComandasLineasRow = TryCast(dataView.Row, DsMonitorCocina.ComandasLineasRow)
                If drLinea Is Nothing OrElse drLinea.RowState = DataRowState.Deleted OrElse drLinea.RowState = DataRowState.Detached OrElse drLinea.IdLinea <= 0 Then Continue For

                hayLineasRelevantes = True
                If drLinea.EstadoLinea <> estadoFin Then
                    Return False
                End If
            Next
        Next

        Return hayLineasRelevantes
    End Function

    ''' <summary>
    ''' Only ever collapses a level, never expands it. The choice is stored so later rebuilds keep
    ''' the level closed.
    ''' </summary>
    Private Sub ActualizarExpansionNivel(rowNivel As UltraWinGrid.UltraGridRow)
        If Not ContraerNivelFinalizado OrElse
            rowNivel Is Nothing OrElse rowNivel.Band.Index <> BandaNiveles OrElse
            Not NivelEnUltimoEstado(rowNivel) Then
            Return
        End If

        Dim nivelKey As Int32 = CType(rowNivel.Cells("Nivel").Value, Int32)

        rowNivel.Expanded = False
        mExpansionNiveles(nivelKey) = False
        mNivelesContraidosAutomaticamente.Add(nivelKey)
    End Sub

    ''' <summary>
    ''' Recomputes every level's default expansion, overwriting stored choices. Levels are expanded
    ''' unless auto-collapse is on and the level is finished.
    ''' </summary>
    Private Sub EstablecerExpansionInicialNiveles()
        mActualizandoGrid = True
        Try
            For Each R As UltraWinGrid.UltraGridRow In Me.GridComanda.Rows
                If R.Band.Index = BandaNiveles Then
                    Dim Nivel As Int32 = CType(R.Cells("Nivel").Value, Int32)
                    Dim Expandido As Boolean = (Not ContraerNivelFinalizado OrElse Not NivelEnUltimoEstado(R))
                    R.Expanded = Expandido
                    mExpansionNiveles(Nivel) = Expandido
                    If Not Expandido Then
                        mNivelesContraidosAutomaticamente.Add(Nivel)
                    End If
                End If
            Next
        Finally
            mActualizandoGrid = False
            mClickUsuarioEnNivel = False
            mClickEnBotonAccionNivel = False
        End Try
    End Sub


#End Region


    Private Function CalcularAlturaMinimaFila() As Int32
        ' "Ag" covers both ascender and descender height, and 8 px of padding is added. For
        ' example, a 16 px text height gives 24 px rows.
        Return System.Windows.Forms.TextRenderer.MeasureText("Ag", Me.GridComanda.Font).Height + 8
    End Function

    ''' <summary>
    ''' Records whether a left click landed on a level row and whether it hit that row's action
    ''' button. Both flags are reset on every press.
    ''' </summary>
    Private Sub GridComanda_MouseDown(sender As Object, e As MouseEventArgs) Handles GridComanda.MouseDown
        ' Marcamos limpios los estados de usuario
        mClickEnBotonAccionNivel = False
        mClickUsuarioEnNivel = False

        If e.Button <> MouseButtons.Left Then
            Return
        End If

        Dim elem As UIElement = Me.GridComanda.DisplayLayout.UIElement.ElementFromPoint(e.Location)
        If elem Is Nothing Then
            Return
        End If

        Dim cell As UltraWinGrid.UltraGridCell = TryCast(elem.GetContext(GetType(UltraWinGrid.UltraGridCell)), UltraWinGrid.UltraGridCell)
        If cell Is Nothing OrElse cell.Row Is Nothing OrElse cell.Row.Band.Index <> BandaNiveles Then
            Return
        End If


        mClickUsuarioEnNivel = True

        mClickEnBotonAccionNivel = (cell.Column.Key = COLUMNA_ACCION_NIVEL)

    End Sub

    ''' <summary>
    ''' Copies each level row's current expanded state into mExpansionNiveles under its level
    ''' number.
    ''' </summary>
    Private Sub GuardarExpansionNiveles()
        For Each R As UltraWinGrid.UltraGridRow In Me.GridComanda.Rows
            If R.Band.Index <> BandaNiveles Then
                Continue For
            End If

            Dim Nivel As Int32 = CType(R.Cells("Nivel").Value, Int32)
            mExpansionNiveles(Nivel) = R.Expanded
        Next
    End Sub


    ''' <summary>
    ''' True while a RefrescarEstructuraYExpandir call is queued. Expandir uses it to avoid queuing
    ''' duplicates.
    ''' </summary>
    Private mRefrescoEstructuraPendiente As Boolean

    ''' <summary>
    ''' A stored choice for the level number wins. Otherwise the default is expanded unless
    ''' auto-collapse applies to a finished level, and that default is then stored.
    ''' </summary>
    Private Sub AplicarExpansionFilaNivel(rowNivel As Infragistics.Win.UltraWinGrid.UltraGridRow)
        If rowNivel Is Nothing OrElse
            rowNivel.Band.Index <> BandaNiveles OrElse
            Not rowNivel.Cells.Exists("Nivel") Then
            Return
        End If

        Dim nivelKey As Int32 = CType(rowNivel.Cells("Nivel").Value, Int32)

        Dim expanded As Boolean

        If mExpansionNiveles.TryGetValue(nivelKey, expanded) Then
            rowNivel.Expanded = expanded
            Return
        End If

        expanded = (Not ContraerNivelFinalizado OrElse Not NivelEnUltimoEstado(rowNivel))
        rowNivel.Expanded = expanded
        mExpansionNiveles(nivelKey) = expanded


        If Not expanded Then
            mNivelesContraidosAutomaticamente.Add(nivelKey)
        End If
    End Sub

#Region " FIJADO DE COMANDA "

    Private Sub ActualizarAspectoComandaFijada()
        If Me.Fijada Then
            Me.Num_ComandaLabel.BackColor = ColorNumeroComandaFijada
        Else
            Me.Num_ComandaLabel.BackColor = ColorNumeroComandaNormal
        End If
    End Sub

    ''' <summary>
    ''' Both number labels open the same menu below the number label, with the pin item reading
    ''' "Fijar" or "Desfijar" depending on the current state.
    ''' </summary>
    Private Sub Num_ComandaLabel_Click(sender As Object, e As EventArgs) Handles Num_ComandaLabel.Click, LabelSuturno.Click
        If Me.mModoLectura OrElse Me.ComandaMostrada Is Nothing Then
            Return
        End If
        Me.FijarComandaToolStripMenuItem.Text = If(Me.Fijada, "Desfijar", "Fijar")
        Me.OpcionesComandaContextMenuStrip.Show(Me.Num_ComandaLabel, New Point(0, Me.Num_ComandaLabel.Height))
    End Sub

    Private Sub SalidaDePlatosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalidaDePlatosToolStripMenuItem.Click
        Me.OpcionesComandaContextMenuStrip.Hide()
        Dim ComandaMostrada = Me.ComandaMostrada
        If ComandaMostrada IsNot Nothing Then
            RaiseEvent SalidaPlatosSolicitada(Me, ComandaMostrada)
            ' After the dispatch event is handled, default expansion is reapplied so levels that
            ' became finished collapse when auto-collapse is on.
            EstablecerExpansionInicialNiveles()
        End If
    End Sub

    Private Sub AnularComandaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnularComandaToolStripMenuItem.Click
        Me.OpcionesComandaContextMenuStrip.Hide()
        Dim ComandaMostrada = Me.ComandaMostrada
        If ComandaMostrada IsNot Nothing Then
            ' The order is selected first, with the usual before-selection event, so the cancel
            ' request refers to the selected tile.
            RaiseEvent ComandaAntesDeSeleccionar(Me)
            Me.Seleccionado = True
            RaiseEvent AnularComandaSolicitada(Me, ComandaMostrada)
        End If
    End Sub

    Private Sub FijarComandaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FijarComandaToolStripMenuItem.Click
        Me.OpcionesComandaContextMenuStrip.Hide()
        Dim ComandaMostrada = Me.ComandaMostrada
        If ComandaMostrada IsNot Nothing Then
            ' Only raises the request. Fijada changes when something sets the property.
            RaiseEvent AlternarComandaFijadaSolicitada(Me, ComandaMostrada)
        End If
    End Sub

#End Region

End Class
