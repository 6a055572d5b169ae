Imports CapaDatos.BDDatos
Imports CapaUtil.GestorMensajes
Imports FormsBasicos
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos.PerifericosTerminales.GestorPerifericosTerminales.TipoBotonesPad
Imports CapaUtil.zFormatStr

Public Class ArrangementsQueryForm
    Private MfechaIni As Date
    Private MfechaFin As Date
    Private MfechaActual As Date
    Private MintSerie As Decimal
    Private Mfiltrado As Boolean
    Private dtTodosModistas As DsModistas.ModistasDataTable

    Private Mseleccionado As Boolean

#Region "Seleccion en el ultimo grid y cambios de grid por pasador"

    ''' <summary>
    ''' This always wraps the selection of Grid, whatever grid a caller passes.
    ''' </summary>
    Private Function ObtenerSelecionActual() As TellaNoLineaGrid
        Dim rc As TellaNoLineaGrid
        rc = New TellaNoLineaGrid(Grid)
        Return rc
    End Function

    ''' <summary>
    ''' The rejilla argument must be Grid, because the selection test ignores it. With no selected
    ''' row, the first or last row is activated instead. On an empty grid no row becomes active.
    ''' </summary>
    Private Sub SeleccionarLineaActiva(ByVal rejilla As TellaNoGrid, ByVal primera As Boolean)
        Dim linea As TellaNoLineaGrid
        linea = ObtenerSelecionActual()
        If Not linea.EstaSeleccionada Then
            If primera Then
                If rejilla.PrimeraLinea IsNot Nothing Then
                    rejilla.PrimeraLinea.Activa = True
                End If
            Else
                If rejilla.UltimaLinea IsNot Nothing Then
                    rejilla.UltimaLinea.Activa = True
                End If
            End If
        Else
            linea.Activa = True
        End If
        CargarInformacion()
    End Sub

#End Region

#Region "Cargas en pantalla los datos de los ARREGLOS"

    Private Sub CargarTodosArreglos()
        Dim dsArreglosCargados As CapaDatos.DsArreglos
        Dim dsLineas As DsLineasArreglos
        Dim dtLineas As DsLineasArreglos.LineasDataTable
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
        Dim filtros As List(Of String) = ObtenerFiltroDeGrupos(True)
        dsArreglosCargados = ObtenerTodosArreglos(filtros, mayor, menor)

        dsLineas = ObtenerTodasLineasArreglos(False, False)
        dtTodosArreglos = dsArreglosCargados.Arreglos

        CargarDatasource(Grid, dtTodosArreglos)
        dtLineas = dsLineas.Lineas
        ' Codigo is hidden again after rebinding the grid. Column sizing is freed here, which
        ' overrides the designer setting of None.
        Grid.DisplayLayout.Bands(0).Columns("Codigo").Hidden = True
        Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Grid.PulsarPRIMERO()
        ' Estado is compared as text. Rows with "0" are tinted light yellow and rows with "1"
        ' light green.
        FormatearCeldasPorTipoControl(4, dtTodosArreglos, "Estado", "0", Grid, Color.LightYellow)
        FormatearCeldasPorTipoControl(8, dtTodosArreglos, "Estado", "1", Grid, Color.LightGreen)
        MarcarEstado(Grid)
    End Sub

    Private Sub MarcarEstado(ByVal Grid As TellaNoGrid)

        ' The raw Estado code is hidden and EstadoAlfa is shown instead, narrowed from its
        ' designer width of 159 to 90.
        Grid.DisplayLayout.Bands(0).Columns("Estado").Hidden = True

        Grid.DisplayLayout.Bands(0).Columns("EstadoAlfa").Width = 90

    End Sub

    Private Sub CargarDatosArreglo(ByVal Estado As String)

        Dim linea As TellaNoLineaGrid

        linea = ObtenerSelecionActual()
        If Not linea.Bien Then
            Exit Sub
        End If

        ' This writes into the active top-band row by its index. It runs only after the selection
        ' check, so an active row is expected here.
        Grid.DisplayLayout.Rows(Grid.ActiveRow.Index).Cells("Estado").Value = Estado

    End Sub

#End Region

    Private Sub BtnCargar_TellaNoClick() Handles LoadButton.Click
        MarcaBotonCargar(Me, LoadButton)
        ' Equal dates are accepted, so a single day can be queried. Only an inverted range is
        ' rejected, and then the grid keeps its previous contents.
        If StartDateLabel.Value <= EndDateLabel.Value Then
            CargarTodos()
        Else
            MensajeError(Translate(ERR_RNG_FECHAS_MSG))
        End If
        'Error en el Rango de Fechas: Recuerde que la Fecha Inicial debe ser menor o igual a la Fecha Final.
    End Sub

    Private Sub FormTPVArreglosModificar_FormActivado() Handles MyBase.FormActivado

    End Sub

#Region "Cargar en pantalla"

    Private Sub BtnFechaIni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartDateButton.Click
        SacarCalendario(Me.FilterPanel, StartDateButton, StartDateLabel)
    End Sub

    Private Sub BtnFechaFin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndDateButton.Click
        SacarCalendario(Me.FilterPanel, EndDateButton, EndDateLabel)
    End Sub

    Private Sub CargarTodos()
        Dim filtros As New List(Of String)
        Dim combo = TellaNoBotones1.ObtenerSeleccion(TiposDeBoton.E)
        filtros.Add("(")
        filtros.Add("Arreglos.Estado='" & combo & "'")
        filtros.Add(")")
        ' The dates are copied into the fields before loading because CargarTodosArreglos reads
        ' MfechaIni and MfechaFin, not the labels.
        MfechaIni = StartDateLabel.Value
        MfechaFin = EndDateLabel.Value
        Cargar(filtros)
    End Sub

    Private Sub Cargar(ByVal filtros As List(Of String))

        CargarTodosArreglos()
    End Sub

    Private Sub CargarInformacion()
        Dim combo As String
        combo = TellaNoBotones1.ObtenerSeleccion(TiposDeBoton.E)

        CargarDatosArreglo(combo)

    End Sub

#End Region

#Region "BUSQURDAS DE NAVEGACION CMTOBOTONES1"

    Private Sub TellaNoBotones1_TellaNoBuscarEvent(ByVal TipoBoton As CapaRecursos.PerifericosTerminales.GestorPerifericosTerminales.TipoBotonesPad.TiposDeBoton, ByVal valor As String) Handles TellaNoBotones1.TellaNoBuscarEvent
        CargarInformacion()
    End Sub

#End Region

#Region "Botones de Busqueda"

    ''' <summary>
    ''' Each navigation button has two handlers for the same event, so one press both activates a
    ''' row and moves through the grid.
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

    Private Sub BtnSalirCM_TellaNoClick() Handles ExitButton.Click
        ' The form closes first, then the background form is brought back.
        Close()
        VolverFormFondo()
    End Sub

#Region "Botones de Navegacion en el Grid"

    Private Sub BtnInicio_TellaNoClick_1() Handles FirstButton.Click
        LineaAnteriorGrid(Grid)
    End Sub

    Private Sub BtnUp_TellaNoClick_1() Handles UpButton.Click
        PageUpGrid(Grid)
    End Sub

    Private Sub BtnFin_TellaNoClick_1() Handles LastButton.Click
        LineaSiguienteGrid(Grid)
    End Sub

    Private Sub BtnDown_TellaNoClick_1() Handles DownButton.Click
        PageDownGrid(Grid)
    End Sub

#End Region

    Private Sub FormTPVPedidosModificar_MeCerrando() Handles MyBase.MeCerrando

    End Sub

    Private Sub BtnCargar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Load

    End Sub
End Class
