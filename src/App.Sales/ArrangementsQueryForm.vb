' Queries arrangements taken in between two picked dates and shows those in the state chosen on a
' button pad in a grid, tinted by state. The Load button checks the date order, CargarTodos copies
' the label dates into the fields, and CargarTodosArreglos builds the state filter, runs a
' date-range query, binds the result to Grid and formats it. Each navigation button is wired to
' two handlers: one moves the active row directly, and the other goes through
' SeleccionarLineaActiva. SeleccionarLineaActiva, like the pad's search event, ends in
' CargarInformacion, which writes the pad's current state into the active row's Estado cell.
Imports CapaDatos.BDDatos
Imports CapaUtil.GestorMensajes
Imports FormsBasicos
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos.PerifericosTerminales.GestorPerifericosTerminales.TipoBotonesPad
Imports CapaUtil.zFormatStr

Public Class ArrangementsQueryForm
    ''' <summary>
    ''' Set only by CargarTodos from the two date labels, and read by CargarTodosArreglos, so a load
    ''' must go through CargarTodos to use the dates on screen.
    ''' </summary>
    Private MfechaIni As Date
    Private MfechaFin As Date
    Private MfechaActual As Date
    Private MintSerie As Decimal
    Private Mfiltrado As Boolean
    Private dtTodosModistas As DsModistas.ModistasDataTable

    Private Mseleccionado As Boolean

