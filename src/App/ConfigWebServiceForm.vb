' Sets up a form that edits per-terminal listening-server settings in six Infragistics grids. Each
' grid is narrowed by a filter on TipoServicio to one or more service types.
' ConfigFormConfigWebService handles cfg_ConfigurarControles: it links the terminal lookup
' controls, then sets each grid's visible columns, captions, widths, order and filter, builds a
' command drop-down, and shows or hides tabs by feature flags. ConfigurarComponentes handles
' cfg_OrdenControles and registers header controls and grid columns, with restriction types,
' through the zClsFoco argument. Both address bands by index and columns by key, so renaming a
' column in the data or designer fails only at run time.
Imports CapaDatos
Imports CapaUtil.zModTipos
Imports Infragistics.Win.UltraWinGrid
Imports Traducs.Traducs

Partial Public Class ConfigWebServiceForm
    Inherits CapaUtil.zFormBase

    Private CurrentRow As UltraGridRow
    Private PreviousRow As UltraGridRow

    ''' <summary>
    ''' Runs on cfg_ConfigurarControles, when the designer bands already exist, so every grid can be set up by
    ''' band index and column key. All six grids share ServersBindingSource, so each one shows the
    ''' same server rows and relies on its TipoServicio filter to keep only its own service type.
    ''' </summary>
    Private Sub ConfigFormConfigWebService() Handles Me.cfg_ConfigurarControles

        ' Points the search control at the Terminal column of Config_WebService and makes it fill
        ' the Terminal box. Lookups therefore draw values from the configuration table, not from
        ' the Terminales table that the label below reads.
        Me.BuscarTerminal.Cfg01_ControlEnlace = Me.Terminal
        Me.BuscarTerminal.Cfg02_TablaSQL = "Config_WebService"
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "Terminal"

        ' The label takes the value in Terminal, matches it against Terminales.Codigo and shows
        ' that row's Descripcion. A code with no match gives nothing to display.
        Me.TerminalLinkLabel.Cfg01_ControlEnlace = Me.Terminal
        Me.TerminalLinkLabel.cfg02_TablaLectura = "Terminales"
        Me.TerminalLinkLabel.cfg03_ColumnaLectura = "Codigo"
        Me.TerminalLinkLabel.cfg04_ColumnaMostrar = "Descripcion"


        '******************************************************************************************
        '* Grid 1
        '******************************************************************************************

        With Me.BackOfficeGrid.DisplayLayout.Bands(0)

            ' Hides every column first, so only the keys re-enabled below appear. Any column later
            ' added to the data source stays hidden in this band until it is listed here.
            For indexCol As Integer = 0 To .Columns.Count - 1
                .Columns(indexCol).Hidden = True
            Next

            .Columns("Activo").Hidden = False
            .Columns("ListeningIP").Hidden = False
            .Columns("ListeningPort").Hidden = False
            .Columns("Audiencia").Hidden = False
            .Columns("ClaveEncriptacion").Hidden = False

            ' Captions come from Traduc codes, except IP and port, which are fixed English text.
            ' The same codes are reused in every grid so matching columns read alike.
            .Columns("Activo").Header.Caption = Traduc(755)
            .Columns("ListeningIP").Header.Caption = "IP Address"
            .Columns("ListeningPort").Header.Caption = "IP Port"
            .Columns("Audiencia").Header.Caption = Traduc(21550)
            .Columns("ClaveEncriptacion").Header.Caption = Traduc(21551)

            .Columns("Activo").Width = 50
            .Columns("ListeningIP").Width = 200
            .Columns("ListeningPort").Width = 100
            .Columns("Audiencia").Width = 200
            .Columns("ClaveEncriptacion").Width = 300

            ' Clearing first leaves exactly one condition, so only rows whose TipoServicio equals
            ' Sockets stay visible. Without the clear, conditions from the designer or an earlier
            ' run could combine with this one.
            .ColumnFilters("TipoServicio").ClearFilterConditions()
            .ColumnFilters("TipoServicio").FilterConditions.Add(FilterComparisionOperator.Equals, CapaDatosProcesos.ServerConfigValidator.ServiceType.Sockets)

            'Posiciones por defecto de las columnas
            .Columns("Activo").Header.VisiblePosition = 0
            .Columns("ListeningIP").Header.VisiblePosition = 1
            .Columns("ListeningPort").Header.VisiblePosition = 2
            ' ClaveEncriptacion is placed at 3, ahead of Audiencia at 4. The on-screen order
            ' therefore differs from the order in which captions and widths are assigned above.
            .Columns("ClaveEncriptacion").Header.VisiblePosition = 3
            .Columns("Audiencia").Header.VisiblePosition = 4

        End With

        ' Band 1 holds the login rows under each server row, keyed by LineaUsuario. Only this grid
        ' keeps ConControlEmpleado visible and gives it a fixed Spanish caption; the other grids
        ' hide it.
        With Me.BackOfficeGrid.DisplayLayout.Bands(1)
            .Columns("Login").Width = 250
            .Columns("Password").Width = 250
            .Columns("ConControlEmpleado").Width = 150

            .Columns("ConControlEmpleado").Header.Caption = "Con Control de Empleado"
        End With

        ' Hides the command band while still setting its Comando width. The band's columns stay
        ' defined and are still registered in ConfigurarComponentes. RestApiGrid is the grid that
        ' keeps this band visible.
        Me.BackOfficeGrid.DisplayLayout.Bands(2).Hidden = True
        Me.BackOfficeGrid.DisplayLayout.Bands(2).Columns("Comando").Width = 200

        '******************************************************************************************
        '* Grid 2
        '******************************************************************************************

        Me.ServicesTabs.Tabs(1).Visible = False

        ' Tab 1 starts hidden and appears only in the demo build. Tab 0 is never touched here, so
        ' it keeps its designer visibility.
        If FeatureFlags.EsVersion_Demo() Then
            Me.ServicesTabs.Tabs(1).Visible = True
        End If

        With Me.SinqroGrid.DisplayLayout.Bands(0)

            For indexCol As Integer = 0 To .Columns.Count - 1
                .Columns(indexCol).Hidden = True
            Next

            ' Sinqro shows UsarPassword instead of Audiencia and ClaveEncriptacion. No
            ' VisiblePosition is set for this band, so column order comes from the designer
            ' layout.
            .Columns("Activo").Hidden = False
            .Columns("ListeningIP").Hidden = False
            .Columns("ListeningPort").Hidden = False
            .Columns("UsarPassword").Hidden = False

            .Columns("Activo").Header.Caption = Traduc(755)
            .Columns("ListeningIP").Header.Caption = "IP Address"
            .Columns("ListeningPort").Header.Caption = "IP Port"
            .Columns("UsarPassword").Header.Caption = Traduc(21548)

            .Columns("Activo").Width = 50
            .Columns("ListeningIP").Width = 200
            .Columns("ListeningPort").Width = 100
            .Columns("UsarPassword").Width = 100

            ' MensajeComandaAceptada is re-shown separately from the other columns, still before
            ' the filter is applied.
            .Columns("MensajeComandaAceptada").Hidden = False
            .Columns("MensajeComandaAceptada").Header.Caption = Traduc(21549)

            .ColumnFilters("TipoServicio").ClearFilterConditions()
            ' Keeps only rows whose TipoServicio equals PedidosSinqro. The clear on the line
            ' before guarantees this is the only condition.
            .ColumnFilters("TipoServicio").FilterConditions.Add(FilterComparisionOperator.Equals, CapaDatosProcesos.ServerConfigValidator.ServiceType.PedidosSinqro)

        End With

        With Me.SinqroGrid.DisplayLayout.Bands(1)
            ' Hides the employee-control flag, leaving Login and Password as the editable login
            ' fields.
            .Columns("ConControlEmpleado").Hidden = True

            .Columns("Login").Width = 250
            .Columns("Password").Width = 250
        End With

        Me.SinqroGrid.DisplayLayout.Bands(2).Hidden = True

        ' Tab 2 follows the same demo-only rule as tab 1.
        Me.ServicesTabs.Tabs(2).Visible = False

        If FeatureFlags.EsVersion_Demo() Then
            Me.ServicesTabs.Tabs(2).Visible = True
        End If

        '******************************************************************************************
        '* Grid 3 Pedidos Wordpress
        '******************************************************************************************

        With Me.WordpressGrid.DisplayLayout.Bands(0)

            ' Wordpress shows the widest column set among the single-type grids. The hide-all loop
            ' still runs first so unlisted columns stay out of view.
            For indexCol As Integer = 0 To .Columns.Count - 1
                .Columns(indexCol).Hidden = True
            Next

            .Columns("Activo").Hidden = False
            .Columns("ListeningIP").Hidden = False
            .Columns("ListeningPort").Hidden = False
            .Columns("UsarPassword").Hidden = False
            .Columns("MensajeComandaAceptada").Hidden = False
            .Columns("Audiencia").Hidden = False
            .Columns("ClaveEncriptacion").Hidden = False

            .Columns("Activo").Header.Caption = Traduc(755)
            .Columns("ListeningIP").Header.Caption = "IP Address"
            .Columns("ListeningPort").Header.Caption = "IP Port"
            .Columns("UsarPassword").Header.Caption = Traduc(21548)
            .Columns("MensajeComandaAceptada").Header.Caption = Traduc(21549)
            .Columns("Audiencia").Header.Caption = Traduc(21550)
            .Columns("ClaveEncriptacion").Header.Caption = Traduc(21551)

            .Columns("Activo").Width = 50
            .Columns("ListeningIP").Width = 200
            .Columns("ListeningPort").Width = 100
            .Columns("UsarPassword").Width = 100
            .Columns("MensajeComandaAceptada").Width = 200
            .Columns("Audiencia").Width = 200
            .Columns("ClaveEncriptacion").Width = 300

            'Posiciones por defecto de las columnas
            .Columns("Activo").Header.VisiblePosition = 0
            .Columns("ListeningIP").Header.VisiblePosition = 1
            .Columns("ListeningPort").Header.VisiblePosition = 2
            .Columns("UsarPassword").Header.VisiblePosition = 3
            ' As in BackOfficeGrid, ClaveEncriptacion comes before Audiencia, and
            ' MensajeComandaAceptada is moved last at 6.
            .Columns("ClaveEncriptacion").Header.VisiblePosition = 4
            .Columns("Audiencia").Header.VisiblePosition = 5
            .Columns("MensajeComandaAceptada").Header.VisiblePosition = 6

            .ColumnFilters("TipoServicio").ClearFilterConditions()
            .ColumnFilters("TipoServicio").FilterConditions.Add(FilterComparisionOperator.Equals, CapaDatosProcesos.ServerConfigValidator.ServiceType.Wordpress)

        End With

        With Me.WordpressGrid.DisplayLayout.Bands(1)
            .Columns("ConControlEmpleado").Hidden = True
            .Columns("Login").Width = 250
            .Columns("Password").Width = 250
        End With


        Me.WordpressGrid.DisplayLayout.Bands(2).Hidden = True

        Me.ServicesTabs.Tabs(3).Visible = False

        ' Tab 3 shows in the demo build or when either the online shop or the customer-and-food
        ' option is enabled. OrElse stops at the first True check.
        If FeatureFlags.EsVersion_Demo() OrElse AppConfiguration.OnlineShopEnabled() OrElse AppConfiguration.CustomerAndFoodEnabled() Then
            Me.ServicesTabs.Tabs(3).Visible = True
        End If

        '******************************************************************************************
        '* Grid 4 Pedidos Weblink REST API
        '******************************************************************************************

        With Me.RestApiGrid.DisplayLayout.Bands(0)

            For indexCol As Integer = 0 To .Columns.Count - 1
                .Columns(indexCol).Hidden = True
            Next

            .Columns("Activo").Hidden = False
            .Columns("ListeningIP").Hidden = False
            .Columns("ListeningPort").Hidden = False
            .Columns("UsarPassword").Hidden = False
            .Columns("MensajeComandaAceptada").Hidden = False
            .Columns("Audiencia").Hidden = False
            .Columns("ClaveEncriptacion").Hidden = False
            ' ConexionSegura is shown only in this grid; no other band 0 makes it visible.
            .Columns("ConexionSegura").Hidden = False

            .Columns("Activo").Header.Caption = Traduc(755)
            .Columns("ListeningIP").Header.Caption = "IP Address"
            .Columns("ListeningPort").Header.Caption = "IP Port"
            .Columns("UsarPassword").Header.Caption = Traduc(21548)
            .Columns("MensajeComandaAceptada").Header.Caption = Traduc(21549)
            .Columns("Audiencia").Header.Caption = Traduc(21550)
            .Columns("ClaveEncriptacion").Header.Caption = Traduc(21551)
            .Columns("ConexionSegura").Header.Caption = Traduc(22584)

            .Columns("Activo").Width = 50
            .Columns("ListeningIP").Width = 200
            .Columns("ListeningPort").Width = 100
            .Columns("UsarPassword").Width = 100
            .Columns("MensajeComandaAceptada").Width = 200
            .Columns("Audiencia").Width = 200
            .Columns("ClaveEncriptacion").Width = 300
            .Columns("ConexionSegura").Width = 100

            'Posiciones por defecto de las columnas
            .Columns("Activo").Header.VisiblePosition = 0
            .Columns("ListeningIP").Header.VisiblePosition = 1
            .Columns("ListeningPort").Header.VisiblePosition = 2
            .Columns("UsarPassword").Header.VisiblePosition = 3
            .Columns("ClaveEncriptacion").Header.VisiblePosition = 4
            .Columns("Audiencia").Header.VisiblePosition = 5
            .Columns("MensajeComandaAceptada").Header.VisiblePosition = 6
            ' ConexionSegura goes last at position 7, after the same seven-column order used in
            ' the Wordpress and SyleNex grids.
            .Columns("ConexionSegura").Header.VisiblePosition = 7

            .ColumnFilters("TipoServicio").ClearFilterConditions()
            ' Or is set because three equality conditions follow. A row passes when TipoServicio
            ' equals any one of them, so a WeblinkRestAPIAux row matches the second. Under And, no
            ' single value could equal all three, and the grid would show nothing.
            .ColumnFilters("TipoServicio").LogicalOperator = FilterLogicalOperator.Or
            .ColumnFilters("TipoServicio").FilterConditions.Add(FilterComparisionOperator.Equals, CapaDatosProcesos.ServerConfigValidator.ServiceType.WeblinkRestAPI)
            .ColumnFilters("TipoServicio").FilterConditions.Add(FilterComparisionOperator.Equals, CapaDatosProcesos.ServerConfigValidator.ServiceType.WeblinkRestAPIAux)
            .ColumnFilters("TipoServicio").FilterConditions.Add(FilterComparisionOperator.Equals, CapaDatosProcesos.ServerConfigValidator.ServiceType.WeblinkRestAPIGratuito)
        End With

        With Me.RestApiGrid.DisplayLayout.Bands(1)
            .Columns("ConControlEmpleado").Hidden = True
            .Columns("Login").Width = 250
            .Columns("Password").Width = 250
        End With

        ' Unlike the other grids, band 2 here stays visible, so its command rows are edited
        ' through the drop-down built below.
        With Me.RestApiGrid.DisplayLayout.Bands(2)
            .Columns("Comando").Width = 200
        End With


        '******************************************************************************************
        'Lista de Comandos
        '******************************************************************************************

        With Me.RestApiGrid.DisplayLayout

            ' Builds the list on the layout's ValueLists collection, so it belongs to this grid
            ' only. Each item stores the enum's integer value as a string and shows the provider's
            ' text. An entry whose key has integer value n is stored as n's string form.
            .ValueLists.Add("ListaComandos2")
            For Each elto As KeyValuePair(Of BrabeRo.BdpSockets_Enumerados.Comando, String) In BrabeRo.BdpSockets_Enumerados.CommandListProvider.GetCommandList()
                .ValueLists("ListaComandos2").ValueListItems.Add(CType(elto.Key, Integer).ToString, elto.Value)
            Next
            ' DisplayText shows only the item text, so users never see the stored integer string.
            .ValueLists("ListaComandos2").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText
            .ValueLists("ListaComandos2").DropDownListAlignment = Infragistics.Win.DropDownListAlignment.Left

            ' The Exists check keeps the form from failing if band 2 lacks Comando. DropDownList
            ' limits the cell to values from the list.
            If .Bands(2).Columns.Exists("Comando") Then
                .Bands(2).Columns("Comando").ValueList = .ValueLists("ListaComandos2")
                .Bands(2).Columns("Comando").Style = ColumnStyle.DropDownList
            End If

        End With

        Me.ServicesTabs.Tabs(4).Visible = False

        ' Tab 4 shows in the demo build or when the REST API option is enabled.
        If FeatureFlags.EsVersion_Demo() OrElse AppConfiguration.RestApiEnabled() Then
            Me.ServicesTabs.Tabs(4).Visible = True
        End If

        '******************************************************************************************
        '* Grid 5 Pedidos SyleNex
        '******************************************************************************************

        With Me.SyleNexGrid.DisplayLayout.Bands(0)

            ' SyleNex repeats the Wordpress column set, captions, widths and order exactly. Only
            ' its filter value differs.
            For indexCol As Integer = 0 To .Columns.Count - 1
                .Columns(indexCol).Hidden = True
            Next

            .Columns("Activo").Hidden = False
            .Columns("ListeningIP").Hidden = False
            .Columns("ListeningPort").Hidden = False
            .Columns("UsarPassword").Hidden = False
            .Columns("MensajeComandaAceptada").Hidden = False
            .Columns("Audiencia").Hidden = False
            .Columns("ClaveEncriptacion").Hidden = False

            .Columns("Activo").Header.Caption = Traduc(755)
            .Columns("ListeningIP").Header.Caption = "IP Address"
            .Columns("ListeningPort").Header.Caption = "IP Port"
            .Columns("UsarPassword").Header.Caption = Traduc(21548)
            .Columns("MensajeComandaAceptada").Header.Caption = Traduc(21549)
            .Columns("Audiencia").Header.Caption = Traduc(21550)
            .Columns("ClaveEncriptacion").Header.Caption = Traduc(21551)

            .Columns("Activo").Width = 50
            .Columns("ListeningIP").Width = 200
            .Columns("ListeningPort").Width = 100
            .Columns("UsarPassword").Width = 100
            .Columns("MensajeComandaAceptada").Width = 200
            .Columns("Audiencia").Width = 200
            .Columns("ClaveEncriptacion").Width = 300

            'Posiciones por defecto de las columnas
            .Columns("Activo").Header.VisiblePosition = 0
            .Columns("ListeningIP").Header.VisiblePosition = 1
            .Columns("ListeningPort").Header.VisiblePosition = 2
            .Columns("UsarPassword").Header.VisiblePosition = 3
            .Columns("ClaveEncriptacion").Header.VisiblePosition = 4
            .Columns("Audiencia").Header.VisiblePosition = 5
            .Columns("MensajeComandaAceptada").Header.VisiblePosition = 6

            .ColumnFilters("TipoServicio").ClearFilterConditions()
            ' Keeps only rows whose TipoServicio equals PedidosSyleNex.
            .ColumnFilters("TipoServicio").FilterConditions.Add(FilterComparisionOperator.Equals, CapaDatosProcesos.ServerConfigValidator.ServiceType.PedidosSyleNex)

        End With

        With Me.SyleNexGrid.DisplayLayout.Bands(1)
            .Columns("ConControlEmpleado").Hidden = True
            .Columns("Login").Width = 250
            .Columns("Password").Width = 250
        End With


        ' Hides the command band; ConfigurarComponentes also registers no band 2 columns for this
        ' grid.
        Me.SyleNexGrid.DisplayLayout.Bands(2).Hidden = True

        '******************************************************************************************
        '* Grid 6: Avisos monitor cocina
        '******************************************************************************************

        With Me.KitchenAlertsGrid.DisplayLayout.Bands(0)

            ' The kitchen-alerts grid shows only four columns and sets no VisiblePosition. Its
            ' bands 1 and 2 keep their designer settings here.
            For indexCol As Integer = 0 To .Columns.Count - 1
                .Columns(indexCol).Hidden = True
            Next

            .Columns("Activo").Hidden = False
            .Columns("ListeningIP").Hidden = False
            .Columns("ListeningPort").Hidden = False
            .Columns("UsarPassword").Hidden = False

            .Columns("Activo").Header.Caption = Traduc(755)
            .Columns("ListeningIP").Header.Caption = "IP Address"
            .Columns("ListeningPort").Header.Caption = "IP Port"
            .Columns("UsarPassword").Header.Caption = Traduc(21548)

            .Columns("Activo").Width = 50
            .Columns("ListeningIP").Width = 200
            .Columns("ListeningPort").Width = 100
            .Columns("UsarPassword").Width = 100

            .ColumnFilters("TipoServicio").ClearFilterConditions()
            ' Keeps only rows whose TipoServicio equals EstadoEntrega.
            .ColumnFilters("TipoServicio").FilterConditions.Add(FilterComparisionOperator.Equals, CapaDatosProcesos.ServerConfigValidator.ServiceType.EstadoEntrega)

        End With
    End Sub

    ''' <summary>
    ''' Calls x.Add for header controls, x.AddGrid once per grid, and x.AddGridR per column, in the
    ''' order written. A leading integer on AddGridR selects band 1 or 2; without it the call
    ''' targets band 0.
    ''' </summary>
    Private Sub ConfigurarComponentes(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles

        ' clr1 allows new rows and is passed for the five service grids. clr2 disallows new rows
        ' but allows deletion and is passed only for KitchenAlertsGrid.
        Dim clr1 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Texto)
        clr1.GridPermitirNuevasLineas = True

        Dim clr2 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        clr2.GridPermitirNuevasLineas = False
        clr2.GridPermitirBorrarLineas = True

        Dim clr3 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Texto)
        clr3.GridPermitirNuevasLineas = False
        clr3.GridPermitirBorrarLineas = False

        ' Terminal is registered with the Unidades restriction and Decimal.One as its extra
        ' argument, ahead of Activo and IP_ServidorMensajes.
        x.Add(Me.Terminal, TipoRes.Unidades, Decimal.One, Nothing)
        x.Add(Me.Activo)
        x.Add(Me.IP_ServidorMensajes)

        x.AddGrid(Me.BackOfficeGrid, TipoRes.Texto, clr1)
        ' Terminal and LineaServidor identify the server row and are locked. TipoServicio is
        ' locked too: if a user changed it, the row would fail this grid's filter and vanish from
        ' view.
        x.AddGridR(Me.BackOfficeGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.BackOfficeGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.BackOfficeGrid, "Activo")
        x.AddGridR(Me.BackOfficeGrid, "TipoServicio", TipoRes.ColumnaNoEditable)
        ' ListeningIP gets "Any" and ListeningPort gets 8586 as trailing arguments. The port
        ' argument varies by grid: 8586 here, for Sinqro and for kitchen alerts; 5555 for
        ' Wordpress and RestApi; 8686 for SyleNex.
        x.AddGridR(Me.BackOfficeGrid, "ListeningIP", TipoRes.Texto, "Any")
        x.AddGridR(Me.BackOfficeGrid, "ListeningPort", TipoRes.Entero, 8586)
        ' Band 1 rows repeat the parent keys Terminal and LineaServidor plus their own
        ' LineaUsuario, all locked, so only Login, Password and ConControlEmpleado are editable.
        x.AddGridR(1, Me.BackOfficeGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.BackOfficeGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.BackOfficeGrid, "LineaUsuario", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.BackOfficeGrid, "Login", TipoRes.Texto)
        x.AddGridR(1, Me.BackOfficeGrid, "Password", TipoRes.Texto)
        x.AddGridR(1, Me.BackOfficeGrid, "ConControlEmpleado", TipoRes.Texto)
        ' Band 2 adds LineaComando to the locked key chain. Comando is the only editable column
        ' and receives an empty string as its trailing argument.
        x.AddGridR(2, Me.BackOfficeGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(2, Me.BackOfficeGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(2, Me.BackOfficeGrid, "LineaUsuario", TipoRes.ColumnaNoEditable)
        x.AddGridR(2, Me.BackOfficeGrid, "LineaComando", TipoRes.ColumnaNoEditable)
        x.AddGridR(2, Me.BackOfficeGrid, "Comando", TipoRes.Texto, "")

        ' Sinqro registers only bands 0 and 1, which matches its hidden command band. UsarPassword
        ' is shown but has no band 0 registration here.
        x.AddGrid(Me.SinqroGrid, TipoRes.Texto, clr1)
        x.AddGridR(Me.SinqroGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.SinqroGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.SinqroGrid, "Activo")
        x.AddGridR(Me.SinqroGrid, "TipoServicio", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.SinqroGrid, "ListeningIP", TipoRes.Texto, "Any")
        x.AddGridR(Me.SinqroGrid, "ListeningPort", TipoRes.Entero, 8586)
        x.AddGridR(1, Me.SinqroGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.SinqroGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.SinqroGrid, "LineaUsuario", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.SinqroGrid, "Login", TipoRes.Texto)
        x.AddGridR(1, Me.SinqroGrid, "Password", TipoRes.Texto)

        x.AddGrid(Me.WordpressGrid, TipoRes.Texto, clr1)
        x.AddGridR(Me.WordpressGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.WordpressGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.WordpressGrid, "Activo")
        x.AddGridR(Me.WordpressGrid, "TipoServicio", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.WordpressGrid, "ListeningIP", TipoRes.Texto, "Any")
        x.AddGridR(Me.WordpressGrid, "ListeningPort", TipoRes.Entero, 5555)
        ' Unlike BackOfficeGrid and Sinqro, Wordpress registers UsarPassword, ClaveEncriptacion,
        ' Audiencia and MensajeComandaAceptada in band 0 as Texto.
        x.AddGridR(Me.WordpressGrid, "UsarPassword", TipoRes.Texto)
        x.AddGridR(Me.WordpressGrid, "ClaveEncriptacion", TipoRes.Texto)
        x.AddGridR(Me.WordpressGrid, "Audiencia", TipoRes.Texto)
        x.AddGridR(Me.WordpressGrid, "MensajeComandaAceptada", TipoRes.Texto)
        x.AddGridR(1, Me.WordpressGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.WordpressGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.WordpressGrid, "LineaUsuario", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.WordpressGrid, "Login", TipoRes.Texto)
        x.AddGridR(1, Me.WordpressGrid, "Password", TipoRes.Texto)

        x.AddGrid(Me.RestApiGrid, TipoRes.Texto, clr1)
        x.AddGridR(Me.RestApiGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.RestApiGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.RestApiGrid, "Activo")
        x.AddGridR(Me.RestApiGrid, "TipoServicio", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.RestApiGrid, "ListeningIP", TipoRes.Texto, "Any")
        x.AddGridR(Me.RestApiGrid, "ListeningPort", TipoRes.Entero, 5555)
        x.AddGridR(Me.RestApiGrid, "UsarPassword", TipoRes.Texto)
        x.AddGridR(Me.RestApiGrid, "ClaveEncriptacion", TipoRes.Texto)
        x.AddGridR(Me.RestApiGrid, "Audiencia", TipoRes.Texto)
        x.AddGridR(Me.RestApiGrid, "MensajeComandaAceptada", TipoRes.Texto)
        ' ConexionSegura is registered only for RestApiGrid, matching the only band that shows it.
        x.AddGridR(Me.RestApiGrid, "ConexionSegura", TipoRes.Texto)
        x.AddGridR(1, Me.RestApiGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.RestApiGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.RestApiGrid, "LineaUsuario", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.RestApiGrid, "Login", TipoRes.Texto)
        x.AddGridR(1, Me.RestApiGrid, "Password", TipoRes.Texto)
        ' RestApiGrid registers band 2 the same way as BackOfficeGrid. Comando is the column that
        ' carries the ListaComandos2 drop-down.
        x.AddGridR(2, Me.RestApiGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(2, Me.RestApiGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(2, Me.RestApiGrid, "LineaUsuario", TipoRes.ColumnaNoEditable)
        x.AddGridR(2, Me.RestApiGrid, "LineaComando", TipoRes.ColumnaNoEditable)
        x.AddGridR(2, Me.RestApiGrid, "Comando", TipoRes.Texto, "")

        x.AddGrid(Me.SyleNexGrid, TipoRes.Texto, clr1)
        x.AddGridR(Me.SyleNexGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.SyleNexGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.SyleNexGrid, "Activo")
        x.AddGridR(Me.SyleNexGrid, "TipoServicio", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.SyleNexGrid, "ListeningIP", TipoRes.Texto, "Any")
        ' SyleNex registers the same band 0 columns as Wordpress, but with 8686 as its port
        ' argument.
        x.AddGridR(Me.SyleNexGrid, "ListeningPort", TipoRes.Entero, 8686)
        x.AddGridR(Me.SyleNexGrid, "UsarPassword", TipoRes.Texto)
        x.AddGridR(Me.SyleNexGrid, "ClaveEncriptacion", TipoRes.Texto)
        x.AddGridR(Me.SyleNexGrid, "Audiencia", TipoRes.Texto)
        x.AddGridR(Me.SyleNexGrid, "MensajeComandaAceptada", TipoRes.Texto)
        x.AddGridR(1, Me.SyleNexGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.SyleNexGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.SyleNexGrid, "LineaUsuario", TipoRes.ColumnaNoEditable)
        x.AddGridR(1, Me.SyleNexGrid, "Login", TipoRes.Texto)
        x.AddGridR(1, Me.SyleNexGrid, "Password", TipoRes.Texto)

        ' Kitchen alerts use clr2, so rows cannot be added from the grid but can be deleted. Only
        ' band 0 columns are registered.
        x.AddGrid(Me.KitchenAlertsGrid, TipoRes.Texto, clr2)
        x.AddGridR(Me.KitchenAlertsGrid, "Terminal", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.KitchenAlertsGrid, "LineaServidor", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.KitchenAlertsGrid, "Activo")
        x.AddGridR(Me.KitchenAlertsGrid, "TipoServicio", TipoRes.ColumnaNoEditable)
        x.AddGridR(Me.KitchenAlertsGrid, "ListeningIP", TipoRes.Texto, "Any")
        x.AddGridR(Me.KitchenAlertsGrid, "ListeningPort", TipoRes.Entero, 8586)
        x.AddGridR(Me.KitchenAlertsGrid, "UsarPassword", TipoRes.Texto)

    End Sub


End Class
