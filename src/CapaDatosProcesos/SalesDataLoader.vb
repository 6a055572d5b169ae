' Collects rows from many database tables into the shared synchronisation package DsSincronizar,
' each through a typed table owned by the loader. ImportSales reads a date range for a chosen set
' of terminals, ImportFusion reads the same range for the default terminal and also flags fiscal
' registry rows as synced, and SincroHostTiendaCentral reads series, orders, delivery notes and
' invoices given by key. Steps get an accessor from ObtenerSincro, fill a table from a column
' list, a source and a filter, add the table to DsSincronizar, and post progress text through
' Mensajes. Dates, terminal range and completion flags pass through the shared Parametros object:
' the import methods read FechaIni and FechaFin set elsewhere, while SincroHostTiendaCentral
' overwrites them with today.
Imports Traducs.Traducs

Partial Public Class SalesDataLoader
    Inherits ComponentBase

    ''' <summary>
    ''' Customer tables. Like every field below, each holds one typed table object, and that same
    ''' object is what a step hands to DsSincronizar, so rows filled or merged into it later still
    ''' reach the package.
    ''' </summary>
    Private ReadOnly objDsClientes As CapaDatos.DsClientes.ClientesDataTable
    Private ReadOnly objDsCliente_Empleados As CapaDatos.DsClientes.Cliente_EmpleadosDataTable
    Private ReadOnly objDsClientes_Delegaciones As CapaDatos.DsClientes.Clientes_DelegacionesDataTable
    Private ReadOnly objDsClientes_PersonasContacto As CapaDatos.DsClientes.Clientes_PersonasContactoDataTable
    Private ReadOnly objDsClientes_PreciosPactadosArticulos As CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosDataTable

    Private ReadOnly objDsClientes_SDO As CapaDatos.DsClientesSDO.Clientes_SDODataTable

    ''' <summary>
    ''' Point-of-sale series. Both import methods fill it only with series that have documents
    ''' passing their filter, and ImportSales may merge in more series that have substitute
    ''' invoices.
    ''' </summary>
    Private ReadOnly objDsSeries_Tpv As CapaDatos.DsSeriesTpv.SeriesTpvDataTable

    ''' <summary>
    ''' Sales document tables. Both import methods read them with the same date and terminal filter,
    ''' except that ImportSales reads payments by their own payment date and terminal columns.
    ''' </summary>
    Private ReadOnly objDsDocumentos_Cabecera As CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
    Private ReadOnly objDsDocumentos_Pagos As CapaDatos.DsDocumentos.Documentos_PagosDataTable

    Private ReadOnly objDsDocumentos_Lineas As CapaDatos.DsDocumentos.Documentos_LineasDataTable
    Private ReadOnly objDsDocumentos_Fastfood As CapaDatos.DsDocumentos.Documentos_FastfoodDataTable
    Private ReadOnly objDsDocumentos_Menus As CapaDatos.DsDocumentos.Documentos_MenusDataTable
    Private ReadOnly objDsDocumentos_Suplementos As CapaDatos.DsDocumentos.Documentos_SuplementosDataTable
    Private ReadOnly objDsDocumentos_Tratamientos As CapaDatos.DsDocumentos.Documentos_TratamientosDataTable
    Private ReadOnly objDsDocumentos_Packs As CapaDatos.DsDocumentos.Documentos_PacksDataTable

    ''' <summary>
    ''' Sales summary tables. They are added and filled only when the stock control type is not 3.
    ''' </summary>
    Private ReadOnly objDsResumenVentas_Cabecera As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_CabeceraDataTable
    Private ReadOnly objDsResumenVentas_Lineas As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_LineasDataTable
    Private ReadOnly objDsResumenVentas_Sublineas As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_SublineasDataTable

    ''' <summary>
    ''' Cash drawer tables. In ImportFusion the lines skip pre-sale tickets, and the sublines are
    ''' pruned to match the lines that were loaded.
    ''' </summary>
    Private ReadOnly objDsCajas_Arqueo As CapaDatos.DsCaja.Caja_ArqueoDataTable
    Private ReadOnly objDsCajas_Lineas As CapaDatos.DsCaja.Caja_LineasDataTable
    Private ReadOnly objDsCajas_SubLineas As CapaDatos.DsCaja.Caja_SubLineasDataTable
    Private ReadOnly objDsCajas_LineasArqueo As CapaDatos.DsCaja.Caja_LineasArqueoDataTable

    Private ReadOnly objDsAnulaciones As CapaDatos.DsAnulaciones.AnulacionesDataTable

    Private ReadOnly objDsAnulaciones_Auxiliares As CapaDatos.DsAnulacionesAuxiliares.Anulaciones_AuxiliaresDataTable
    Private ReadOnly objDsAperturasCajon As CapaDatos.DsAperturasCajon.AperturasCajonDataTable
    Private ReadOnly objDsHistoricoTraspasosMesas As CapaDatos.DsHistoricoTraspasosMesas.HistoricoTraspasosMesasDataTable
    ''' <summary>
    ''' These tables, the fiscal ones below and the signature results are created at declaration
    ''' rather than in New. The effect is the same: one empty table per loader.
    ''' </summary>
    Private ReadOnly objdsFacturasSustitutivas_Cabecera As New CapaDatos.DsFacturasSustitutivas.FacturasSustitutivas_CabeceraDataTable
    Private ReadOnly objdsFacturasSustitutivas_Lineas As New CapaDatos.DsFacturasSustitutivas.FacturasSustitutivas_LineasDataTable

    ''' <summary>
    ''' Verifactu registry and chaining tables. ImportSales reads registry rows not yet marked as
    ''' externally synced, while ImportFusion reads them by generation date and also loads the
    ''' chaining tables.
    ''' </summary>
    Private ReadOnly objDsCFCoreTaxRegistry As New CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryDataTable
    Private ReadOnly objDsCFCoreChaining As New CapaDatos.DsControlFiscalCore.CFCoreChainingDataTable
    Private ReadOnly objDsCFCoreTaxEventRegistry As New CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryDataTable
    Private ReadOnly objDsCFCoreChainingTaxEvent As New CapaDatos.DsControlFiscalCore.CFCoreChainingTaxEventDataTable

    Private ReadOnly objDsControlPresencia As CapaDatos.DsControlPresencia.Control_PresenciaDataTable

    Private ReadOnly objDsPedidos_Cabecera As CapaDatos_Stocks.DsPedidos.Pedidos_CabeceraDataTable
    Private ReadOnly objDsPedidos_Lineas As CapaDatos_Stocks.DsPedidos.Pedidos_LineasDataTable
    Private ReadOnly objDsPedidos_Sublineas_TyC As CapaDatos_Stocks.DsPedidos.Pedidos_Sublineas_TyCDataTable

    Private ReadOnly objDsAlbaranesC_Cabecera As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
    Private ReadOnly objDsAlbaranesC_Lineas As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasDataTable
    Private ReadOnly objDsAlbaranesC_Sublineas As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_SublineasDataTable
    Private ReadOnly objDsAlbaranesC_Sublineas_TyC As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_Sublineas_TyCDataTable

    Private ReadOnly objDsFacturasC_Cabecera As CapaDatos_Stocks.DsFacturasC.FacturasC_CabeceraDataTable
    Private ReadOnly objDsFacturasC_Lineas As CapaDatos_Stocks.DsFacturasC.FacturasC_LineasDataTable
    Private ReadOnly objDsFacturasC_Vtos As CapaDatos_Stocks.DsFacturasC.FacturasC_VtosDataTable

    Private ReadOnly objDsRegularizaciones_Cabecera As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraDataTable
    Private ReadOnly objDsRegularizaciones_Lineas As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasDataTable
    Private ReadOnly objDsRegularizaciones_Sublineas As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_SublineasDataTable
    Private ReadOnly objDsRegularizaciones_Sublineas_TyC As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_Sublineas_TyCDataTable

    Private ReadOnly objDsTraspasoAlmacenes_Cabecera As CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraDataTable
    Private ReadOnly objDsTraspasoAlmacenes_Lineas As CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable
    Private ReadOnly objDsTraspasoAlmacenes_Sublineas As CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_SublineasDataTable
    Private ReadOnly objDsTraspasoAlmacenes_Sublineas_TyC As CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_Sublineas_TyCDataTable

    Private ReadOnly objDsPedidosCentral_Cabecera As CapaDatos_Stocks.DsPedidosCentral.PedidosCentral_CabeceraDataTable
    Private ReadOnly objDsPedidosCentral_Lineas As CapaDatos_Stocks.DsPedidosCentral.PedidosCentral_LineasDataTable

    ''' <summary>
    ''' Sales invoices with their lines and due dates, filled by SincroHostTiendaCentral from the
    ''' invoice keys it receives.
    ''' </summary>
    Private ReadOnly objDsFacturasVenta_Cabecera As CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_CabeceraDataTable
    Private ReadOnly objDsFacturasVenta_Lineas As CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_LineasDataTable
    Private ReadOnly objDsFacturasVenta_Vtos As CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_VtoDataTable

    ''' <summary>
    ''' Delivery notes requested directly by key in SincroHostTiendaCentral. They keep their default
    ''' table names when added to the package.
    ''' </summary>
    Private ReadOnly objDsAlbaranesVenta_Cabecera As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
    Private ReadOnly objDsAlbaranesVenta_Lineas As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasDataTable
    Private ReadOnly objDsAlbaranesVenta_Sublineas_TyC As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_Sublineas_TyCDataTable
    Private ReadOnly objDsAlbaranesVenta_Sublineas_Stock As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_SubLineas_StockDataTable

    ''' <summary>
    ''' These have the same types as the four tables above but are separate objects. They hold the
    ''' delivery notes reached through invoice lines rather than through their own keys.
    ''' </summary>
    Private ReadOnly objDsAlbaranesVentaFactura_Cabecera As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
    Private ReadOnly objDsAlbaranesVentaFactura_Lineas As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasDataTable
    Private ReadOnly objDsAlbaranesVentaFactura_Sublineas_TyC As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_Sublineas_TyCDataTable
    Private ReadOnly objDsAlbaranesVentaFactura_Sublineas_Stock As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_SubLineas_StockDataTable

    ''' <summary>
    ''' Sales orders, whose headers and lines SincroHostTiendaCentral fills and adds.
    ''' </summary>
    Private ReadOnly objDsPedidosGestion_Cabecera As CapaDatos_Gestion.DsPedidosGestion.PedidosVenta_CabeceraDataTable
    Private ReadOnly objDsPedidosGestion_Lineas As CapaDatos_Gestion.DsPedidosGestion.PedidosVenta_LineasDataTable
    Private ReadOnly objDsPedidosGestion_Sublineas_TyC As CapaDatos_Gestion.DsPedidosGestion.PedidosVenta_SubLineas_TyCDataTable

    ''' <summary>
    ''' Series filled by SincroHostTiendaCentral from the requested series codes. This table is
    ''' separate from the point-of-sale series table.
    ''' </summary>
    Private ReadOnly objDsSeries As CapaDatos.DsSeries.SeriesDataTable

    Private ReadOnly objDsFabricacion_Cabecera As CapaDatos_Stocks.DsFabricacion.Fabricacion_CabeceraDataTable
    Private ReadOnly objDsFabricacion_Lineas As CapaDatos_Stocks.DsFabricacion.Fabricacion_LineasDataTable

    ''' <summary>
    ''' Signature results, filled by date range in both import paths. ImportSales checks whether a
    ''' table of this name is already in the package and merges instead of adding it again.
    ''' </summary>
    Private ReadOnly objdsControlFiscal_ResultadoFirma As New CapaDatosProcesos.DsControlFiscal.ControlFiscal_ResultadoFirmaDataTable

    ''' <summary>
    ''' Every table the loader can add to the package starts as a new, empty instance of its own.
    ''' </summary>
    Public Sub New()
        ' ReadOnly fields can be assigned only here or at declaration. So the same table objects
        ' stay in place for the loader's whole life, and every fill, merge and Add works on them.
        objDsClientes = New CapaDatos.DsClientes.ClientesDataTable
        objDsCliente_Empleados = New CapaDatos.DsClientes.Cliente_EmpleadosDataTable
        objDsClientes_Delegaciones = New CapaDatos.DsClientes.Clientes_DelegacionesDataTable
        objDsClientes_PersonasContacto = New CapaDatos.DsClientes.Clientes_PersonasContactoDataTable
        objDsClientes_PreciosPactadosArticulos = New CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosDataTable
        objDsClientes_SDO = New CapaDatos.DsClientesSDO.Clientes_SDODataTable
        objDsSeries_Tpv = New CapaDatos.DsSeriesTpv.SeriesTpvDataTable
        objDsDocumentos_Cabecera = New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
        objDsDocumentos_Pagos = New CapaDatos.DsDocumentos.Documentos_PagosDataTable
        objDsDocumentos_Lineas = New CapaDatos.DsDocumentos.Documentos_LineasDataTable
        objDsDocumentos_Fastfood = New CapaDatos.DsDocumentos.Documentos_FastfoodDataTable
        objDsDocumentos_Menus = New CapaDatos.DsDocumentos.Documentos_MenusDataTable
        objDsDocumentos_Suplementos = New CapaDatos.DsDocumentos.Documentos_SuplementosDataTable
        objDsDocumentos_Tratamientos = New CapaDatos.DsDocumentos.Documentos_TratamientosDataTable
        objDsDocumentos_Packs = New CapaDatos.DsDocumentos.Documentos_PacksDataTable
        objDsResumenVentas_Cabecera = New CapaDatos_Stocks.DsResumenVentas.ResumenVentas_CabeceraDataTable
        objDsResumenVentas_Lineas = New CapaDatos_Stocks.DsResumenVentas.ResumenVentas_LineasDataTable
        objDsResumenVentas_Sublineas = New CapaDatos_Stocks.DsResumenVentas.ResumenVentas_SublineasDataTable
        objDsCajas_Arqueo = New CapaDatos.DsCaja.Caja_ArqueoDataTable
        objDsCajas_Lineas = New CapaDatos.DsCaja.Caja_LineasDataTable
        objDsCajas_SubLineas = New CapaDatos.DsCaja.Caja_SubLineasDataTable
        objDsCajas_LineasArqueo = New CapaDatos.DsCaja.Caja_LineasArqueoDataTable
        objDsAnulaciones = New CapaDatos.DsAnulaciones.AnulacionesDataTable
        objDsAnulaciones_Auxiliares = New CapaDatos.DsAnulacionesAuxiliares.Anulaciones_AuxiliaresDataTable
        objDsAperturasCajon = New CapaDatos.DsAperturasCajon.AperturasCajonDataTable
        objDsHistoricoTraspasosMesas = New CapaDatos.DsHistoricoTraspasosMesas.HistoricoTraspasosMesasDataTable
        objDsControlPresencia = New CapaDatos.DsControlPresencia.Control_PresenciaDataTable
        objDsPedidos_Cabecera = New CapaDatos_Stocks.DsPedidos.Pedidos_CabeceraDataTable
        objDsPedidos_Lineas = New CapaDatos_Stocks.DsPedidos.Pedidos_LineasDataTable
        objDsPedidos_Sublineas_TyC = New CapaDatos_Stocks.DsPedidos.Pedidos_Sublineas_TyCDataTable
        objDsAlbaranesC_Cabecera = New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
        objDsAlbaranesC_Lineas = New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasDataTable
        objDsAlbaranesC_Sublineas = New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_SublineasDataTable
        objDsAlbaranesC_Sublineas_TyC = New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_Sublineas_TyCDataTable
        objDsFacturasC_Cabecera = New CapaDatos_Stocks.DsFacturasC.FacturasC_CabeceraDataTable
        objDsFacturasC_Lineas = New CapaDatos_Stocks.DsFacturasC.FacturasC_LineasDataTable
        objDsFacturasC_Vtos = New CapaDatos_Stocks.DsFacturasC.FacturasC_VtosDataTable
        objDsRegularizaciones_Cabecera = New CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraDataTable
        objDsRegularizaciones_Lineas = New CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasDataTable
        objDsRegularizaciones_Sublineas = New CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_SublineasDataTable
        objDsRegularizaciones_Sublineas_TyC = New CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_Sublineas_TyCDataTable
        objDsTraspasoAlmacenes_Cabecera = New CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraDataTable
        objDsTraspasoAlmacenes_Lineas = New CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable
        objDsTraspasoAlmacenes_Sublineas = New CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_SublineasDataTable
        objDsTraspasoAlmacenes_Sublineas_TyC = New CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_Sublineas_TyCDataTable
        objDsPedidosCentral_Cabecera = New CapaDatos_Stocks.DsPedidosCentral.PedidosCentral_CabeceraDataTable
        objDsPedidosCentral_Lineas = New CapaDatos_Stocks.DsPedidosCentral.PedidosCentral_LineasDataTable
        objDsFacturasVenta_Cabecera = New CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_CabeceraDataTable
        objDsFacturasVenta_Lineas = New CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_LineasDataTable
        objDsFacturasVenta_Vtos = New CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_VtoDataTable
        objDsAlbaranesVenta_Cabecera = New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
        objDsAlbaranesVenta_Lineas = New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasDataTable
        objDsAlbaranesVenta_Sublineas_TyC = New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_Sublineas_TyCDataTable
        objDsAlbaranesVenta_Sublineas_Stock = New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_SubLineas_StockDataTable
        objDsAlbaranesVentaFactura_Cabecera = New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
        objDsAlbaranesVentaFactura_Lineas = New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasDataTable
        objDsAlbaranesVentaFactura_Sublineas_TyC = New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_Sublineas_TyCDataTable
        objDsAlbaranesVentaFactura_Sublineas_Stock = New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_SubLineas_StockDataTable
        objDsPedidosGestion_Cabecera = New CapaDatos_Gestion.DsPedidosGestion.PedidosVenta_CabeceraDataTable
        objDsPedidosGestion_Lineas = New CapaDatos_Gestion.DsPedidosGestion.PedidosVenta_LineasDataTable
        objDsPedidosGestion_Sublineas_TyC = New CapaDatos_Gestion.DsPedidosGestion.PedidosVenta_SubLineas_TyCDataTable
        objDsSeries = New CapaDatos.DsSeries.SeriesDataTable
        objDsFabricacion_Cabecera = New CapaDatos_Stocks.DsFabricacion.Fabricacion_CabeceraDataTable
        objDsFabricacion_Lineas = New CapaDatos_Stocks.DsFabricacion.Fabricacion_LineasDataTable
    End Sub

    ''' <summary>
    ''' Builds the sales package for the terminals in ColTerm over Parametros.FechaIni to FechaFin.
    ''' An empty list does nothing at all, not even setting Parametros.Ventas, and a Nothing list
    ''' fails on Count. The list is sorted in place, so the caller sees it reordered. Offline is
    ''' only stored in Parametros.
    ''' </summary>
    Public Sub ImportSales(ByVal ColTerm As List(Of Decimal), ByVal Offline As Boolean)
        If ColTerm.Count >= 1 Then
            Dim ta = ObtenerSincro()

            ' Sorting puts the lowest terminal first and the highest last. For ColTerm {3, 1, 2}
            ' the list becomes {1, 2, 3}, Termini is 1 and Termfin is 3. The range says nothing
            ' about gaps; the exact set is carried by the IN clause built below.
            ColTerm.Sort()
            Parametros.Termini = ColTerm(0)
            Parametros.Termfin = ColTerm(ColTerm.Count - 1)
            Parametros.Offline = Offline

            ' The tables are added empty and filled afterwards. Because the package holds these
            ' same objects, their rows appear in it as each Fill runs.
            DsSincronizar.Tables.Add(objDsSeries_Tpv)
            DsSincronizar.Tables.Add(objDsDocumentos_Cabecera)
            DsSincronizar.Tables.Add(objDsDocumentos_Lineas)
            DsSincronizar.Tables.Add(objDsDocumentos_Pagos)
            DsSincronizar.Tables.Add(objDsDocumentos_Menus)
            DsSincronizar.Tables.Add(objDsDocumentos_Fastfood)
            DsSincronizar.Tables.Add(objDsDocumentos_Packs)
            DsSincronizar.Tables.Add(objDsDocumentos_Suplementos)
            DsSincronizar.Tables.Add(objDsDocumentos_Tratamientos)
            DsSincronizar.Tables.Add(objDsCajas_Arqueo)
            DsSincronizar.Tables.Add(objDsCajas_LineasArqueo)
            DsSincronizar.Tables.Add(objDsCajas_Lineas)
            DsSincronizar.Tables.Add(objDsCajas_SubLineas)
            DsSincronizar.Tables.Add(objDsAnulaciones)
            DsSincronizar.Tables.Add(objDsAnulaciones_Auxiliares)
            DsSincronizar.Tables.Add(objDsAperturasCajon)
            DsSincronizar.Tables.Add(objDsHistoricoTraspasosMesas)
            ' This day counter table is local to the call rather than a field. It is created anew
            ' on each call and added before it is filled.
            Dim objDsContadorInformes_Dias = New CapaDatos.DsContadorInformesFechas.ContadorInformes_DiasDataTable
            DsSincronizar.Tables.Add(objDsContadorInformes_Dias)

            ' Counts every row in terminales, which decides whether the selection covers all
            ' terminals.
            Dim TotalTerminales = ObtenerSincro().EjecutarEscalarInt("SELECT Count(*) FROM terminales")
            'Filtrado por terminal
            Dim filtro1 = CapaUtil.zSQL.FechaEntre("Fecha", Parametros.FechaIni, Parametros.FechaFin)
            ' Payments are filtered on their own date and terminal columns, Fecha_Pago and
            ' TPV_Pago. Every other document and cash table here uses Fecha and Terminal through
            ' filtro1.
            Dim filtro3 = CapaUtil.zSQL.FechaEntre("Fecha_Pago", Parametros.FechaIni, Parametros.FechaFin)

            ' The terminal clause is added only when fewer terminals are selected than exist. With
            ' 5 terminals and ColTerm {1, 2}, filtro1 gains AND Terminal IN ('1','2'). With all 5
            ' selected no clause is added, and every terminal's rows in the date range are read.
            ' Duplicate entries in ColTerm count toward this comparison.
            If ColTerm.Count < TotalTerminales Then
                filtro1 = filtro1 & String.Format(" AND Terminal IN ('{0}')", String.Join("','", ColTerm.ToArray()))
                filtro3 = filtro3 & String.Format(" AND TPV_Pago IN ('{0}')", String.Join("','", ColTerm.ToArray()))
            End If

            'Ventas
            'Series TPV-------------------------------------

            Mensajes.AnyadirMensaje(Traduc(8097) & " TPV")
            ' The source is a join that keeps only series with at least one document header
            ' passing filtro1. The DISTINCT subquery stops a series from being repeated once per
            ' document. The filter argument of Fill is empty because the filter already sits
            ' inside the subquery.
            Dim SQL = String.Format("SeriesTpv INNER JOIN (SELECT DISTINCT SeriesTpv.Serie
                             FROM SeriesTPV INNER JOIN Documentos_Cabecera ON seriesTPV.Serie = Documentos_Cabecera.Serie 
                             WHERE {0}) AS SeriesConDoc ON SeriesTpv.Serie = SeriesCondoc.Serie  ", filtro1)
            ' As in every call here, Fill receives the target table, the column list, the source
            ' text and the filter, followed by fixed options.
            ta.Fill(objDsSeries_Tpv, "*", SQL, "", "", False, True, "")

            Mensajes.AnyadirMensaje(Traduc(7982))
            'Documentos_Cabecera----------------------------------------------------------------------------------
            ta = ObtenerSincro()
            ta.Fill(objDsDocumentos_Cabecera, "*", "Documentos_Cabecera", filtro1, "", False, True, "")
            'Documentos_Pagos
            Mensajes.AnyadirMensaje("Agregando información de Documentos_Pagos")
            ta = ObtenerSincro()
            ' The column list is qualified with the table name. This matches the form ImportFusion
            ' uses when it reads this table through a join with the headers.
            ta.Fill(objDsDocumentos_Pagos, "Documentos_Pagos.*", "Documentos_Pagos", filtro3, "", False, True, "")

            'Documentos_Lineas-------------------------------------------------------------------------------------
            Mensajes.AnyadirMensaje(Traduc(7983))
            ' Lines, fast food, menus, supplements, packs and treatments are all read with the
            ' header filter. Each table is queried on its own columns, but they cover the same
            ' dates and terminals as the headers.
            ta.Fill(objDsDocumentos_Lineas, "*", "Documentos_Lineas", filtro1, "", False, True, "")

            Mensajes.AnyadirMensaje(Traduc(7984))
            ta.Fill(objDsDocumentos_Fastfood, "*", "Documentos_Fastfood", filtro1, "", False, True, "")

            'Documentos_Menus---------------------------------------------------------------------------------------------------------
            Mensajes.AnyadirMensaje(Traduc(7985))
            ta.Fill(objDsDocumentos_Menus, "*", "Documentos_Menus", filtro1, "", False, True, "")

            'Documentos_Suplementos
            Mensajes.AnyadirMensaje(Traduc(7986))
            ta.Fill(objDsDocumentos_Suplementos, "*", "Documentos_Suplementos", filtro1, "", False, True, "")


            Mensajes.AnyadirMensaje(Traduc(15377))
            ta.Fill(objDsDocumentos_Packs, "*", "Documentos_Packs", filtro1, "", False, True, "")

            Mensajes.AnyadirMensaje(Traduc(7992))
            ta.Fill(objDsDocumentos_Tratamientos, "*", "Documentos_Tratamientos", filtro1, "", False, True, "")

            'Caja_Arqueo---------------------------------------------------------------------------------------------
            Mensajes.AnyadirMensaje(Traduc(7987))
            ' Cash count, count lines, lines and sublines are limited here only by date and
            ' terminal. ImportFusion instead trims pre-sale tickets and already sent sublines.
            ta.Fill(objDsCajas_Arqueo, "*", "Caja_Arqueo", filtro1, "", False, True, "")

            'Caja_LineasArqueo

            Mensajes.AnyadirMensaje("Agregando información de Caja_LineasArqueo...")
            ta.Fill(objDsCajas_LineasArqueo, "*", "Caja_LineasArqueo", filtro1, "", False, True, "")

            'Caja_Lineas---------------------------------------------------------------------------------------------
            Mensajes.AnyadirMensaje(Traduc(7988))
            ta.Fill(objDsCajas_Lineas, "*", "Caja_Lineas", filtro1, "", False, True, "")

            'Caja_SubLineas
            Mensajes.AnyadirMensaje(Traduc(7989))
            ta.Fill(objDsCajas_SubLineas, "*", "Caja_SubLineas", filtro1, "", False, True, "")

            'Anulaciones-------------------------------------------------------------------------------------------
            Mensajes.AnyadirMensaje(Traduc(7990))
            ' Cancellations and their auxiliary rows share one progress message and the same
            ' filter.
            ta.Fill(objDsAnulaciones, "*", "Anulaciones", filtro1, "", False, True, "")
            ta.Fill(objDsAnulaciones_Auxiliares, "*", "Anulaciones_Auxiliares", filtro1, "", False, True, "")

            Mensajes.AnyadirMensaje(Traduc(7991))
            ta.Fill(objDsAperturasCajon, "*", "AperturasCajon", filtro1, "", False, True, "")

            Mensajes.AnyadirMensaje("Agregando Histórico de traspasos...")
            ta.Fill(objDsHistoricoTraspasosMesas, "*", "HistoricoTraspasosMesas", filtro1, "", False, True, "")


            Mensajes.AnyadirMensaje("Agregando Contador informes Dias...")
            ta.Fill(objDsContadorInformes_Dias, "*", "ContadorInformes_Dias", filtro1, "", False, True, "")

            'FacturasSustitutivas
            Dim filtroSustitutivas As String, sqlSeriesConSustitutivas As String
            ' Substitute invoices are filtered only by header date, with no terminal clause, so
            ' the selected terminals do not limit them. The column is qualified with the table
            ' name so the same text can be reused unchanged in the join with
            ' FacturasSustitutivas_Lineas below.
            filtroSustitutivas = CapaUtil.zSQL.FechaEntre("FacturasSustitutivas_Cabecera.Fecha", Parametros.FechaIni, Parametros.FechaFin)
            sqlSeriesConSustitutivas = String.Format("SeriesTpv INNER JOIN (SELECT DISTINCT SeriesTpv.Serie
                             FROM SeriesTPV INNER JOIN FacturasSustitutivas_Cabecera ON seriesTPV.Serie = FacturasSustitutivas_Cabecera.Serie 
                             WHERE {0}) AS seriesConSustitutivas ON SeriesTpv.Serie = seriesConSustitutivas.Serie  ", filtroSustitutivas)

            ta = ObtenerSincro()
            ' The series are read into a separate table first. This lets the list of series codes
            ' be built before deciding whether anything is added.
            Dim Series As New CapaDatos.DsSeriesTpv.SeriesTpvDataTable
            ta.Fill(Series, "*", sqlSeriesConSustitutivas, "", "", False, True, "")
            Dim ListaSeriesConSustitutivas As New List(Of String)
            ' Select with an empty filter returns every row, so each series with a substitute
            ' invoice in range goes into the list.
            For Each rw As CapaDatos.DsSeriesTpv.SeriesTpvRow In Series.Select("")
                ListaSeriesConSustitutivas.Add(rw.Serie)
            Next
            ' With no matching series, the substitute invoice tables are neither filled nor added.
            ' The package then has no table of that name at all, rather than an empty one.
            If ListaSeriesConSustitutivas.Count > 0 Then
                'lo incluimos en la tabla
                objDsSeries_Tpv.Merge(Series)

                ' The merge above adds these series to the point-of-sale series already in the
                ' package. The filter then also requires the header series to be in the list: for
                ' series A and B it gains AND FacturasSustitutivas_Cabecera.Serie IN ('A','B').
                filtroSustitutivas = filtroSustitutivas & String.Format(" AND FacturasSustitutivas_Cabecera.Serie IN ('{0}')", String.Join("','", ListaSeriesConSustitutivas.ToArray))
                ta = ObtenerSincro()
                ta.Fill(objdsFacturasSustitutivas_Cabecera, "*", "FacturasSustitutivas_Cabecera", filtroSustitutivas, "", False, True, "")
                ta = ObtenerSincro()
                Dim sqlRelacion As String = "FacturasSustitutivas_Cabecera inner Join FacturasSustitutivas_Lineas
                                            On FacturasSustitutivas_Cabecera.Serie = FacturasSustitutivas_Lineas.Serie And 
                                               FacturasSustitutivas_Cabecera.Numero  = FacturasSustitutivas_Lineas.Numero"
                ' Lines are read through a join with their header on Serie and Numero. The header
                ' filter therefore selects the lines of exactly the headers loaded above.
                ta.Fill(objdsFacturasSustitutivas_Lineas, "FacturasSustitutivas_Lineas.*", sqlRelacion, filtroSustitutivas, "", False, True, "")

                DsSincronizar.Tables.Add(objdsFacturasSustitutivas_Cabecera)
                DsSincronizar.Tables.Add(objdsFacturasSustitutivas_Lineas)
            End If
            'FIN FacturasSustitutivas

            If AppSettings._paymentInfo = ItemKind.ControlFiscal Then
                ' With the plain fiscal control kind, signature results in the date range are
                ' loaded. With the Verifactu kind, the registry tables are read instead, and any
                ' other kind adds no fiscal data.
                Mensajes.AnyadirMensaje("Agregando datos ControlFiscal...")
                ' If a table of this name is already in the package, new rows are read into a
                ' temporary table and merged into it. The package then keeps a single table of
                ' that name instead of receiving it twice.
                If Not DsSincronizar.Tables.Contains(objdsControlFiscal_ResultadoFirma.TableName) Then
                    ta = ObtenerSincro()
                    ta.Fill(objdsControlFiscal_ResultadoFirma, "*", "ControlFiscal_ResultadoFirma", CapaUtil.zSQL.FechaEntre("Fecha", Parametros.FechaIni, Parametros.FechaFin), "", False, True, "")
                    DsSincronizar.Tables.Add(objdsControlFiscal_ResultadoFirma)
                Else
                    Dim Dt = New CapaDatosProcesos.DsControlFiscal.ControlFiscal_ResultadoFirmaDataTable
                    ta = ObtenerSincro()
                    ta.Fill(Dt, "*", "ControlFiscal_ResultadoFirma", CapaUtil.zSQL.FechaEntre("Fecha", Parametros.FechaIni, Parametros.FechaFin), "", False, True, "")
                    objdsControlFiscal_ResultadoFirma.Merge(Dt)
                End If
            ElseIf AppSettings._paymentInfo = ItemKind.ControlFiscal_Verifactu Then
                ' Verifactu registry rows are chosen by their flags, Pending = 0 and ExternalSync
                ' = 0, not by date, so rows already flagged as synced are not read again. The
                ' whole block is skipped if the table is already in the package.
                If Not DsSincronizar.Tables.Contains(objDsCFCoreTaxRegistry.TableName) Then
                    Mensajes.AnyadirMensaje("Agregando datos Registros Verifactu...")
                    Dim taRegistros = ObtenerSincro()
                    taRegistros.Fill(objDsCFCoreTaxRegistry, "*", "CFCoreTaxRegistry", "Pending = 0 AND ExternalSync = 0 ", "", False, True, "")

                    'Se marca como sincronizado
                    Dim dtTmp As CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryDataTable = objDsCFCoreTaxRegistry.Copy
                    ' The flag is set on a copy, whose rows become modified, and that copy is
                    ' handed to Update. The table sent in the package keeps the values as read,
                    ' with ExternalSync still false.
                    For Each dr In dtTmp
                        dr.ExternalSync = True
                    Next
                    taRegistros.Update(dtTmp)

                    DsSincronizar.Tables.Add(objDsCFCoreTaxRegistry)
                End If

                ' Event registry rows are picked only by ExternalSync = 0 and are flagged the same
                ' way on a copy.
                If Not DsSincronizar.Tables.Contains(objDsCFCoreTaxEventRegistry.TableName) Then
                    Mensajes.AnyadirMensaje("Agregando datos Registros de eventos Verifactu...")
                    Dim taEventos = ObtenerSincro()
                    taEventos.Fill(objDsCFCoreTaxEventRegistry, "*", "CFCoreTaxEventRegistry", "ExternalSync = 0 ", "", False, True, "")

                    'Se marca como sincronizado
                    Dim dtTmp As CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryDataTable = objDsCFCoreTaxEventRegistry.Copy
                    For Each dr In dtTmp
                        dr.ExternalSync = True
                    Next
                    taEventos.Update(dtTmp)

                    DsSincronizar.Tables.Add(objDsCFCoreTaxEventRegistry)
                End If
            End If

            ' Sales summaries are added and read only when the stock control type is anything
            ' other than 3.
            If AppState.GeneralParams.Tipo_Control_Stock <> 3 Then
                'Resumen ventas------------------------------------------------------------------------------------------
                DsSincronizar.Tables.Add(objDsResumenVentas_Cabecera)
                DsSincronizar.Tables.Add(objDsResumenVentas_Lineas)
                DsSincronizar.Tables.Add(objDsResumenVentas_Sublineas)

                Mensajes.AnyadirMensaje(Traduc(7993))
                ta.Fill(objDsResumenVentas_Cabecera, "*", "ResumenVentas_Cabecera", filtro1, "", False, True, "")
                Mensajes.AnyadirMensaje(Traduc(7994))
                ta.Fill(objDsResumenVentas_Lineas, "*", "ResumenVentas_Lineas", filtro1, "", False, True, "")
                Mensajes.AnyadirMensaje(Traduc(7995))
                ta.Fill(objDsResumenVentas_Sublineas, "*", "ResumenVentas_Sublineas", filtro1, "", False, True, "")
            End If
            ' The flag is set only after every step above has run, and only when at least one
            ' terminal was given.
            Parametros.Ventas = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the package for the default terminal over Parametros.FechaIni to FechaFin,
    ''' overwriting Termini and Termfin with that terminal. Unlike ImportSales, it always adds the
    ''' signature results and reads Verifactu registries by date, flagging them in the database. It
    ''' also loads the chaining tables when registry rows exist, excludes pre-sale tickets from the
    ''' cash lines, and sets Parametros.Fusion at the end.
    ''' </summary>
    Public Sub ImportFusion()

        Dim ta = ObtenerSincro()
        Dim filtro1 As String

        Parametros.Termini = CapaUtil.zClsAplicacion.TerminalPorDefecto
        Parametros.Termfin = CapaUtil.zClsAplicacion.TerminalPorDefecto

        'Ventas
        DsSincronizar.Tables.Add(objDsSeries_Tpv)

        DsSincronizar.Tables.Add(objDsDocumentos_Cabecera)
        DsSincronizar.Tables.Add(objDsDocumentos_Pagos)
        DsSincronizar.Tables.Add(objDsDocumentos_Lineas)
        DsSincronizar.Tables.Add(objDsDocumentos_Fastfood)
        DsSincronizar.Tables.Add(objDsDocumentos_Menus)
        DsSincronizar.Tables.Add(objDsDocumentos_Suplementos)
        DsSincronizar.Tables.Add(objDsDocumentos_Packs)
        DsSincronizar.Tables.Add(objDsDocumentos_Tratamientos)
        DsSincronizar.Tables.Add(objDsCajas_Arqueo)
        DsSincronizar.Tables.Add(objDsCajas_LineasArqueo)
        ' Cash lines and sublines are added here although they are filled much later, after the
        ' pre-sale filter is built. The package holds these same objects, so their rows still
        ' arrive.
        DsSincronizar.Tables.Add(objDsCajas_Lineas)
        DsSincronizar.Tables.Add(objDsCajas_SubLineas)
        DsSincronizar.Tables.Add(objDsAnulaciones)
        DsSincronizar.Tables.Add(objDsAnulaciones_Auxiliares)
        DsSincronizar.Tables.Add(objDsAperturasCajon)
        DsSincronizar.Tables.Add(objDsHistoricoTraspasosMesas)

        ' The terminal is inserted as a bare value and wrapped with the date clause into one
        ' filter used by most fills below. With default terminal 1 it reads (Terminal = 1) AND
        ' followed by the date clause.
        filtro1 = String.Format("(Terminal = {0}) AND {1}", CapaUtil.zClsAplicacion.TerminalPorDefecto, CapaUtil.zSQL.FechaEntre("Fecha", Parametros.FechaIni, Parametros.FechaFin))
        ' Same series join as in ImportSales, here restricted to the default terminal.
        Dim SQL = String.Format("SeriesTpv INNER JOIN (SELECT DISTINCT SeriesTpv.Serie
                             FROM SeriesTPV INNER JOIN Documentos_Cabecera ON seriesTPV.Serie = Documentos_Cabecera.Serie 
                             WHERE {0}) AS SeriesConDoc ON SeriesTpv.Serie = SeriesCondoc.Serie  ", filtro1)

        ta.Fill(objDsSeries_Tpv, "*", SQL, "", "", False, True, "")

        Mensajes.AnyadirMensaje("Agregando información de Documentos_Pagos")
        ' Payments are taken through a join with their document header on Serie and Numero. The
        ' same filtro1 used for headers therefore picks the payments, instead of the Fecha_Pago
        ' and TPV_Pago filter of ImportSales.
        ta.Fill(objDsDocumentos_Pagos, "Documentos_Pagos.*", " Documentos_Cabecera INNER JOIN Documentos_Pagos ON 
                            Documentos_Cabecera.Serie = Documentos_Pagos.Serie AND 
                            Documentos_Cabecera.Numero = Documentos_Pagos.Numero", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(8123))
        ta.Fill(objDsDocumentos_Cabecera, "*", "Documentos_Cabecera", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(8124))
        ta.Fill(objDsDocumentos_Lineas, "*", "Documentos_Lineas", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(8125))
        ta.Fill(objDsDocumentos_Fastfood, "*", "Documentos_Fastfood", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(8126))
        ta.Fill(objDsDocumentos_Menus, "*", "Documentos_Menus", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(8127))
        ta.Fill(objDsDocumentos_Suplementos, "*", "Documentos_Suplementos", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(15377))
        ta.Fill(objDsDocumentos_Packs, "*", "Documentos_Packs", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(7992))
        ta.Fill(objDsDocumentos_Tratamientos, "*", "Documentos_Tratamientos", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(8128))
        ' Caja_Lineas and Caja_SubLineas are skipped at this point; they are read later with extra
        ' filters.
        ta.Fill(objDsCajas_Arqueo, "*", "Caja_Arqueo", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje("Agregando datos Caja_LineasArqueo...")
        ta.Fill(objDsCajas_LineasArqueo, "*", "Caja_LineasArqueo", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(7990))
        ta.Fill(objDsAnulaciones, "*", "Anulaciones", filtro1, "", False, True, "")
        ta.Fill(objDsAnulaciones_Auxiliares, "*", "Anulaciones_Auxiliares", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje(Traduc(7991))
        ta.Fill(objDsAperturasCajon, "*", "AperturasCajon", filtro1, "", False, True, "")

        Mensajes.AnyadirMensaje("Agregando Histórico de traspasos...")
        ta.Fill(objDsHistoricoTraspasosMesas, "*", "HistoricoTraspasosMesas", filtro1, "", False, True, "")

        'Control fiscal
        ta.Fill(objdsControlFiscal_ResultadoFirma, "*", "ControlFiscal_ResultadoFirma", CapaUtil.zSQL.FechaEntre("Fecha", Parametros.FechaIni, Parametros.FechaFin), "", False, True, "")
        ' Signature results are read by date and added in this path with no terminal clause and no
        ' check of the payment info kind.
        DsSincronizar.Tables.Add(objdsControlFiscal_ResultadoFirma)

        'Registros Verifactu
        Mensajes.AnyadirMensaje("Agregando datos Registros Verifactu...")
        ' Registry rows are chosen by GenerationDateTime within the period, regardless of their
        ' Pending and ExternalSync flags. Rows flagged as synced before are read again if they
        ' fall in the range.
        ta.Fill(objDsCFCoreTaxRegistry, "*", "CFCoreTaxRegistry", CapaUtil.zSQL.FechaEntre("GenerationDateTime", Parametros.FechaIni, Parametros.FechaFin), "", False, True, "")
        ' With no registry rows, neither the registry nor its chaining table is added.
        If objDsCFCoreTaxRegistry.Rows.Count > 0 Then
            DsSincronizar.Tables.Add(objDsCFCoreTaxRegistry)

            'Se marca como sincronizado
            Dim dtTmp As CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryDataTable = objDsCFCoreTaxRegistry.Copy
            ' As in ImportSales, the copy takes ExternalSync = True and goes to Update.
            For Each dr In dtTmp
                dr.ExternalSync = True
            Next
            ta.Update(dtTmp)
            ' FCR is set to True on the rows sent in the package. AcceptChanges then makes those
            ' edits the rows' current unmodified state, so the package carries FCR = True without
            ' the rows being marked as changed. Select returns a snapshot array of the rows.
            For Each dr As CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryRow In objDsCFCoreTaxRegistry.Select()
                dr.FCR = True
            Next
            objDsCFCoreTaxRegistry.AcceptChanges()

            ' Chaining rows are loaded with an empty filter, so the date range does not restrict
            ' them.
            ta.Fill(objDsCFCoreChaining, "*", "CFCoreChaining", "", "", False, True, "")
            DsSincronizar.Tables.Add(objDsCFCoreChaining)

        End If

        'Registros de eventos Verifactu
        ta.Fill(objDsCFCoreTaxEventRegistry, "*", "CFCoreTaxEventRegistry", CapaUtil.zSQL.FechaEntre("GenerationDateTime", Parametros.FechaIni, Parametros.FechaFin), "", False, True, "")
        ' The event registry follows the same steps as the tax registry, except that Update and
        ' the chaining fill use fresh accessors from ObtenerSincro instead of ta.
        If objDsCFCoreTaxEventRegistry.Rows.Count > 0 Then
            DsSincronizar.Tables.Add(objDsCFCoreTaxEventRegistry)

            'Se marca como sincronizado
            Dim dtTmp As CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryDataTable = objDsCFCoreTaxEventRegistry.Copy
            For Each dr In dtTmp
                dr.ExternalSync = True
            Next
            ObtenerSincro().Update(dtTmp)
            For Each dr As CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryRow In objDsCFCoreTaxEventRegistry.Select()
                dr.FCR = True
            Next
            objDsCFCoreTaxEventRegistry.AcceptChanges()

            ObtenerSincro().Fill(objDsCFCoreChainingTaxEvent, "*", "CFCoreChainingTaxEvent", "", "", False, True, "")
            DsSincronizar.Tables.Add(objDsCFCoreChainingTaxEvent)
        End If


        'Apertura/Cierre preventas
        Dim filtroPreventas As String = ""
        ' Builds one inequality per ticket number returned by CashClosing.TicketsSumarPreventas.
        ' For tickets {4, 9} the text is Num_Concepto <> 4 AND Num_Concepto <> 9.
        Dim Tickets() As Integer = CashClosing.TicketsSumarPreventas()
        Dim Elemento As Integer

        For Each Elemento In Tickets
            If filtroPreventas.Length > 0 Then filtroPreventas = filtroPreventas & " AND "
            filtroPreventas = filtroPreventas & String.Format("Num_Concepto <> {0}", Elemento)
        Next

        ' The inequalities are bracketed and appended to filtro1. Cash lines in the period whose
        ' Num_Concepto matches one of those tickets are therefore left out.
        Dim trc As String = filtro1 & " AND (" & filtroPreventas & ") "
        Mensajes.AnyadirMensaje(Traduc(8132))
        ta.Fill(objDsCajas_Lineas, "*", "Caja_Lineas", trc, "", False, True, "")

        ' Sublines are read only while their EnviadoXfusion column is false.
        trc = filtro1 & " AND EnviadoXfusion='False'"
        Mensajes.AnyadirMensaje(Traduc(8133))
        ta.Fill(objDsCajas_SubLineas, "*", "Caja_SubLineas", trc, "", False, True, "")

        'hay que eliminar las líneas de caja_sbulineas que no están en caja_lineas
        For Each Fila As CapaDatos.DsCaja.Caja_SubLineasRow In objDsCajas_SubLineas.Select
            ' A subline stays only if a loaded cash line shares its Terminal, Fecha and Linea.
            ' Select returns a snapshot array, so calling Delete inside the loop does not disturb
            ' the iteration. FechaMem renders the date for this in-memory Select expression,
            ' whereas FechaEntre builds the database filters.
            Dim SqlFiltro As String = String.Format("Terminal={0} AND Fecha={1} AND Linea={2}", Fila.Terminal, CapaUtil.zSQL.FechaMem(Fila.Fecha), Fila.Linea)
            If objDsCajas_Lineas.Select(SqlFiltro).Length <= 0 Then
                Fila.Delete()
            End If
        Next



        ' Same summary block as ImportSales, gated on the stock control type not being 3.
        If AppState.GeneralParams.Tipo_Control_Stock <> 3 Then
            'Resumen ventas------------------------------------------------------------------------------------------
            DsSincronizar.Tables.Add(objDsResumenVentas_Cabecera)
            DsSincronizar.Tables.Add(objDsResumenVentas_Lineas)
            DsSincronizar.Tables.Add(objDsResumenVentas_Sublineas)

            Mensajes.AnyadirMensaje(Traduc(8134))
            ta.Fill(objDsResumenVentas_Cabecera, "*", "ResumenVentas_Cabecera", filtro1, "", False, True, "")

            Mensajes.AnyadirMensaje(Traduc(8135))
            ta.Fill(objDsResumenVentas_Lineas, "*", "ResumenVentas_Lineas", filtro1, "", False, True, "")

            Mensajes.AnyadirMensaje(Traduc(8137))
            ta.Fill(objDsResumenVentas_Sublineas, "*", "ResumenVentas_Sublineas", filtro1, "", False, True, "")
        End If
        'FIN Resumen ventas -------------------------------------------------------------------------------------

        Parametros.Fusion = True
    End Sub

    ''' <summary>
    ''' Reads the given series, orders, delivery notes and invoices into the package. It returns an
    ''' empty string when done, a message on bad input, or the first error an accessor reports.
    ''' Order, delivery note and invoice entries take the form series|number. It sets
    ''' Parametros.FechaIni and FechaFin to today, which stays in effect for later readers of
    ''' Parametros, and sets Parametros.Facturacion when any group is added.
    ''' </summary>
    Private Function SincroHostTiendaCentral(ByVal Series() As String, ByVal ListaPedidos As List(Of String), ByVal ListaAlbaranes As List(Of String), ByVal ListaFacturas As List(Of String)) As String

        Dim CondicionVentas As String = ""
        Dim CondicionPedidos As String
        Dim CondicionAlbaranes As String
        Dim CondicionFacturas As String
        Dim Condicion As String

        Parametros.FechaIni = Date.Today
        Parametros.FechaFin = Date.Today

        ' Three accessors are kept so that headers, lines and due dates each report their own
        ' ErrorDescripcion, which is checked right after every Fill.
        Dim ta = ObtenerSincro()
        Dim taL = ObtenerSincro()
        Dim taV = ObtenerSincro()

        Condicion = ""

        'Series
        If Series Is Nothing Then
            ' A missing series array ends the call with a message before anything is read or
            ' added.
            Return Traduc(8096)
        Else
            ' Series codes are joined with OR, with single quotes doubled. For {A, O'B} the
            ' condition is Serie = 'A' OR Serie = 'O''B'.
            For i As Integer = 0 To Series.GetUpperBound(0)
                If Condicion.Length > 0 Then Condicion = Condicion & " OR "
                Condicion = Condicion & "Serie = '" & Replace(Series(i), "'", "''") & "'"
            Next
        End If

        Mensajes.AnyadirMensaje(Traduc(8097))
        ta.Fill(objDsSeries, "*", "Series", Condicion, "", False, True, "")
        ' Each error check returns at once with the accessor's text. Tables already added to the
        ' package by earlier groups stay there.
        If ta.ErrorDescripcion.Length > 0 Then
            Return ta.ErrorDescripcion
        Else
            DsSincronizar.Tables.Add(objDsSeries)
        End If

        'pedidos
        CondicionPedidos = ""
        If ListaPedidos Is Nothing = False Then
            For Each s As String In ListaPedidos
                ' Each entry is split on the bar, and fewer than two parts returns a message and
                ' stops the whole call. The number goes through Val, so 12 gives 12, 12x gives 12
                ' and x gives 0. For A|12 the clause is (Serie='A' AND Num_Pedido=12).
                Dim sPedido() As String = Split(s, "|")
                If sPedido.Length < 2 Then
                    Return Traduc(8098)
                Else
                    If CondicionPedidos.Length > 0 Then CondicionPedidos = CondicionPedidos & " OR "
                    CondicionPedidos = CondicionPedidos & "(Serie='" & Replace(sPedido(0), "'", "''") & "' AND Num_Pedido=" & Val(sPedido(1)) & ")"
                End If

            Next
            Mensajes.AnyadirMensaje(Traduc(8099))

            'primero las cabeceras
            ta.Fill(objDsPedidosGestion_Cabecera, "*", "PedidosVenta_Cabecera", CondicionPedidos, "", False, True, "")
            If ta.ErrorDescripcion.Length > 0 Then
                Return ta.ErrorDescripcion
            Else
                ' The condition is rebuilt from the headers actually found, reading the first two
                ' columns of each row as series and number. Lines are therefore requested only for
                ' orders that exist, and if no headers are found nothing from this group is added.
                If objDsPedidosGestion_Cabecera.Count > 0 Then
                    'hacemos el filtro con lo que ha devuelto la consulta
                    For FilaPedido As Integer = 0 To objDsPedidosGestion_Cabecera.Count - 1
                        If CondicionVentas.Length > 0 Then CondicionVentas = CondicionVentas & " OR "
                        CondicionVentas = CondicionVentas & "(Serie='" & objDsPedidosGestion_Cabecera.Rows(FilaPedido)(0).ToString & "' AND Num_Pedido = " & objDsPedidosGestion_Cabecera.Rows(FilaPedido)(1).ToString & ")"
                    Next
                    CondicionPedidos = CondicionVentas
                    'lineas dependientes de las cabeceras
                    Mensajes.AnyadirMensaje(Traduc(8100))
                    taL.Fill(objDsPedidosGestion_Lineas, "*", "PedidosVenta_Lineas", CondicionPedidos, "", False, True, "")
                    If taL.ErrorDescripcion.Length > 0 Then
                        Return taL.ErrorDescripcion
                    Else
                        ' Headers and lines are added together, and only after both reads succeed.
                        DsSincronizar.Tables.Add(objDsPedidosGestion_Cabecera)
                        DsSincronizar.Tables.Add(objDsPedidosGestion_Lineas)
                        Parametros.Facturacion = True
                    End If

                End If
                ' CondicionVentas is reset here because the delivery note and invoice groups reuse
                ' it to rebuild their own conditions.
                CondicionVentas = ""
                CondicionPedidos = ""

            End If
        End If

        'Albaranes
        CondicionAlbaranes = ""

        If ListaAlbaranes Is Nothing = False Then
            For Each s As String In ListaAlbaranes
                Dim sAlbaran() As String = Split(s, "|")
                If sAlbaran.Length < 2 Then
                    Return Traduc(8101)
                Else
                    If CondicionAlbaranes.Length > 0 Then CondicionAlbaranes = CondicionAlbaranes & " OR "
                    ' Delivery note entries use the same series|number form, matched against
                    ' Num_Albaran.
                    CondicionAlbaranes = CondicionAlbaranes & "(Serie='" & Replace(sAlbaran(0), "'", "''") & "' AND Num_Albaran=" & Val(sAlbaran(1)) & ")"
                End If
            Next
            Mensajes.AnyadirMensaje(Traduc(8102))
            'primero las cabeceras
            ta.Fill(objDsAlbaranesVenta_Cabecera, "*", "AlbaranesVenta_Cabecera", CondicionAlbaranes, "", False, True, "")

            If ta.ErrorDescripcion.Length > 0 Then
                Return ta.ErrorDescripcion
            Else
                ' As with orders, the headers found rebuild the condition used for lines, stock
                ' sublines and TyC sublines. All four tables are added only when every one of
                ' those reads succeeds.
                If objDsAlbaranesVenta_Cabecera.Count > 0 Then
                    'hacemos el filtro con lo que ha devuelto la consulta
                    For FilaAlbaran As Integer = 0 To objDsAlbaranesVenta_Cabecera.Count - 1
                        If CondicionVentas.Length > 0 Then CondicionVentas = CondicionVentas & " OR "
                        CondicionVentas = CondicionVentas & "(Serie='" & objDsAlbaranesVenta_Cabecera.Rows(FilaAlbaran)(0).ToString & "' AND Num_Albaran = " & objDsAlbaranesVenta_Cabecera.Rows(FilaAlbaran)(1).ToString & ")"
                    Next
                    CondicionAlbaranes = CondicionVentas
                    'lineas dependientes de las cabeceras
                    Mensajes.AnyadirMensaje(Traduc(8103))
                    taL.Fill(objDsAlbaranesVenta_Lineas, "*", "AlbaranesVenta_Lineas", CondicionAlbaranes, "", False, True, "")

                    If taL.ErrorDescripcion.Length > 0 Then
                        Return taL.ErrorDescripcion
                    Else

                        'sublineas de stock
                        Mensajes.AnyadirMensaje(Traduc(14498))
                        taL.Fill(objDsAlbaranesVenta_Sublineas_Stock, "*", "AlbaranesVenta_Sublineas_Stock", CondicionAlbaranes, "", False, True, "")

                        If taL.ErrorDescripcion.Length > 0 Then
                            Return taL.ErrorDescripcion
                        Else
                            'Sublineas TyC
                            Mensajes.AnyadirMensaje(Traduc(8122))
                            taL.Fill(objDsAlbaranesVenta_Sublineas_TyC, "*", "AlbaranesVenta_Sublineas_TyC", CondicionAlbaranes, "", False, True, "")

                            If taL.ErrorDescripcion.Length > 0 Then
                                Return taL.ErrorDescripcion

                            Else
                                DsSincronizar.Tables.Add(objDsAlbaranesVenta_Cabecera)
                                DsSincronizar.Tables.Add(objDsAlbaranesVenta_Lineas)
                                DsSincronizar.Tables.Add(objDsAlbaranesVenta_Sublineas_Stock)
                                DsSincronizar.Tables.Add(objDsAlbaranesVenta_Sublineas_TyC)
                                Parametros.Facturacion = True
                            End If
                        End If
                    End If
                End If
            End If

            CondicionVentas = ""
            CondicionAlbaranes = ""
        End If

        CondicionFacturas = ""
        If ListaFacturas Is Nothing = False Then
            For Each s As String In ListaFacturas
                Dim sAlbaran() As String = Split(s, "|")
                If sAlbaran.Length < 2 Then
                    Return Traduc(8104)
                Else
                    If CondicionFacturas.Length > 0 Then CondicionFacturas = CondicionFacturas & " OR "
                    ' Invoice entries follow the same form, built with String.Format. For F|7 the
                    ' clause is (Serie='F' AND Num_Factura = 7).
                    CondicionFacturas = CondicionFacturas & String.Format("(Serie='{0}' AND Num_Factura = {1})", Replace(sAlbaran(0), "'", "''"), Val(sAlbaran(1)))
                End If
            Next
            Mensajes.AnyadirMensaje(Traduc(8105))
            'primero las cabeceras
            ta.Fill(objDsFacturasVenta_Cabecera, "*", "FacturasVenta_Cabecera", CondicionFacturas, "", False, True, "")

            If ta.ErrorDescripcion.Length > 0 Then
                Return ta.ErrorDescripcion
            Else
                ' The headers found rebuild the condition for lines and due dates. An error in
                ' either read returns before any invoice table is added.
                If objDsFacturasVenta_Cabecera.Count > 0 Then
                    'hacemos el filtro con lo que ha devuelto la consulta
                    For FilaFactura As Integer = 0 To objDsFacturasVenta_Cabecera.Count - 1
                        If CondicionVentas.Length > 0 Then CondicionVentas = CondicionVentas & " OR "
                        CondicionVentas = CondicionVentas & String.Format("(Serie='{0}' AND Num_Factura = {1})", objDsFacturasVenta_Cabecera.Rows(FilaFactura)(0).ToString, objDsFacturasVenta_Cabecera.Rows(FilaFactura)(1).ToString)
                    Next
                    CondicionFacturas = CondicionVentas
                    'lineas dependientes de las cabeceras
                    Mensajes.AnyadirMensaje(Traduc(8106))

                    taL.Fill(objDsFacturasVenta_Lineas, "*", "FacturasVenta_Lineas", CondicionFacturas, "", False, True, "")

                    If taL.ErrorDescripcion.Length > 0 Then
                        Return taL.ErrorDescripcion
                    Else

                        'vencimientos
                        Mensajes.AnyadirMensaje(Traduc(8107))
                        taV.Fill(objDsFacturasVenta_Vtos, "*", "FacturasVenta_Vto", CondicionFacturas, "", False, True, "")

                        If taV.ErrorDescripcion.Length > 0 Then
                            Return taV.ErrorDescripcion
                        End If

                        'sacamos albaranes facturados aunque sin filtrar por accion
                        CondicionVentas = ""
                        ' This step gathers the delivery notes that the loaded invoices' lines
                        ' point to through Serie_Albaran and Num_Albaran.
                        If CondicionFacturas.Length > 0 Then
                            Dim ta3 = ObtenerSincro()
                            ' Every Serie in the condition is prefixed with the lines table name
                            ' for the join. For example, (Serie='F' AND Num_Factura = 7) becomes
                            ' (FacturasVenta_Lineas.Serie='F' AND Num_Factura = 7).
                            CondicionFacturas = CondicionFacturas.Replace("Serie", "FacturasVenta_Lineas.Serie")
                            ta3.Fill(objDsAlbaranesVentaFactura_Cabecera, "AlbaranesVenta_Cabecera.*", "AlbaranesVenta_Cabecera" &
                                                " INNER JOIN FacturasVenta_Lineas On FacturasVenta_Lineas.Serie_Albaran=AlbaranesVenta_Cabecera.Serie" &
                                                              " And FacturasVenta_Lineas.Num_Albaran=AlbaranesVenta_Cabecera.Num_Albaran", CondicionFacturas, "", False, True, "")
                            If ta3.ErrorDescripcion.Length > 0 Then
                                Return ta3.ErrorDescripcion
                            End If

                            'dejamos solo los que no están filtrados por condicion propia
                            If objDsAlbaranesVentaFactura_Cabecera.Count > 0 Then
                                'quitamos de cabecera los albaranes que ya estaban filtrados por condicion propia
                                For Each factura As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow In objDsAlbaranesVentaFactura_Cabecera.Select
                                    ' Delivery notes already loaded by their own keys above are
                                    ' deleted here so they are not sent twice, and the rest go
                                    ' into a new condition. Its clauses have no brackets, as in
                                    ' Serie='A' AND Num_Albaran = 3 OR Serie='B' AND Num_Albaran =
                                    ' 5. This still groups correctly because AND binds tighter
                                    ' than OR.
                                    If objDsAlbaranesVenta_Cabecera.Select(String.Format("Serie='{0}' AND Num_Albaran = {1}", factura.Serie, factura.Num_Albaran)).Length > 0 Then
                                        factura.Delete()
                                    Else
                                        If CondicionVentas.Length > 0 Then CondicionVentas = CondicionVentas & " OR "
                                        CondicionVentas = CondicionVentas & String.Format("Serie='{0}' AND Num_Albaran = {1}", factura.Serie, factura.Num_Albaran)
                                    End If
                                Next
                                CondicionFacturas = CondicionVentas
                                ' If every linked delivery note was already loaded, the condition
                                ' is empty and no lines or sublines are read.
                                If CondicionFacturas.Length > 0 Then

                                    Mensajes.AnyadirMensaje(Traduc(8103))
                                    taL.Fill(objDsAlbaranesVentaFactura_Lineas, "*", "AlbaranesVenta_Lineas", CondicionFacturas, "", False, True, "")

                                    If taL.ErrorDescripcion.Length > 0 Then
                                        Return taL.ErrorDescripcion
                                    End If

                                    Mensajes.AnyadirMensaje(Traduc(14498)) 'Agregando informacion de sublíneas de stock (albaranes venta)
                                    taL.Fill(objDsAlbaranesVentaFactura_Sublineas_Stock, "*", "AlbaranesVenta_Sublineas_Stock", CondicionFacturas, "", False, True, "")

                                    If taL.ErrorDescripcion.Length > 0 Then
                                        Return taL.ErrorDescripcion
                                    End If

                                    Mensajes.AnyadirMensaje(Traduc(8122)) 'Agregando informacion de sublíneas TyC (albaranes venta)
                                    taL.Fill(objDsAlbaranesVentaFactura_Sublineas_TyC, "*", "AlbaranesVenta_Sublineas_TyC", CondicionFacturas, "", False, True, "")

                                    If taL.ErrorDescripcion.Length > 0 Then
                                        Return taL.ErrorDescripcion
                                    End If

                                End If
                                ' AcceptChanges removes the rows marked deleted above, so the
                                ' header table keeps only delivery notes not already in the
                                ' package.
                                objDsAlbaranesVentaFactura_Cabecera.AcceptChanges()
                            End If

                        End If


                        ' Invoice tables and the four invoice-linked delivery note tables are
                        ' added even when the linked delivery note reads found nothing, in which
                        ' case those tables are empty.
                        DsSincronizar.Tables.Add(objDsFacturasVenta_Cabecera)
                        DsSincronizar.Tables.Add(objDsFacturasVenta_Lineas)
                        DsSincronizar.Tables.Add(objDsFacturasVenta_Vtos)

                        ' Renaming must come before adding. These tables share their default names
                        ' with the directly requested delivery note tables, and the package cannot
                        ' hold two tables with the same name.
                        objDsAlbaranesVentaFactura_Cabecera.TableName = "AlbaranesFacturados"
                        objDsAlbaranesVentaFactura_Lineas.TableName = "AlbaranesFacturados_Lineas"
                        objDsAlbaranesVentaFactura_Sublineas_Stock.TableName = "AlbaranesFacturados_Sublineas_Stock"
                        objDsAlbaranesVentaFactura_Sublineas_TyC.TableName = "AlbaranesFacturados_Sublineas_TyC"

                        DsSincronizar.Tables.Add(objDsAlbaranesVentaFactura_Cabecera)
                        DsSincronizar.Tables.Add(objDsAlbaranesVentaFactura_Lineas)
                        DsSincronizar.Tables.Add(objDsAlbaranesVentaFactura_Sublineas_Stock)
                        DsSincronizar.Tables.Add(objDsAlbaranesVentaFactura_Sublineas_TyC)

                        Parametros.Facturacion = True

                    End If
                End If
            End If
        End If

        ' Reaching this point means every requested group either loaded or found no headers.
        Return ""


    End Function

    ''' <summary>
    ''' Values are set explicitly and skip 12 through 19. Any stored or compared integer maps to
    ''' these exact numbers, so renumbering would change their meaning.
    ''' </summary>
    Public Enum SourceChoice As Integer
        Choice1 = 1
        Choice2 = 2
        Choice3 = 3
        Choice4 = 4
        Choice5 = 5
        Choice6 = 6
        Choice7 = 7
        Choice8 = 8
        Choice9 = 9
        Choice10 = 10
        Choice11 = 11
        Choice20 = 20
        Choice21 = 21
    End Enum
End Class