#Region "Seleccion en el ultimo grid y cambios de grid por pasador"

    ''' <summary>
    ''' Reads the form's Grid, not a grid passed in by the caller; returns Nothing when no row is
    ''' active.
    ''' </summary>
    Private Function ObtenerSelecionActual() As Infragistics.Win.UltraWinGrid.UltraGridRow
        Return Grid.ActiveRow
    End Function

    ''' <summary>
    ''' With no active row, primera picks the first row (True) or the last (False), and only when
    ''' the grid has rows. Otherwise the current row is re-activated. CargarInformacion runs in
    ''' every case, so the active row's Estado is overwritten with the pad's state.
    ''' </summary>
    Private Sub SeleccionarLineaActiva(ByVal rejilla As TellaNoGrid, ByVal primera As Boolean)
        Dim linea As Infragistics.Win.UltraWinGrid.UltraGridRow
        linea = ObtenerSelecionActual()
        If linea Is Nothing Then
            If primera Then
                If rejilla.Rows.Count > 0 Then
                    rejilla.SeleccionarFilaInicio()
                End If
            Else
                If rejilla.Rows.Count > 0 Then
                    rejilla.SeleccionarFilaFinal()
                End If
            End If
        Else
            linea.Activate()
        End If
        CargarInformacion()
    End Sub

#End Region

#Region "Cargas en pantalla los datos de los ARREGLOS"

    ''' <summary>
    ''' Steps run in order: filter, query, bind, hide Codigo, select the first row, tint, then
    ''' adjust the state columns. Tinting must follow binding because it walks the grid's rows.
    ''' </summary>
    Private Sub CargarTodosArreglos()
        Dim dsArreglosCargados As CapaDatos.DsArreglos
        Dim dsLineas As CapaDatos.DsArreglos
        Dim dtLineas As CapaDatos.DsArreglos.Arreglos_LineasDataTable
        Dim dtTodosArreglos As CapaDatos.DsArreglos.ArreglosDataTable
        Dim menor As Date
        Dim mayor As Date
        If MfechaIni < MfechaFin Then
            menor = MfechaIni
            mayor = MfechaFin
        Else
            menor = MfechaIni
            mayor = MfechaFin
        End If
        ' Gives a single clause comparing Arreglos.Estado with the pad's selection, so only one
        ' state is listed per load.
        Dim filtros As List(Of String) = ObtenerFiltroDeGrupos(True)
        ' ObtenerTodosArreglos takes the end date before the start date, so mayor goes in the
        ' hasta slot and menor in the desde slot.
        dsArreglosCargados = ObtenerTodosArreglos(filtros, mayor, menor)

        ' Fills every arrangement line regardless of dates, ordered by Codigo and Linea.
        dsLineas = ObtenerTodasLineasArreglos(False, False)
        dtTodosArreglos = dsArreglosCargados.Arreglos

        CargarDatasource(Grid, dtTodosArreglos)
        dtLineas = dsLineas.Arreglos_Lineas
        Grid.DisplayLayout.Bands(0).Columns("Codigo").Hidden = True
        Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Grid.SeleccionarFilaInicio()
        ' Rows with Estado "0" turn light yellow, and rows with Estado "1" turn light green.
        FormatearCeldasPorTipoControl(4, dtTodosArreglos, "Estado", "0", Grid, Color.LightYellow)
        FormatearCeldasPorTipoControl(8, dtTodosArreglos, "Estado", "1", Grid, Color.LightGreen)
        MarcarEstado(Grid)
    End Sub

    ''' <summary>
    ''' The numeric Estado column is hidden and EstadoAlfa is shown at width 90 instead. Both
    ''' columns must exist in band 0 of the bound table.
    ''' </summary>
    Private Sub MarcarEstado(ByVal Grid As TellaNoGrid)

        Grid.DisplayLayout.Bands(0).Columns("Estado").Hidden = True

        Grid.DisplayLayout.Bands(0).Columns("EstadoAlfa").Width = 90

    End Sub

    ''' <summary>
    ''' Changes the bound row only through the grid cell; no database write happens in this method.
    ''' Leaves the row untouched when nothing is active.
    ''' </summary>
    Private Sub CargarDatosArreglo(ByVal Estado As String)

        Dim linea As Infragistics.Win.UltraWinGrid.UltraGridRow

        linea = ObtenerSelecionActual()
        If linea Is Nothing Then
            Exit Sub
        End If

        Grid.DisplayLayout.Rows(Grid.ActiveRow.Index).Cells("Estado").Value = Estado

    End Sub

#End Region

    Private Sub BtnCargar_TellaNoClick() Handles LoadButton.Click
        LoadButton.Focus()
        ' Equal dates are accepted and load one whole day, because the query widens the end date
        ' to the next midnight.
        If StartDateLabel.Value <= EndDateLabel.Value Then
            CargarTodos()
        Else
            ' Shown when the start date is after the end date; nothing is loaded and the grid
            ' keeps its previous rows.
            CapaUtil.zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(3899), CapaUtil.zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
        End If
        'Error en el Rango de Fechas: Recuerde que la Fecha Inicial debe ser menor o igual a la Fecha Final.
    End Sub

    ''' <summary>
    ''' The state pad offers the two states the grid tints, 0 and 1; 0 is the starting choice.
    ''' </summary>
    Private Sub ArrangementsQueryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TellaNoBotones1.AgregarBoton(TiposDeBoton.E, "0", "0")
        TellaNoBotones1.AgregarBoton(TiposDeBoton.E, "1", "1")
    End Sub

    Private Sub FormTPVArreglosModificar_FormActivado() Handles Me.Activated

    End Sub

#Region "Cargar en pantalla"

    Private Sub BtnFechaIni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartDateButton.Click
        SacarCalendario(Me.FilterPanel, StartDateButton, StartDateLabel)
    End Sub

    Private Sub BtnFechaFin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndDateButton.Click
        SacarCalendario(Me.FilterPanel, EndDateButton, EndDateLabel)
    End Sub

    ''' <summary>
    ''' The label dates are copied into the fields here, before loading, because CargarTodosArreglos
    ''' reads the fields rather than the labels.
    ''' </summary>
    Private Sub CargarTodos()
        Dim filtros As New List(Of String)
        Dim combo = TellaNoBotones1.ObtenerSeleccion(TiposDeBoton.E)
        filtros.Add("(")
        filtros.Add("Arreglos.Estado='" & combo & "'")
        filtros.Add(")")
        MfechaIni = StartDateLabel.Value
        MfechaFin = EndDateLabel.Value
        Cargar(filtros)
    End Sub

    Private Sub Cargar(ByVal filtros As List(Of String))

        CargarTodosArreglos()
    End Sub

    ''' <summary>
    ''' The pad selection is read fresh on each call, so it reflects the button pressed last.
    ''' </summary>
    Private Sub CargarInformacion()
        Dim combo As String
        combo = TellaNoBotones1.ObtenerSeleccion(TiposDeBoton.E)

        CargarDatosArreglo(combo)

    End Sub

#End Region

#Region "BUSQURDAS DE NAVEGACION CMTOBOTONES1"

    ''' <summary>
    ''' Choosing a state on the pad rewrites the active row's Estado rather than reloading the grid.
    ''' </summary>
    Private Sub TellaNoBotones1_TellaNoBuscarEvent(ByVal TipoBoton As CapaRecursos.PerifericosTerminales.GestorPerifericosTerminales.TipoBotonesPad.TiposDeBoton, ByVal valor As String) Handles TellaNoBotones1.TellaNoBuscarEvent
        CargarInformacion()
    End Sub

#End Region

#Region "Botones de Busqueda"

    ''' <summary>
    ''' FirstButton, UpButton, LastButton and DownButton also have a second handler in the grid
    ''' navigation region, so each click runs both handlers.
    ''' </summary>
    Private Sub BtnInicio_TellaNoClick() Handles FirstButton.Click
        SeleccionarLineaActiva(Grid, True)
    End Sub

    Private Sub BtnUp_TellaNoClick() Handles UpButton.Click
        SeleccionarLineaActiva(Grid, True)
    End Sub

    Private Sub BtnFin_TellaNoClick() Handles LastButton.Click
        SeleccionarLineaActiva(Grid, False)
    End Sub

    Private Sub BtnDown_TellaNoClick() Handles DownButton.Click
        SeleccionarLineaActiva(Grid, False)
    End Sub

#End Region

    ''' <summary>
    ''' The owner is activated after closing so focus returns to the form that opened this one.
    ''' </summary>
    Private Sub BtnSalirCM_TellaNoClick() Handles ExitButton.Click
        Close()
        If Me.Owner IsNot Nothing Then Me.Owner.Activate()
    End Sub

#Region "Botones de Navegacion en el Grid"

    ''' <summary>
    ''' This set maps First to the previous row, Up to the first row, Last to the next row and Down
    ''' to the final row.
    ''' </summary>
    Private Sub BtnInicio_TellaNoClick_1() Handles FirstButton.Click
        Grid.SeleccionarFilaAnterior()
    End Sub

    Private Sub BtnUp_TellaNoClick_1() Handles UpButton.Click
        Grid.SeleccionarFilaInicio()
    End Sub

    Private Sub BtnFin_TellaNoClick_1() Handles LastButton.Click
        Grid.SeleccionarFilaSiguiente()
    End Sub

    Private Sub BtnDown_TellaNoClick_1() Handles DownButton.Click
        Grid.SeleccionarFilaFinal()
    End Sub

#End Region

    Private Sub FormTPVPedidosModificar_MeCerrando() Handles Me.FormClosing

    End Sub

    Private Sub BtnCargar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Load

    End Sub

#Region "Consultas"

    ''' <summary>
    ''' The date of a filter label is picked in the data selector (one date shown).
    ''' </summary>
    Private Sub SacarCalendario(ByVal Panel As Control, ByVal Boton As Control, ByVal Etiqueta As CapaUtil.TellaNoLabelFormat)
        ' The dialog edits the Selector object, with the form's title and an empty caption. The
        ' label takes Date1 only when Aceptar is set, so a cancelled dialog leaves the label as it
        ' was.
        Dim Selector As New CapaUtil.zModTipos.SelectorDeDatos
        Selector.Title = Me.Text
        Selector.Caption1 = ""
        Using Dialogo As New CapaUtil.zFormSelecDatos
            Dialogo.FormatearFormulario(Selector)
            Dialogo.ShowDialog()
        End Using
        If Selector.Aceptar Then Etiqueta.Value = Selector.Date1
    End Sub

    ''' <summary>
    ''' The state filter of the arrangements: the state chosen on the pad (none when Todos is False).
    ''' </summary>
    Private Function ObtenerFiltroDeGrupos(ByVal PorEstado As Boolean) As List(Of String)
        Dim filtros As New List(Of String)
        ' Returns an empty list when PorEstado is False, so the query is then limited only by
        ' dates.
        If PorEstado Then filtros.Add("Arreglos.Estado = " & CapaUtil.zSQL.Cadena(TellaNoBotones1.ObtenerSeleccion(TiposDeBoton.E)))
        Return filtros
    End Function

    ''' <summary>
    ''' The arrangements taken in from desde to hasta (whole days) that pass the filters.
    ''' </summary>
    Private Function ObtenerTodosArreglos(ByVal filtros As List(Of String), ByVal hasta As Date, ByVal desde As Date) As CapaDatos.DsArreglos
        Dim ds As New CapaDatos.DsArreglos
        ' The upper bound is exclusive and set to midnight after the end date. For example, start
        ' day D and end day E cover rows from D at 00:00 up to, but not including, 00:00 of the
        ' day after E. Each extra filter is appended with AND.
        Dim filtro As String = "Fecha >= @Desde AND Fecha < @Hasta"
        For Each f As String In filtros
            filtro &= " AND " & f
        Next
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(ds.Arreglos, "*", "Arreglos", filtro,
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Desde", desde.Date), New SqlClient.SqlParameter("@Hasta", hasta.Date.AddDays(1))}, "Fecha", True)
        End Using
        Return ds
    End Function

    ''' <summary>
    ''' The lines of every arrangement.
    ''' </summary>
    Private Function ObtenerTodasLineasArreglos(ByVal SoloPendientes As Boolean, ByVal SoloPasadas As Boolean) As CapaDatos.DsArreglos
        Dim ds As New CapaDatos.DsArreglos
        Using ta As New CapaUtil.zTableAdapter
            ' The always-true condition "1 = 1" selects every row while still passing a WHERE
            ' clause to FillConParametros.
            ta.FillConParametros(ds.Arreglos_Lineas, "*", "Arreglos_Lineas", "1 = 1", New List(Of SqlClient.SqlParameter), "Codigo, Linea", True)
        End Using
        Return ds
    End Function

    ''' <summary>
    ''' Binding replaces the grid's rows, so earlier tints and the selection no longer apply to the
    ''' new rows.
    ''' </summary>
    Private Sub CargarDatasource(ByVal rejilla As TellaNoGrid, ByVal tabla As DataTable)
        rejilla.DataSource = tabla
    End Sub

    ''' <summary>
    ''' Rows whose column holds the value are tinted in the colour given.
    ''' </summary>
    Private Sub FormatearCeldasPorTipoControl(ByVal Tipo As Integer, ByVal tabla As DataTable, ByVal Columna As String, ByVal Valor As String,
                                              ByVal rejilla As TellaNoGrid, ByVal Color As Color)
        ' Each cell value is converted to text before comparing, so a numeric Estado of 1 matches
        ' "1". Matching rows get the colour, and other rows keep their current appearance.
        For Each fila As Infragistics.Win.UltraWinGrid.UltraGridRow In rejilla.Rows
            If CStr(fila.Cells(Columna).Value) = Valor Then fila.Appearance.BackColor = Color
        Next
    End Sub

#End Region
End Class
