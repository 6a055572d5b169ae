' Receives communication packages from terminals and writes their contents into the platform
' database. RecepcionarPaquetes takes each pending file from the FileLogger, reads it with
' PackageFileReader, casts it to DsPaqueteComunicaciones and passes it to ImportarPaquete.
' ImportarPaquete stores the target connection in _conexionPlataforma, so every adapter from
' NuevoAdaptador writes there, and then runs the import sections in a fixed order. Each section
' returns an empty string on success or an error text, and the first error ends that package.
' Imported files are deleted, files that fail to read or import are moved to Erroneos, and a run
' with failures is appended to an XML reception log.
Imports System.IO
Imports CapaDatos_Comunicaciones
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class PackageImporter

#Region "Declaraciones"

    Const amrNumMaxDias As Integer = 600
    ''' <summary>
    ''' Log that receives every progress and error message. It is called without a null check
    ''' throughout, so Logger must be set before RecepcionarPaquetes or any import step runs.
    ''' </summary>
    Private ComunConsola As CapaUtil.ILog
    Private resumenPaquete As CapaDatos_Comunicaciones.DsResumenPaquete

    ''' <summary>
    ''' Kind prefixes of package file names. PartesNombrePaquete strips the first of them that the
    ''' name starts with, ignoring case, and then splits the rest to find the terminal number and
    ''' the date.
    ''' </summary>
    Public Const prefFicheroBaseTerminal As String = "ECAT321-Datos-"
    Public Const prefFicheroBaseTerminalVentas As String = "ETAC321-Ventas-"
    Public Const prefFicheroBaseComercio As String = "EDIST-"
    Public Const FxcPrefix As String = "FXC-"
    Public Const prefFicheroBaseTrasladoMercancias As String = "TRASPTIC-"
    Public Const EcatSyncPrefix As String = "ECATSYNC-"
    Public Const EtacSyncPrefix As String = "ETACSYNC-"
    Public Const EcatConfigSyncPrefix As String = "ECATCONFIGSYNC-"

    Private Shared ReadOnly objZBase As Object
    Private Shared ReadOnly objZPerm As Object
    Private Shared ReadOnly objInterCierrPerm As Object

#End Region

#Region "PROPIEDADES"
    'Nos permite recibir lo que va pasando
    Public Event MessageReported As MessageHandler
    ''' <summary>
    ''' ErrorOccurred carries the error text of a package whose import failed in
    ''' RecepcionarPaquetes. MessageReported carries the messages raised by the package reader,
    ''' which NotificarMensaje forwards.
    ''' </summary>
    Public Event ErrorOccurred As ErrorHandler

    ''' <summary>
    ''' Stored in modoOffline. ImportarDiasOperativa replaces documents already on the platform only
    ''' while this is False and the general parameters ask for it through
    ''' TipoActualizacionDocumentosComu = 0.
    ''' </summary>
    Public WriteOnly Property OfflineMode As Boolean
        Set(ByVal value As Boolean)
            modoOffline = value
        End Set
    End Property

    Private modoOffline As Boolean

    Public WriteOnly Property Logger As CapaUtil.ILog
        Set(ByVal value As CapaUtil.ILog)
            ComunConsola = value
        End Set
    End Property
#End Region

#Region "DELEGADOS"
    Public Delegate Sub MessageHandler(ByVal mensaje As String)
    Public Delegate Sub ErrorHandler(ByVal mensaje As String)
#End Region

#Region "ZIMPORTARPARAVENTA"

    ''' <summary>
    ''' Imports the days' sales of a package. The sales documents go first, through
    ''' ImportarDocumentosVenta. Then, terminal by terminal, the stored cash lines are cleared and
    ''' the cash, cancellation, drawer, table-transfer and report-counter tables are written,
    ''' followed by the sales summary with its pending units and costs resolved against the stored
    ''' rows. Substitute invoices, the marking of cash counts (online packages only) and the
    ''' fiscal-control tables come after all terminals. Returns "" or the first error text.
    ''' </summary>
    Private Function ImportarDiasOperativa(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones) As String

        Dim objList_Tablas_Doc As New List(Of String)
        Dim objList_Tablas_Resumen As New List(Of String)

        Dim TerminalesInvolucrados_ImporteMovs As List(Of Decimal)
        Dim blasystable As String

        Dim zMsgError As String = ""
        Dim vContinuar As Boolean = True

        ' Under this configuration flag, the package's table names and row counts are logged
        ' before anything is written.
        If AppConfig.emg.atdt = True Then
            AnotarTablasPaquete(objDataSetDiasOperativa)
        End If

        Dim vofflineFdv As Boolean
        ' ParametrosPaquete must hold at least one row. Its Offline value decides where the
        ' general parameters come from and, through vvm_Esperar_Recepcion_Flag, whether stock is
        ' recalculated and cash counts are marked after the import.
        vofflineFdv = CType(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0)("Offline"), Boolean)

        Dim dtParamGenerales As New CapaDatos.DsParamGenerales.ParamGeneralesDataTable
        Dim zrParamGenerales As CapaDatos.DsParamGenerales.ParamGeneralesRow =
            Nothing

        ' An offline package uses the parameters already held in AppState. An online one reads
        ' ParamGenerales from the platform and takes the row with code 1, falling back to AppState
        ' when that row is missing.
        If vofflineFdv = True Then
            zrParamGenerales = AppState.GeneralParams
        Else
            NuevoAdaptador().Fill(dtParamGenerales, "*", "ParamGenerales")

            zrParamGenerales = dtParamGenerales.FindByCodigo(1D)

            If zrParamGenerales Is Nothing Then zrParamGenerales = AppState.GeneralParams
        End If

        Dim vvm_Esperar_Recepcion_Flag As Boolean = Not vofflineFdv
        ' Replacing stored documents needs both conditions. For example,
        ' TipoActualizacionDocumentosComu 0 with OfflineMode False gives True, so a document
        ' already on the platform is deleted and written again. A value of 1, or OfflineMode True,
        ' gives False and the stored document is kept.
        Dim vmActualizacionRecepcionDocu As Boolean = (zrParamGenerales.TipoActualizacionDocumentosComu = 0 And Me.modoOffline = False)

        TerminalesInvolucrados_ImporteMovs = ImportarDocumentosVenta(objDataSetDiasOperativa, vContinuar, zMsgError, vmActualizacionRecepcionDocu)
        ' A read error from ImportarDocumentosVenta comes back with vContinuar True and stops the
        ' import here. A write error comes back with vContinuar False: its message is not
        ' returned, the import goes on, and the failed terminal is left out of the per-terminal
        ' steps below.
        If vContinuar = True AndAlso zMsgError.Length > 0 Then Return zMsgError

        Dim zResultadoImportacion As String

        ' The package's date range bounds the database reads below, so only stored rows of those
        ' days are loaded to receive the package rows.
        Dim fechaini As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechaini"))
        Dim fechafin As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechafin"))

        ' The four cash tables are written together for each terminal by GrabarTablas. The three
        ' summary tables are handled separately below because their pending units and costs must
        ' be resolved first.
        objList_Tablas_Doc.Add("Caja_Arqueo")
        objList_Tablas_Doc.Add("Caja_Lineas")
        objList_Tablas_Doc.Add("Caja_SubLineas")
        objList_Tablas_Doc.Add("Caja_LineasArqueo")
        objList_Tablas_Resumen.Add("ResumenVentas_Cabecera")
        objList_Tablas_Resumen.Add("ResumenVentas_Lineas")
        objList_Tablas_Resumen.Add("ResumenVentas_Sublineas")

        Dim vTerminalI As Decimal
        Dim vmitermin As New List(Of Decimal)

        Dim vmttxEstd As String
        Dim vmfiln As CapaDatos.DsDocumentos.Documentos_CabeceraDataTable

        ' The terminals to process are the union, without repeats, of those in the document
        ' headers, cash counts and sales summary headers. For example, headers for terminals 1 and
        ' 2 and cash counts for 2 and 3 give 1, 2 and 3. If ImportarDocumentosVenta failed
        ' terminal 2, only 1 and 3 remain after the removal below.
        If objDataSetDiasOperativa.Tables.Contains("Documentos_Cabecera") = True Then
            Dim mDrDes() As DataRow
            mDrDes = objDataSetDiasOperativa.Tables("Documentos_Cabecera").Select

            For xTerminal As Integer = 0 To mDrDes.Length - 1
                ' CDec needs a Terminal value in each row, because a null Terminal makes the
                ' conversion throw.
                vTerminalI = CDec(mDrDes(xTerminal)("Terminal"))
                If Not vmitermin.Contains(vTerminalI) = True Then vmitermin.Add(vTerminalI)
            Next
        End If

        If objDataSetDiasOperativa.Tables.Contains("Caja_Arqueo") = True Then
            Dim mDrDes() As DataRow
            mDrDes = objDataSetDiasOperativa.Tables("Caja_Arqueo").Select
            For xTerminal As Integer = 0 To mDrDes.Length - 1
                vTerminalI = CDec(mDrDes(xTerminal)("Terminal"))
                If Not vmitermin.Contains(vTerminalI) = True Then vmitermin.Add(vTerminalI)
            Next
        End If

        If objDataSetDiasOperativa.Tables.Contains("ResumenVentas_Cabecera") = True Then
            Dim mDrDes() As DataRow
            mDrDes = objDataSetDiasOperativa.Tables("ResumenVentas_Cabecera").Select
            For xTerminal As Integer = 0 To mDrDes.Length - 1
                vTerminalI = CDec(mDrDes(xTerminal)("Terminal"))
                If Not vmitermin.Contains(vTerminalI) = True Then vmitermin.Add(vTerminalI)
            Next
        End If

        ' Terminals returned by ImportarDocumentosVenta are dropped from the list here, so none of the per-terminal
        ' steps below run for them.
        For Each vItert As Decimal In TerminalesInvolucrados_ImporteMovs
            vmitermin.Remove(vItert)
        Next

        vmttxEstd = "Documentos_Cabecera"
        vmfiln = CType(objDataSetDiasOperativa.Tables(vmttxEstd), CapaDatos.DsDocumentos.Documentos_CabeceraDataTable)

        For Each vTerminal2 As Decimal In vmitermin
            ' BorrarLineasCajaTerminal runs for each terminal before any of that terminal's tables are written.
            BorrarLineasCajaTerminal(objDataSetDiasOperativa, vTerminal2)

            ' The terminal is formatted without decimals for the filters. For terminal 3,
            ' vfiltTrmn is "Terminal = 3" and selects the package rows. vFiltDiariox adds the
            ' Fecha range from zSQL.FechaEntre and selects the stored rows they are merged into.
            Dim vTerminalstx As String = vTerminal2.ToString("0")
            Dim vfiltTrmn As String = String.Format("Terminal = {0}", vTerminalstx)
            Dim vFiltDiariox As String = String.Format("Terminal = {0} AND {1}", vTerminalstx, zSQL.FechaEntre("Fecha", fechaini, fechafin))

            ' 0- Tablas de caja: Caja_Arqueo, Caja_Lineas, Caja_SubLineas, Caja_LineasArqueo
            zResultadoImportacion = GrabarTablas(objDataSetDiasOperativa, objList_Tablas_Doc, vFiltDiariox, vfiltTrmn)
            ' Each write returns at its first error. Tables already written for this terminal and
            ' for earlier terminals stay written.
            If zResultadoImportacion.Length > 0 Then Return zResultadoImportacion

            ' 0b- Anulaciones y Anulaciones Auxiliares
            zResultadoImportacion = GrabarTablas(objDataSetDiasOperativa, New List(Of String) From {"Anulaciones", "Anulaciones_Auxiliares"}, vFiltDiariox, vfiltTrmn)
            If zResultadoImportacion.Length > 0 Then Return zResultadoImportacion

            zResultadoImportacion = GrabarTabla(objDataSetDiasOperativa, "AperturasCajon", vFiltDiariox, vfiltTrmn)
            If zResultadoImportacion.Length > 0 Then Return zResultadoImportacion

            zResultadoImportacion = GrabarTabla(objDataSetDiasOperativa, "HistoricoTraspasosMesas", vFiltDiariox, vfiltTrmn)
            If zResultadoImportacion.Length > 0 Then Return zResultadoImportacion

            zResultadoImportacion = GrabarTabla(objDataSetDiasOperativa, "HistoricoTraspasosMesas", vFiltDiariox, vfiltTrmn)
            If zResultadoImportacion.Length > 0 Then Return zResultadoImportacion

            zResultadoImportacion = GrabarTabla(objDataSetDiasOperativa, "ContadorInformes_Dias", vFiltDiariox, vfiltTrmn)
            If zResultadoImportacion.Length > 0 Then Return zResultadoImportacion

            ComunConsola.AnyadirMensaje(Traduc(6153))
            ' The summary block runs when the package's ResumenVentas_Cabecera has rows for any
            ' terminal. A terminal with no summary rows therefore still goes through it with empty
            ' filtered copies, and its stock recalculation also depends on this check.
            Dim objTable As DataTable = objDataSetDiasOperativa.Tables(objList_Tablas_Resumen(0))
            If Not objTable Is Nothing AndAlso objTable.Rows.Count > 0 Then
                Dim daresumen As CapaUtil.zTableAdapter = NuevoAdaptador()
                Dim dtresumen As New DataTable()
                daresumen.TimeOut = 600
                ' Stored summary headers of this terminal and the package days are read first, so
                ' Merge can match the package rows against them before Update.
                daresumen.Fill(dtresumen, "*", objList_Tablas_Resumen(0), vFiltDiariox)
                If daresumen.ErrorDescripcion.Length > 0 Then Return daresumen.ErrorDescripcion

                Dim dttemp As DataTable = FiltrarFilas(objTable, vfiltTrmn)
                ' With Omitir_Unid_Act_Almacen set, each incoming summary header of the terminal
                ' is written with Actualizado_Todo False.
                If zrParamGenerales.Omitir_Unid_Act_Almacen Then
                    For Each vxt As DataRow In dttemp.Select
                        vxt("Actualizado_Todo") = False
                    Next
                End If

                dtresumen.Merge(dttemp)
                daresumen.Update(dtresumen)
                If daresumen.ErrorDescripcion.Length > 0 Then Return daresumen.ErrorDescripcion
                ' Clearing the filtered copy releases its rows once they have been merged and
                ' saved.
                dttemp.Clear()

                ' i = 1 handles ResumenVentas_Lineas and i = 2 handles ResumenVentas_Sublineas.
                ' For each, the stored rows of the terminal and days are read, each package row is
                ' reconciled with its stored counterpart, and the result is merged and saved.
                For i As Integer = 1 To 2
                    Dim dapreg As CapaUtil.zTableAdapter = NuevoAdaptador()
                    dapreg.TimeOut = 600
                    Dim dtactpreg As DataTable = objDataSetDiasOperativa.Tables(objList_Tablas_Resumen(i)) 'Puede ser NULO, no necesariamente se envían todas las tablas
                    If dtactpreg Is Nothing = False Then
                        Dim dtpreg As New DataTable()
                        dapreg.Fill(dtpreg, "*", objList_Tablas_Resumen(i), vFiltDiariox)
                        If dapreg.ErrorDescripcion.Length > 0 Then Return dapreg.ErrorDescripcion
                        Dim dtactpreg1 As DataTable = FiltrarFilas(dtactpreg, vfiltTrmn)

                        For Each vdrPreg As DataRow In dtactpreg1.Select

                            '####################################################### RESOLVER ALMACEN Y COSTE
                            blasystable = String.Format("Fecha={0}  AND Terminal={1} AND Cod_Articulo={2} AND Linea={3}", zSQL.FechaMem(CDate(vdrPreg(0))), vdrPreg("Terminal").ToString, vdrPreg("Cod_Articulo").ToString, vdrPreg("Linea").ToString)
                            If i = 2 Then blasystable &= String.Format(" AND Sublinea={0}", vdrPreg("Sublinea").ToString)

                            Dim vmCampArtic As String = "Cod_Articulo"

                            ' Sublines look up the article in Cod_Articulo_Sublinea instead of
                            ' Cod_Articulo.
                            If i = 2 Then vmCampArtic = "Cod_Articulo_Sublinea"

                            ' The value StockSummaryBuilder.GetUnitCost returns for the article
                            ' picks the branch. Exactly 1 uses the units as they come. Any other
                            ' value passes them through SplitUnits and MergeUnits together with
                            ' that value.
                            Dim vmtdcafac As Decimal = StockSummaryBuilder.GetUnitCost(vdrPreg(vmCampArtic).ToString)

                            If vmtdcafac = 1 Then
                                ' With Omitir_Unid_Act_Almacen, the pending units start equal to
                                ' the units. A stored counterpart found below overwrites them.
                                If zrParamGenerales.Omitir_Unid_Act_Almacen Then vdrPreg("Uds_Pendientes") = vdrPreg("Uds")

                                Dim ltDatosPrevX1() As DataRow = dtpreg.Select(blasystable)
                                For Each drDatoPrevio1 As DataRow In ltDatosPrevX1
                                    ' Only the change since the last reception stays pending:
                                    ' stored pending plus package units minus stored units. For
                                    ' example, stored Uds 5 and Uds_Pendientes 2 with package Uds
                                    ' 8 give 2 + 8 - 5 = 5. Package Uds 3 would give 0.
                                    vdrPreg("Uds_Pendientes") = CDec(drDatoPrevio1("Uds_Pendientes")) + CDec(vdrPreg("Uds")) - CDec(drDatoPrevio1("Uds"))

                                    ' With nothing pending, the row keeps the warehouse and costs
                                    ' of its stored counterpart. The supplement costs exist only
                                    ' on lines, hence the i = 1 test.
                                    If CDec(vdrPreg("Uds_Pendientes")) = 0 Then
                                        vdrPreg("Almacen") = drDatoPrevio1("Almacen")
                                        vdrPreg("Coste_PMC") = drDatoPrevio1("Coste_PMC")
                                        vdrPreg("Coste_UPC") = drDatoPrevio1("Coste_UPC")

                                        If i = 1 Then
                                            vdrPreg("Coste_PMC_Suplementos") = drDatoPrevio1("Coste_PMC_Suplementos")
                                            vdrPreg("Coste_UPC_Suplementos") = drDatoPrevio1("Coste_UPC_Suplementos")
                                        End If
                                    End If

                                Next
                            Else

                                ' vcantdactrl is what SplitUnits makes of the package row's units
                                ' and pending units. With Omitir_Unid_Act_Almacen, both columns
                                ' are set to it.
                                Dim vcantdactrl As Decimal = StockSummaryBuilder.SplitUnits(CDec(vdrPreg("Uds")), CDec(vdrPreg("Uds_Pendientes")), vmtdcafac)

                                If zrParamGenerales.Omitir_Unid_Act_Almacen Then
                                    vdrPreg("Uds_Pendientes") = vcantdactrl
                                    vdrPreg("Uds") = vcantdactrl
                                End If

                                Dim vnumdactrl As Decimal
                                Dim vnuevadactrl As Decimal
                                Dim ltDatosPrevv() As DataRow = dtpreg.Select(blasystable)

                                For Each drDatoPrevio As DataRow In ltDatosPrevv
                                    vnumdactrl = StockSummaryBuilder.SplitUnits(CDec(drDatoPrevio("Uds")), CDec(drDatoPrevio("Uds_Pendientes")), vmtdcafac)
                                    ' This follows the same rule as the other branch, using split
                                    ' values: stored pending plus the package's split units minus
                                    ' the stored row's split units. For example, stored pending 2,
                                    ' package split 8 and stored split 5 give 5, and MergeUnits
                                    ' then rebuilds Uds from vcantdactrl and that result.
                                    vnuevadactrl = CDec(drDatoPrevio("Uds_Pendientes")) + vcantdactrl - vnumdactrl
                                    vdrPreg("Uds_Pendientes") = vnuevadactrl
                                    vdrPreg("Uds") = StockSummaryBuilder.MergeUnits(vcantdactrl, vnuevadactrl, vmtdcafac)

                                    If CDec(vdrPreg("Uds_Pendientes")) = 0 Then
                                        vdrPreg("Almacen") = drDatoPrevio("Almacen")
                                        vdrPreg("Coste_PMC") = drDatoPrevio("Coste_PMC")
                                        vdrPreg("Coste_UPC") = drDatoPrevio("Coste_UPC")
                                        If i = 1 Then
                                            vdrPreg("Coste_PMC_Suplementos") = drDatoPrevio("Coste_PMC_Suplementos")
                                            vdrPreg("Coste_UPC_Suplementos") = drDatoPrevio("Coste_UPC_Suplementos")
                                        End If
                                    End If
                                Next

                            End If
                        Next

                        ' The reconciled package rows are merged into the stored ones and saved.
                        ' The first save error ends the import.
                        dtpreg.Merge(dtactpreg1)
                        dapreg.Update(dtpreg)
                        If dapreg.ErrorDescripcion.Length > 0 Then Return dapreg.ErrorDescripcion
                        dtactpreg1.Clear() 'Para liberar la memoria del dt al finalizar esta iteración
                    End If
                Next

                ' Stock is recalculated for this terminal alone, passed as both bounds, over the
                ' package dates. This happens only for online packages and when
                ' Act_Stock_Recibir_Comunicaciones is set.
                If vvm_Esperar_Recepcion_Flag AndAlso zrParamGenerales.Act_Stock_Recibir_Comunicaciones Then
                    zResultadoImportacion = StockSummaryBuilder.RecalculateStock2(fechaini, fechafin, vTerminal2, vTerminal2, 1, False)
                    If zResultadoImportacion.Length > 0 Then Return zResultadoImportacion
                End If
            End If
        Next

        'Controles fiscales
        ImportarFacturasSustitutivas(objDataSetDiasOperativa)

        'Ahora que hemos actualizado documento e historico lineas, vamos a actualizar cajon de arqueos
        If vvm_Esperar_Recepcion_Flag = True Then
            ComunConsola.AnyadirMensaje(Traduc(6157))
            If objDataSetDiasOperativa.Tables("Caja_Arqueo") IsNot Nothing Then
                ' New DateTime(1900, 1, 1) as the lower bound lets each cash count of the package
                ' with a later date be marked. The first update error is returned.
                Dim zMensaje As String = MarcarArqueosActualizados(objDataSetDiasOperativa.Tables("Caja_Arqueo"), New DateTime(1900, 1, 1))
                If zMensaje.Length > 0 Then Return zMensaje
            End If
        End If

        ' Reached only when no step above returned an error. It returns nothing, so the outcome of
        ' its writes does not reach the caller.
        ImportarControlFiscal(objDataSetDiasOperativa)

        Return ""    'Se retorna que fue bien

    End Function

#Region "Funciones para comunicaciones"

    ''' <summary>
    ''' Writes the fiscal-control tables of the package: signature results by date range, then the
    ''' tax registry with its chaining, then the tax event registry with its chaining. A package row
    ''' matching a stored row is passed to zDatos.CopiaDataRow with it and dropped from the package
    ''' table, so only the rest are inserted. Each handled table is then removed from the package
    ''' dataset.
    ''' </summary>
    Private Sub ImportarControlFiscal(ByVal objDataSetDiasOperativa As CapaDatos_Comunicaciones.DsPaqueteComunicaciones)
        '###################################################################### Tablas para el control fiscal

        If objDataSetDiasOperativa.Tables("ControlFiscal_ResultadoFirma") Is Nothing = False Then
            ' Sorting by Fecha makes the first and last rows give the date range passed to GrabarTabla,
            ' with an empty terminal filter. For example, rows at 09:00, 12:00 and 10:00 give a
            ' range of 09:00 to 12:00.
            Dim vModusDelete() As DataRow = objDataSetDiasOperativa.Tables("ControlFiscal_ResultadoFirma").Select("", "Fecha ASC")
            If vModusDelete.Length > 0 Then
                Dim dateI As Date = CType(vModusDelete(0), CapaDatosProcesos.DsControlFiscal.ControlFiscal_ResultadoFirmaRow).Fecha
                Dim dateF As Date = CType(vModusDelete(vModusDelete.Length - 1), CapaDatosProcesos.DsControlFiscal.ControlFiscal_ResultadoFirmaRow).Fecha
                ' The empty package filter takes every signature row, and the stored rows of the
                ' same range are read to receive them. The returned text is discarded.
                Call GrabarTabla(objDataSetDiasOperativa, "ControlFiscal_ResultadoFirma", zSQL.FechaEntre("Fecha", dateI, dateF), "")
                objDataSetDiasOperativa.Tables("ControlFiscal_ResultadoFirma").Clear()
            End If

            ' The table is removed whether or not it had rows, so the package no longer carries it
            ' after this step.
            objDataSetDiasOperativa.Tables.Remove("ControlFiscal_ResultadoFirma")
        End If

        If objDataSetDiasOperativa.Tables.Contains("CFCoreTaxRegistry") Then
            Dim vdtRegistro As CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryDataTable =
                CType(objDataSetDiasOperativa.Tables("CFCoreTaxRegistry"), CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryDataTable)
            ' Sorting by GenerationDateTime gives the first and last rows, which bound the stored
            ' rows read for matching.
            Dim vModusDelete() As DataRow = vdtRegistro.Select("", "GenerationDateTime ASC")
            If vModusDelete.Length > 0 Then
                Dim dateI As Date = CType(vModusDelete(0), CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryRow).GenerationDateTime
                Dim dateF As Date = CType(vModusDelete(vModusDelete.Length - 1), CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryRow).GenerationDateTime

                'Cargamos el rango a borrar
                Dim vdacfcore_1 As zTableAdapter = NuevoAdaptador()
                Dim vdtcfcore_1 As New CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryDataTable
                vdacfcore_1.Fill(vdtcfcore_1, "*", "CFCoreTaxRegistry", zSQL.FechaEntre("GenerationDateTime", dateI, dateF))
                Dim vListBorrableCfCore_1 As New List(Of DataRow)
                For Each vrowToBorrar As CapaDatos.DsControlFiscalCore.CFCoreTaxRegistryRow In vdtRegistro.Select
                    ' A stored registry entry matches a package row on InvoiceSeries,
                    ' InvoiceNumber and SellerNIF.
                    Dim vmrowResultcfc As DataRow() =
                        vdtcfcore_1.Select(String.Format("InvoiceSeries= '{0}' And InvoiceNumber = {1} And SellerNIF ='{2}'",
                                                         vrowToBorrar.InvoiceSeries, vrowToBorrar.InvoiceNumber, vrowToBorrar.SellerNIF))

                    If vmrowResultcfc.Length > 0 Then
                        ' CopiaDataRow receives the stored row first and the package row second.
                        ' The package row is then listed for removal, so the matched invoice is
                        ' written through the stored table and not inserted again.
                        vListBorrableCfCore_1.Add(vrowToBorrar) : CapaUtil.zDatos.CopiaDataRow(vmrowResultcfc(0), vrowToBorrar)
                    End If
                Next

                'Recorremos la lista que está fuera de la enumeracion para borrar del original
                For Each vrowInsert As DataRow In vListBorrableCfCore_1
                    ' Rows.Remove takes the row out of the table altogether instead of marking it
                    ' deleted, so the Update below sends nothing for it.
                    vdtRegistro.Rows.Remove(vrowInsert)
                Next

                ' The package table, now holding only unmatched rows, is saved first. The stored
                ' rows read for the range are saved second.
                vdacfcore_1.Update(vdtRegistro)
                vdacfcore_1.Update(vdtcfcore_1)

                objDataSetDiasOperativa.Tables("CFCoreTaxRegistry").Clear()
            End If

            'Limpiamos el registro
            objDataSetDiasOperativa.Tables.Remove("CFCoreTaxRegistry")

            ' Borrar CFCoreChaining provocará que vuelva a generar y si el punto de partida no es el mismo provocaria error. Para evitarlo movemos
            ' Los datos que nos llegan des del instalador hacia la plataforma.
            If objDataSetDiasOperativa.Tables.Contains("CFCoreChaining") Then
                ' Handled only when the package also brought CFCoreTaxRegistry, since this block
                ' sits inside that check. All stored chaining rows are read. A package row that
                ' matches one on SellerNIF and InstallationID is passed to CopiaDataRow with it
                ' and dropped, and the remaining package rows are merged into the stored table and
                ' saved.
                Dim vdtChaining As CapaDatos.DsControlFiscalCore.CFCoreChainingDataTable =
                    CType(objDataSetDiasOperativa.Tables("CFCoreChaining"), CapaDatos.DsControlFiscalCore.CFCoreChainingDataTable)
                If vdtChaining.Select.Length > 0 Then
                    Dim vdstemp As New CapaDatos.DsControlFiscalCore.CFCoreChainingDataTable
                    Dim vdatempt As zTableAdapter = NuevoAdaptador()
                    vdatempt.Fill(vdstemp, "*", "CFCoreChaining")
                    Dim vInventarioInsert As New List(Of DataRow)
                    For Each vrowt As CapaDatos.DsControlFiscalCore.CFCoreChainingRow In vdtChaining.Select
                        Dim lrwx() As DataRow = vdstemp.Select(String.Format("SellerNIF ='{0}' AND InstallationID = '{1}'",
                                                                             vrowt.SellerNIF, vrowt.InstallationID))
                        If lrwx.Length > 0 Then
                            zDatos.CopiaDataRow(lrwx(0), vrowt)
                            vInventarioInsert.Add(vrowt)
                        End If
                    Next

                    For Each vrowInsert As DataRow In vInventarioInsert
                        vdtChaining.Rows.Remove(vrowInsert)
                    Next

                    vdstemp.Merge(vdtChaining)
                    vdatempt.Update(vdstemp)
                    ' The chaining table is removed from the package only when it had rows.
                    objDataSetDiasOperativa.Tables.Remove("CFCoreChaining")
                End If
            End If
        End If

        If objDataSetDiasOperativa.Tables.Contains("CFCoreTaxEventRegistry") Then
            Dim vdtEventos As CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryDataTable =
                CType(objDataSetDiasOperativa.Tables("CFCoreTaxEventRegistry"), CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryDataTable)
            ' As for the tax registry, the first and last GenerationDateTime bound the stored
            ' events read for matching.
            Dim vModusDelete() As DataRow = vdtEventos.Select("", "GenerationDateTime ASC")
            If vModusDelete.Length > 0 Then
                Dim dateI As Date = CType(vModusDelete(0), CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryRow).GenerationDateTime
                Dim dateF As Date = CType(vModusDelete(vModusDelete.Length - 1), CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryRow).GenerationDateTime

                'Cargamos el rango a borrar
                Dim vdacfcore_1 As zTableAdapter = NuevoAdaptador()
                Dim vdtcfcore_1 As New CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryDataTable
                vdacfcore_1.Fill(vdtcfcore_1, "*", "CFCoreTaxEventRegistry", zSQL.FechaEntre("GenerationDateTime", dateI, dateF))
                Dim vListBorrableCfCore_1 As New List(Of DataRow)
                For Each vrowToBorrar As CapaDatos.DsControlFiscalCore.CFCoreTaxEventRegistryRow In vdtEventos.Select
                    ' Stored events are matched by SyncID, built as InstallationID, '#', ID. For
                    ' example, InstallationID 4 and ID 17 give '4#17'.
                    Dim vmrowResultcfc As DataRow() =
                        vdtcfcore_1.Select(String.Format("SyncID = '{0}#{1}'", vrowToBorrar.InstallationID, vrowToBorrar.ID))

                    ' Every package event gets its SyncID here, matched or not, so the ones
                    ' inserted below carry it too.
                    vrowToBorrar.SyncID = String.Format("{0}#{1}", vrowToBorrar.InstallationID, vrowToBorrar.ID)
                    If vmrowResultcfc.Length > 0 Then
                        CapaUtil.zDatos.CopiaDataRow(vmrowResultcfc(0), vrowToBorrar) : vListBorrableCfCore_1.Add(vrowToBorrar)
                    End If
                Next

                'Recorremos la lista que está fuera de la enumeracion para borrar del original
                For Each vrowInsert As DataRow In vListBorrableCfCore_1
                    vdtEventos.Rows.Remove(vrowInsert)
                Next

                ' Here the stored events are saved before the package table, the reverse of the
                ' registry order above.
                vdacfcore_1.Update(vdtcfcore_1)
                vdacfcore_1.Update(vdtEventos)
                objDataSetDiasOperativa.Tables("CFCoreTaxEventRegistry").Clear()
            End If

            'Limpiamos el registro
            objDataSetDiasOperativa.Tables.Remove("CFCoreTaxEventRegistry")

            ' Nested inside the event registry check and handled like CFCoreChaining. Stored rows
            ' matched on SellerNIF and InstallationID are passed to CopiaDataRow with the package
            ' row, which is dropped, and the rest are merged and saved.
            If objDataSetDiasOperativa.Tables.Contains("CFCoreChainingTaxEvent") Then
                Dim vdtChainingEvent As CapaDatos.DsControlFiscalCore.CFCoreChainingTaxEventDataTable =
                    CType(objDataSetDiasOperativa.Tables("CFCoreChainingTaxEvent"), CapaDatos.DsControlFiscalCore.CFCoreChainingTaxEventDataTable)
                If vdtChainingEvent.Select.Length > 0 Then
                    Dim vdstemp As New CapaDatos.DsControlFiscalCore.CFCoreChainingTaxEventDataTable
                    Dim vdatempt As zTableAdapter = NuevoAdaptador()
                    vdatempt.Fill(vdstemp, "*", "CFCoreChainingTaxEvent")
                    Dim vInventarioInsert As New List(Of DataRow)
                    For Each vrowt As CapaDatos.DsControlFiscalCore.CFCoreChainingTaxEventRow In vdtChainingEvent.Select
                        Dim lrwx() As DataRow = vdstemp.Select(String.Format("SellerNIF ='{0}' AND InstallationID = '{1}'",
                                                                             vrowt.SellerNIF, vrowt.InstallationID))
                        If lrwx.Length > 0 Then
                            zDatos.CopiaDataRow(lrwx(0), vrowt)
                            vInventarioInsert.Add(vrowt)
                        End If
                    Next

                    For Each vrowInsert As DataRow In vInventarioInsert
                        vdtChainingEvent.Rows.Remove(vrowInsert)
                    Next

                    vdstemp.Merge(vdtChainingEvent)
                    vdatempt.Update(vdstemp)
                    objDataSetDiasOperativa.Tables.Remove("CFCoreChainingTaxEvent")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the purchase delivery notes and purchase invoices of the package. For notes and
    ''' invoices already on the platform, the stored child rows that the package brings again are
    ''' removed first. Headers, lines and sublines are then merged into the stored tables and saved,
    ''' and the stock of the received note lines is posted. Returns "" or the first error.
    ''' </summary>
    Private Function ImportarAlbaranesFacturas(ByRef objDataSetDiasOperativa As CapaDatos_Comunicaciones.DsPaqueteComunicaciones) As String

        Dim fechaini As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechaini"))
        Dim fechafin As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechafin"))

        ' For notes, index 0 is the header, 1 the lines, 2 the sublines and 3 the TyC sublines.
        ' For invoices, 0 is the header, 1 the lines and 2 the due dates (Vtos). VB bounds are
        ' inclusive, so (3) holds four entries.
        Dim adaptersAlbaPV(3) As CapaUtil.zTableAdapter
        Dim adaptersFacPV(2) As CapaUtil.zTableAdapter

        Dim vdsAlbaPV(3) As DataTable
        Dim vdsFacPV(2) As DataTable

        Dim numalba As String
        Dim serie As String

        Dim dsRell(3) As DataTable
        Dim dsRellFac(2) As DataTable

        'Recepcionamos Albaranes Cabecera.

        If objDataSetDiasOperativa.Tables("AlbaranesC_Cabecera") IsNot Nothing Then
            ComunConsola.AnyadirMensaje(Traduc(6223))
            vdsAlbaPV(0) = New DataTable
            adaptersAlbaPV(0) = NuevoAdaptador()

            dsRell(0) = objDataSetDiasOperativa.Tables("AlbaranesC_Cabecera")
            dsRell(1) = objDataSetDiasOperativa.Tables("AlbaranesC_Lineas")
            dsRell(2) = objDataSetDiasOperativa.Tables("AlbaranesC_Sublineas")
            dsRell(3) = objDataSetDiasOperativa.Tables("AlbaranesC_Sublineas_TyC")

            ' All stored note headers are read with no filter. They are used to test which notes
            ' exist and then to receive the package headers through Merge.
            adaptersAlbaPV(0).Fill(vdsAlbaPV(0), "*", "AlbaranesC_Cabecera")
            If adaptersAlbaPV(0).ErrorDescripcion.Length > 0 Then Return adaptersAlbaPV(0).ErrorDescripcion

            ' Column 0 is read as the series and column 1 as the number. BorrarAlbaranCompraExistente is called only for
            ' notes already stored on the platform.
            For Each oRow As DataRow In dsRell(0).Select

                serie = oRow.Item(0).ToString
                numalba = oRow.Item(1).ToString

                'Ya existe grabado en Plataforma
                If vdsAlbaPV(0).Select(String.Format("Serie_Albaran='{0}' AND Codigo={1}", serie, numalba)).Length > 0 Then

                    BorrarAlbaranCompraExistente(serie, numalba, dsRell(0), dsRell(1), dsRell(2), dsRell(3))

                End If

            Next
        End If

        If objDataSetDiasOperativa.Tables("FacturasC_Cabecera") IsNot Nothing Then
            ComunConsola.AnyadirMensaje(Traduc(7399))
            vdsFacPV(0) = New DataTable
            adaptersFacPV(0) = NuevoAdaptador()

            dsRellFac(0) = objDataSetDiasOperativa.Tables("FacturasC_Cabecera")
            dsRellFac(1) = objDataSetDiasOperativa.Tables("FacturasC_Lineas")
            dsRellFac(2) = objDataSetDiasOperativa.Tables("FacturasC_Vtos")

            adaptersFacPV(0).Fill(vdsFacPV(0), "*", "FacturasC_Cabecera")
            If adaptersFacPV(0).ErrorDescripcion.Length > 0 Then Return adaptersFacPV(0).ErrorDescripcion

            ' Invoices follow the same rule, with Serie and N_FRA as the stored key, taken from
            ' columns 0 and 1 of the package header.
            For Each oRow As DataRow In dsRellFac(0).Select

                serie = CStr(oRow.Item(0))
                numalba = CStr(oRow.Item(1))

                'Ya existe grabado en Plataforma
                If vdsFacPV(0).Select("Serie='" & serie & "' AND N_FRA=" & numalba).Length > 0 Then

                    ' The note tables are passed along so that package notes billed on this
                    ' invoice lose their stored child rows too.
                    BorrarFacturaCompraExistente(serie, numalba, dsRellFac(0), dsRellFac(1), dsRellFac(2), dsRell(0), dsRell(1), dsRell(2), dsRell(3))

                End If

            Next
        End If

        ' These stored tables are read in full whether or not the package brought notes. A read
        ' error here therefore ends the import even for a package without any.
        vdsAlbaPV(1) = New DataTable
        adaptersAlbaPV(1) = NuevoAdaptador()
        adaptersAlbaPV(1).Fill(vdsAlbaPV(1), "*", "AlbaranesC_Lineas")
        If adaptersAlbaPV(1).ErrorDescripcion.Length > 0 Then Return adaptersAlbaPV(1).ErrorDescripcion

        vdsAlbaPV(2) = New DataTable
        adaptersAlbaPV(2) = NuevoAdaptador()
        adaptersAlbaPV(2).Fill(vdsAlbaPV(2), "*", "AlbaranesC_Sublineas")
        If adaptersAlbaPV(2).ErrorDescripcion.Length > 0 Then Return adaptersAlbaPV(2).ErrorDescripcion

        vdsAlbaPV(3) = New DataTable
        adaptersAlbaPV(3) = NuevoAdaptador()
        adaptersAlbaPV(3).Fill(vdsAlbaPV(3), "*", "AlbaranesC_Sublineas_TyC")
        If adaptersAlbaPV(3).ErrorDescripcion.Length > 0 Then Return adaptersAlbaPV(3).ErrorDescripcion

        Dim zMensaje As String

        'Actualizamos ALBARANES
        If dsRell(0) Is Nothing = False Then
            ' Each child table is written only if its parent table was in the package. The TyC
            ' table also needs the package feature, and ActualizarStockAlbaranesCompra runs only when lines were present.
            vdsAlbaPV(0).Merge(dsRell(0))
            adaptersAlbaPV(0).Update(vdsAlbaPV(0))
            If adaptersAlbaPV(0).ErrorDescripcion.Length > 0 Then Return adaptersAlbaPV(0).ErrorDescripcion
            ' Lines are saved only after the header succeeded, and sublines only after the lines.
            If dsRell(1) Is Nothing = False Then
                vdsAlbaPV(1).Merge(dsRell(1))
                adaptersAlbaPV(1).Update(vdsAlbaPV(1))
                If adaptersAlbaPV(1).ErrorDescripcion.Length > 0 Then Return adaptersAlbaPV(1).ErrorDescripcion
                If dsRell(2) Is Nothing = False Then
                    vdsAlbaPV(2).Merge(dsRell(2))
                    adaptersAlbaPV(2).Update(vdsAlbaPV(2))
                    If adaptersAlbaPV(2).ErrorDescripcion.Length > 0 Then Return adaptersAlbaPV(2).ErrorDescripcion
                End If
                ' The TyC sublines of notes are written only when the package feature is enabled.
                If AppConfiguration.IsPackageFeatureEnabled() = True Then
                    If dsRell(3) Is Nothing = False Then
                        vdsAlbaPV(3).Merge(dsRell(3))
                        adaptersAlbaPV(3).Update(vdsAlbaPV(3))
                        If adaptersAlbaPV(3).ErrorDescripcion.Length > 0 Then Return adaptersAlbaPV(3).ErrorDescripcion
                    End If
                End If

                'Es lo que antes se llamaba actualizo_rapido'
                zMensaje = ActualizarStockAlbaranesCompra(fechaini, fechafin, dsRell(1))
                ' A stock posting error stops the import after the notes have already been saved.
                If zMensaje.Length > 0 Then Return zMensaje

            End If
        End If

        ' Invoice lines and due dates are read in full, like the note child tables, before the
        ' invoice headers are saved.
        vdsFacPV(1) = New DataTable
        adaptersFacPV(1) = NuevoAdaptador()
        adaptersFacPV(1).Fill(vdsFacPV(1), "*", "FacturasC_Lineas")
        If adaptersFacPV(1).ErrorDescripcion.Length > 0 Then Return adaptersFacPV(1).ErrorDescripcion

        vdsFacPV(2) = New DataTable
        adaptersFacPV(2) = NuevoAdaptador()
        adaptersFacPV(2).Fill(vdsFacPV(2), "*", "FacturasC_Vtos")
        If adaptersFacPV(2).ErrorDescripcion.Length > 0 Then Return adaptersFacPV(2).ErrorDescripcion

        'Actualizamos FACTURAS
        If dsRellFac(0) Is Nothing = False Then
            vdsFacPV(0).Merge(dsRellFac(0))
            adaptersFacPV(0).Update(vdsFacPV(0))
            If adaptersFacPV(0).ErrorDescripcion.Length > 0 Then Return adaptersFacPV(0).ErrorDescripcion
            ' Invoice lines are saved only when the header saved, and due dates only when the
            ' lines did.
            If dsRellFac(1) Is Nothing = False Then
                vdsFacPV(1).Merge(dsRellFac(1))
                adaptersFacPV(1).Update(vdsFacPV(1))
                If adaptersFacPV(1).ErrorDescripcion.Length > 0 Then Return adaptersFacPV(1).ErrorDescripcion
                If dsRellFac(2) Is Nothing = False Then
                    vdsFacPV(2).Merge(dsRellFac(2))
                    adaptersFacPV(2).Update(vdsFacPV(2))
                    If adaptersFacPV(2).ErrorDescripcion.Length > 0 Then Return adaptersFacPV(2).ErrorDescripcion
                End If
            End If
        End If

        Return ""

    End Function

    ''' <summary>
    ''' Writes the stock adjustments of the package. A header with the same date as a stored one is
    ''' dropped from the package, and that date's package lines and sublines are renumbered after
    ''' the stored ones so they join the stored adjustment without key clashes. Header, lines,
    ''' sublines and, with the package feature, TyC rows are then merged and saved, and the sublines
    ''' are posted as stock adjustments.
    ''' </summary>
    Private Function ImportarRegularizaciones(ByRef objDataSetDiasOperativa As CapaDatos_Comunicaciones.DsPaqueteComunicaciones) As String

        ' vmntablas 3 gives arrays of four entries: header, lines, sublines and TyC.
        Dim vmntablas As Integer = 3
        Dim adaptersAPV(vmntablas) As CapaUtil.zTableAdapter
        Dim vdsAPV(vmntablas) As DataTable
        Dim dsRell(vmntablas) As DataTable
        Dim vmmaxnumLinia As Integer = 0
        Dim vmmaxnumSblnea As Integer
        Dim vmmaxnumTyC As Integer
        Dim vmmaxnumeroFirmTyC As Integer
        Dim vmCLinenum As Integer
        Dim vmCSublnum As Integer
        Dim fechaini As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechaini"))
        Dim fechafin As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechafin"))
        Dim vmselectdate As Date

        Dim vmsolret As String

        ' Constraints are switched off so key columns can be renumbered without tripping them
        ' midway. They are switched on again after renumbering, and a ConstraintException then
        ' returns the translated error.
        objDataSetDiasOperativa.EnforceConstraints = False

        ' A table lookup by name ignores case when only one table matches, so this check and the
        ' lookup below reach the same table.
        If objDataSetDiasOperativa.Tables("Regularizaciones_cabecera") IsNot Nothing Then
            ComunConsola.AnyadirMensaje(Traduc(6229))

            'DataTables Destino
            vdsAPV(0) = New DataTable
            adaptersAPV(0) = NuevoAdaptador()
            dsRell(0) = objDataSetDiasOperativa.Tables("Regularizaciones_Cabecera")
            adaptersAPV(0).Fill(vdsAPV(0), "*", "Regularizaciones_Cabecera")
            If adaptersAPV(0).ErrorDescripcion.Length > 0 Then Return adaptersAPV(0).ErrorDescripcion

            dsRell(1) = objDataSetDiasOperativa.Tables("Regularizaciones_Lineas")
            vdsAPV(1) = New DataTable
            adaptersAPV(1) = NuevoAdaptador()
            adaptersAPV(1).Fill(vdsAPV(1), "*", "Regularizaciones_Lineas")
            If adaptersAPV(1).ErrorDescripcion.Length > 0 Then Return adaptersAPV(1).ErrorDescripcion

            dsRell(2) = objDataSetDiasOperativa.Tables("Regularizaciones_Sublineas")
            vdsAPV(2) = New DataTable
            adaptersAPV(2) = NuevoAdaptador()
            adaptersAPV(2).Fill(vdsAPV(2), "*", "Regularizaciones_Sublineas")
            If adaptersAPV(2).ErrorDescripcion.Length > 0 Then Return adaptersAPV(2).ErrorDescripcion

            dsRell(3) = objDataSetDiasOperativa.Tables("Regularizaciones_Sublineas_TyC")
            vdsAPV(3) = New DataTable
            adaptersAPV(3) = NuevoAdaptador()
            adaptersAPV(3).Fill(vdsAPV(3), "*", "Regularizaciones_Sublineas_TyC")
            If adaptersAPV(3).ErrorDescripcion.Length > 0 Then Return adaptersAPV(3).ErrorDescripcion

            Dim linea As DataRow
            For Each linea In dsRell(0).Select

                ' Column 0 of the header is its date, the key by which stored adjustments are
                ' matched.
                vmselectdate = CDate(linea.Item(0))

                'Ya existe grabado en Plataforma: no grabamos la cabecera del paquete y renumeramos sus lineas.
                If vdsAPV(0).Select("Fecha=" & zSQL.FechaMem(vmselectdate)).Length > 0 Then
                    dsRell(0).Rows.Remove(linea)
                    'Hay que saber el número más grande
                    For Each vdrTitnLineas As DataRow In vdsAPV(1).Select("Fecha=" & zSQL.FechaMem(vmselectdate))
                        ' For example, stored lines of that date numbered 1 to 3 leave
                        ' vmmaxnumLinia at 3. The package lines of the date then become 4, 5 and
                        ' so on, in table order.
                        vmCLinenum = CInt(vdrTitnLineas.Item("Linea"))
                        If vmCLinenum > vmmaxnumLinia Then vmmaxnumLinia = vmCLinenum
                    Next
                    For i2 As Integer = 0 To dsRell(1).Rows.Count - 1
                        If CDate(dsRell(1).Rows(i2).Item("Fecha")) = vmselectdate Then
                            vmmaxnumLinia += 1
                            If vdsAPV(2).Select("Fecha=" & zSQL.FechaMem(vmselectdate)).Length > 0 Then
                                For Each vdrTitnSubls As DataRow In vdsAPV(2).Select("Fecha=" & zSQL.FechaMem(vmselectdate))
                                    ' Sublines continue after the highest stored Sublinea of the
                                    ' date. With stored sublines up to 6, the first moved package
                                    ' subline becomes 7, and each one takes its line's new number.
                                    vmCSublnum = CInt(vdrTitnSubls.Item("Sublinea"))
                                    If vmCSublnum > vmmaxnumSblnea Then vmmaxnumSblnea = vmCSublnum
                                Next

                                ' The select uses the line's old Linea, which is still in place
                                ' because the line itself is renumbered only at the end of this
                                ' step.
                                For Each sublinea As DataRow In dsRell(2).Select("Fecha=" & zSQL.FechaMem(vmselectdate) & " AND Linea=" & CStr(dsRell(1).Rows(i2).Item("Linea")))
                                    vmmaxnumSblnea += 1
                                    sublinea.Item("Linea") = vmmaxnumLinia
                                    sublinea.Item("Sublinea") = vmmaxnumSblnea
                                Next
                                If AppConfiguration.IsPackageFeatureEnabled() = True Then
                                    ' With the package feature, the TyC rows of the line are
                                    ' renumbered after the highest stored TyC Linea of the date.
                                    For Each vdrTr As DataRow In vdsAPV(3).Select("Fecha=" & zSQL.FechaMem(vmselectdate))
                                        vmmaxnumeroFirmTyC = CInt(vdrTr.Item("Linea"))
                                        If vmmaxnumeroFirmTyC > vmmaxnumTyC Then vmmaxnumTyC = vmmaxnumeroFirmTyC
                                    Next

                                    For Each vdrTirg As DataRow In dsRell(3).Select("Fecha=" & zSQL.FechaMem(vmselectdate) & " AND Linea=" & CStr(dsRell(1).Rows(i2).Item("Linea")))
                                        vmmaxnumTyC += 1
                                        vdrTirg.Item("Linea") = vmmaxnumTyC
                                    Next
                                End If
                            End If
                            ' Must stay after the subline and TyC selects, which look rows up by
                            ' the old number.
                            dsRell(1).Rows(i2).Item("Linea") = vmmaxnumLinia

                        End If
                    Next i2
                End If
            Next

            Try
                ' Re-enabling constraints checks the renumbered rows. A clash returns the message
                ' before any adjustment table is written.
                objDataSetDiasOperativa.EnforceConstraints = True
            Catch vcnst As ConstraintException
                Return Traduc(6237)
            End Try

            ' Header, lines and sublines are merged and saved in that order, each stopping at its
            ' first error.
            vdsAPV(0).Merge(dsRell(0))
            adaptersAPV(0).Update(vdsAPV(0))
            If adaptersAPV(0).ErrorDescripcion.Length > 0 Then Return adaptersAPV(0).ErrorDescripcion

            vdsAPV(1).Merge(dsRell(1))
            adaptersAPV(1).Update(vdsAPV(1))
            If adaptersAPV(1).ErrorDescripcion.Length > 0 Then Return adaptersAPV(1).ErrorDescripcion

            vdsAPV(2).Merge(dsRell(2))
            adaptersAPV(2).Update(vdsAPV(2))
            If adaptersAPV(2).ErrorDescripcion.Length > 0 Then Return adaptersAPV(2).ErrorDescripcion

            If AppConfiguration.IsPackageFeatureEnabled() = True Then
                vdsAPV(3).Merge(dsRell(3))
                adaptersAPV(3).Update(vdsAPV(3))
                If adaptersAPV(3).ErrorDescripcion.Length > 0 Then Return adaptersAPV(3).ErrorDescripcion
            End If

            'Es lo que antes se llamaba actualizo_rapido'
            vmsolret = ActualizarStockRegularizaciones(fechaini, fechafin, dsRell(2))
            ' ActualizarStockRegularizaciones receives the sublines table, whereas for transfers ActualizarStockTraspasos receives the lines
            ' table.
            If vmsolret.Length > 0 Then Return vmsolret

        End If
        Return ""

    End Function

    ''' <summary>
    ''' Writes the warehouse transfers of the package with the same date matching and renumbering as
    ''' ImportarRegularizaciones. Here the TyC table is read only when the package feature is
    ''' enabled. After the header and lines are saved, the lines are posted as transfers between
    ''' warehouses.
    ''' </summary>
    Private Function ImportarTraspasos(ByRef objDataSetDiasOperativa As CapaDatos_Comunicaciones.DsPaqueteComunicaciones) As String

        Dim vmntablas As Integer = 3
        Dim adaptersAPV(vmntablas) As CapaUtil.zTableAdapter
        Dim vdsAPV(vmntablas) As DataTable
        Dim dsRell(vmntablas) As DataTable
        Dim vmmaxnumLinia As Integer = 0
        Dim vmmaxnumSblnea As Integer
        Dim vmmaxnumTyC As Integer
        Dim vmmaxnumeroFirmTyC As Integer
        Dim vmCLinenum As Integer
        Dim vmCSublnum As Integer
        Dim fechaini As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechaini"))
        Dim fechafin As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechafin"))
        Dim vmselectdate As Date

        Dim vmsolret As String

        objDataSetDiasOperativa.EnforceConstraints = False

        If objDataSetDiasOperativa.Tables("TraspasoAlmacenes_Cabecera") IsNot Nothing Then
            ComunConsola.AnyadirMensaje(Traduc(6244))
            vdsAPV(0) = New DataTable
            adaptersAPV(0) = NuevoAdaptador()
            dsRell(0) = objDataSetDiasOperativa.Tables("TraspasoAlmacenes_Cabecera")

            adaptersAPV(0).Fill(vdsAPV(0), "*", "TraspasoAlmacenes_Cabecera")
            If adaptersAPV(0).ErrorDescripcion.Length > 0 Then Return adaptersAPV(0).ErrorDescripcion

            dsRell(1) = objDataSetDiasOperativa.Tables("TraspasoAlmacenes_Lineas")
            vdsAPV(1) = New DataTable
            adaptersAPV(1) = NuevoAdaptador()
            adaptersAPV(1).Fill(vdsAPV(1), "*", "TraspasoAlmacenes_Lineas")
            If adaptersAPV(1).ErrorDescripcion.Length > 0 Then Return adaptersAPV(1).ErrorDescripcion

            dsRell(2) = objDataSetDiasOperativa.Tables("TraspasoAlmacenes_Sublineas")
            vdsAPV(2) = New DataTable
            adaptersAPV(2) = NuevoAdaptador()
            adaptersAPV(2).Fill(vdsAPV(2), "*", "TraspasoAlmacenes_Sublineas")
            If adaptersAPV(2).ErrorDescripcion.Length > 0 Then Return adaptersAPV(2).ErrorDescripcion

            ' Without the feature, dsRell(3) and vdsAPV(3) stay Nothing. The renumbering below
            ' reaches them only under the same check.
            If AppConfiguration.IsPackageFeatureEnabled() = True Then
                dsRell(3) = objDataSetDiasOperativa.Tables("TraspasoAlmacenes_Sublineas_TyC")
                vdsAPV(3) = New DataTable
                adaptersAPV(3) = NuevoAdaptador()
                adaptersAPV(3).Fill(vdsAPV(3), "*", "TraspasoAlmacenes_Sublineas_TyC")
                If adaptersAPV(3).ErrorDescripcion.Length > 0 Then Return adaptersAPV(3).ErrorDescripcion
            End If

            Dim linea As DataRow
            For Each linea In dsRell(0).Select

                vmselectdate = CDate(linea.Item(0))

                'Ya existe grabado en Plataforma: no grabamos la cabecera del paquete y renumeramos sus lineas.
                If vdsAPV(0).Select("Fecha=" & zSQL.FechaMem(vmselectdate)).Length > 0 Then
                    dsRell(0).Rows.Remove(linea)
                    'Hay que saber el número más grande
                    For Each vdrTitnLineas As DataRow In vdsAPV(1).Select("Fecha=" & zSQL.FechaMem(vmselectdate))
                        vmCLinenum = CInt(vdrTitnLineas.Item("Linea"))
                        If vmCLinenum > vmmaxnumLinia Then vmmaxnumLinia = vmCLinenum
                    Next
                    For i2 As Integer = 0 To dsRell(1).Rows.Count - 1
                        If CDate(dsRell(1).Rows(i2).Item("Fecha")) = vmselectdate Then
                            vmmaxnumLinia += 1
                            If vdsAPV(2).Select("Fecha=" & zSQL.FechaMem(vmselectdate)).Length > 0 Then
                                For Each vdrTitnSubls As DataRow In vdsAPV(2).Select("Fecha=" & zSQL.FechaMem(vmselectdate))
                                    vmCSublnum = CInt(vdrTitnSubls.Item("Sublinea"))
                                    If vmCSublnum > vmmaxnumSblnea Then vmmaxnumSblnea = vmCSublnum
                                Next

                                For Each sublinea As DataRow In dsRell(2).Select("Fecha=" & zSQL.FechaMem(vmselectdate) & " AND Linea=" & CStr(dsRell(1).Rows(i2).Item("Linea")))
                                    vmmaxnumSblnea += 1
                                    sublinea.Item("Linea") = vmmaxnumLinia
                                    sublinea.Item("Sublinea") = vmmaxnumSblnea
                                Next

                                If AppConfiguration.IsPackageFeatureEnabled() = True Then
                                    For Each vdrTr As DataRow In vdsAPV(3).Select("Fecha=" & zSQL.FechaMem(vmselectdate))
                                        vmmaxnumeroFirmTyC = CInt(vdrTr.Item("Linea"))
                                        If vmmaxnumeroFirmTyC > vmmaxnumTyC Then vmmaxnumTyC = vmmaxnumeroFirmTyC
                                    Next

                                    For Each vdrTirg As DataRow In dsRell(3).Select("Fecha=" & zSQL.FechaMem(vmselectdate) & " AND Linea=" & CStr(dsRell(1).Rows(i2).Item("Linea")))
                                        vmmaxnumTyC += 1
                                        vdrTirg.Item("Linea") = vmmaxnumTyC
                                    Next
                                End If
                            End If
                            dsRell(1).Rows(i2).Item("Linea") = vmmaxnumLinia

                        End If
                    Next i2
                End If

            Next

            Try
                objDataSetDiasOperativa.EnforceConstraints = True
            Catch vcnst As ConstraintException
                Return Traduc(6237)
            End Try

            ' Only the header and lines tables are written here, before ActualizarStockTraspasos runs.
            vdsAPV(0).Merge(dsRell(0))
            adaptersAPV(0).Update(vdsAPV(0))
            If adaptersAPV(0).ErrorDescripcion.Length > 0 Then Return adaptersAPV(0).ErrorDescripcion

            vdsAPV(1).Merge(dsRell(1))
            adaptersAPV(1).Update(vdsAPV(1))
            If adaptersAPV(1).ErrorDescripcion.Length > 0 Then Return adaptersAPV(1).ErrorDescripcion

            'Es lo que antes se llamaba actualizo_rapido'
            vmsolret = ActualizarStockTraspasos(fechaini, fechafin, dsRell(1))
            If vmsolret.Length > 0 Then Return vmsolret

        End If

        Return ""

    End Function

    ''' <summary>
    ''' Decides whether a received sales note is rejected and logs each reason through EventLogger.
    ''' A note is rejected when it is already stored, when its customer code is non-zero but has no
    ''' name, when a missing payment form, representative or carrier cannot be created, when its
    ''' warehouse does not exist, or when any of its five VAT bands fails EsIvaValido. Code 0 in the
    ''' customer, payment form, representative, carrier or warehouse skips that check.
    ''' </summary>
    Private Function AlbaranConErrores(ByVal objLinea As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow, objFinComunConsola As String) As Boolean

        'Devuelve true si el albaran tiene errores.

        Dim Mensaje As String
        Dim vcderivaRepo As String
        Dim objLog As New EventLogger

        ' ExisteAlbaranVenta queries the platform by series and number. Each log message here
        ' starts with the series and number separated by '|'.
        If Me.ExisteAlbaranVenta(objLinea) Then

            Mensaje = String.Format("{0}|{1}|Error ixverenndo albarán. Serie: {0} Numero: {1}. Albarán {1} ya existente.Se descartará", objLinea.Serie, objLinea.Num_Albaran)
            objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
            Return True

        ElseIf CustomerMaintenance.NombreCliente(objLinea.Codigo_Cliente, False, False).Length = 0 AndAlso objLinea.Codigo_Cliente <> 0 Then

            Mensaje = String.Format("{0}|{1}|Error ixverenndo albaran. Serie: {0} Numero: {1}. Cliente {2} inexistente", objLinea.Serie, objLinea.Num_Albaran, objLinea.Codigo_Cliente)
            objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
            Return True

        Else

            ' A missing payment form, representative or carrier is logged and passed to CrearFormaPago, CrearRepresentante
            ' or CrearAgenciaTransporte. An empty reply lets checking continue, while any text rejects the note.
            If PaymentFormNames.FindPaymentMethod(objLinea.Forma_Pago).Length = 0 AndAlso objLinea.Forma_Pago <> 0 Then
                ' The creation is attempted before the log line that announces it, and its reply
                ' decides the outcome.
                vcderivaRepo = CrearFormaPago(objLinea.Forma_Pago)
                Mensaje = String.Format("{0}|{1}|Forma de Pago inexistente. Serie: {0} Numero: {1}. Forma de Pago {2} inexistente. Se creará.",
                                        objLinea.Serie,
                                        objLinea.Num_Albaran,
                                        objLinea.Forma_Pago)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                If vcderivaRepo.Length > 0 Then
                    Mensaje = String.Format("{0}|{1}|Imposible crear forma de pago. Serie: {0} Numero: {1}. Forma de Pago {2} inexistente.{3}", objLinea.Serie, objLinea.Num_Albaran, objLinea.Forma_Pago, vcderivaRepo)
                    objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                    Return True
                End If
            End If

            ' A non-zero representative code that CommissionCalculator.FindRepresentative does not
            ' know is created the same way.
            If CommissionCalculator.FindRepresentative(objLinea.Representante).Length = 0 AndAlso objLinea.Representante <> 0 Then
                vcderivaRepo = CrearRepresentante(objLinea.Representante)
                Mensaje = String.Format("{0}|{1}|Representante inexistente. Serie: {0} Numero: {1}. Representante {2} inexistente. Se creará.",
                                        objLinea.Serie,
                                        objLinea.Num_Albaran,
                                        objLinea.Representante)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                If vcderivaRepo.Length > 0 Then
                    Mensaje = String.Format("{0}|{1}|Representante inexistente. Serie: {0} Numero: {1}. Representante {2} inexistente.",
                                            objLinea.Serie,
                                            objLinea.Num_Albaran,
                                            objLinea.Representante)
                    objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                    Return True
                End If
            End If

            ' Carriers are checked with Carrier.CarrierExists and created with
            ' CrearAgenciaTransporte.
            If Carrier.CarrierExists(objLinea.Agencia_Transporte) = False AndAlso objLinea.Agencia_Transporte <> 0 Then
                vcderivaRepo = CrearAgenciaTransporte(objLinea.Agencia_Transporte)
                Mensaje = String.Format("{0}|{1}|Agencia de Transporte inexistente. Serie: {0} Numero: {1}. Agencia de Trasporte {2} inexistente. Se creará.",
                                        objLinea.Serie,
                                        objLinea.Num_Albaran,
                                        objLinea.Agencia_Transporte)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                If vcderivaRepo.Length > 0 Then
                    Mensaje = String.Format("{0}|{1}|Agencia de Transporte inexistente. Serie: {0} Numero: {1}. Representante {2} inexistente.",
                                            objLinea.Serie,
                                            objLinea.Num_Albaran,
                                            objLinea.Agencia_Transporte)
                    objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                    Return True
                End If
            End If

            ' A missing warehouse is not created here; the note is rejected outright.
            If WarehouseLookup.WarehouseExists(objLinea.Almacen) = False AndAlso objLinea.Almacen <> 0 Then
                Mensaje = String.Format("{0}|{1}|Almacen inexistente. Serie: {0} Numero: {1}. Almacen {2} inexistente.",
                                            objLinea.Serie,
                                            objLinea.Num_Albaran,
                                            objLinea.Almacen)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                Return True

            ElseIf Me.EsIvaValido(objLinea.Base1, objLinea.Porcen_Iva1, objLinea.Porcen_Rec1) = False Then
                ' Each band passes its base, VAT and surcharge percentages to EsIvaValido. The first band
                ' that fails rejects the note.
                Mensaje = String.Format("{0}|{1}|Código de iva o recargo de equivalencia incorrecto. Serie: {0} Numero: {1}. Porcentaje de iva {2} Recargo de equivalencia {3} icorrectos.",
                                        objLinea.Serie,
                                        objLinea.Num_Albaran,
                                        objLinea.Porcen_Iva1,
                                        objLinea.Porcen_Rec1)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                Return True

            ElseIf Me.EsIvaValido(objLinea.Base2, objLinea.Porcen_Iva2, objLinea.Porcen_Rec2) = False Then
                Mensaje = String.Format("{0}|{1}|Código de iva o recargo de equivalencia incorrecto. Serie: {0} Numero: {1}. Porcentaje de iva {2} Recargo de equivalencia {3} icorrectos.",
                                        objLinea.Serie,
                                        objLinea.Num_Albaran,
                                        objLinea.Porcen_Iva2,
                                        objLinea.Porcen_Rec2)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                Return True

            ElseIf Me.EsIvaValido(objLinea.Base3, objLinea.Porcen_Iva3, objLinea.Porcen_Rec3) = False Then
                Mensaje = String.Format("{0}|{1}|Código de iva o recargo de equivalencia incorrecto. Serie: {0} Numero: {1}. Porcentaje de iva {2} Recargo de equivalencia {3} icorrectos.",
                                        objLinea.Serie,
                                        objLinea.Num_Albaran,
                                        objLinea.Porcen_Iva3,
                                        objLinea.Porcen_Rec3)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                Return True

            ElseIf Me.EsIvaValido(objLinea.Base4, objLinea.Porcen_Iva4, objLinea.Porcen_Rec4) = False Then
                Mensaje = String.Format("{0}|{1}|Código de iva o recargo de equivalencia incorrecto. Serie: {0} Numero: {1}. Porcentaje de iva {2} Recargo de equivalencia {3} icorrectos.",
                                        objLinea.Serie,
                                        objLinea.Num_Albaran,
                                        objLinea.Porcen_Iva4,
                                        objLinea.Porcen_Rec4)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                Return True

            ElseIf Me.EsIvaValido(objLinea.Base5, objLinea.Porcen_Iva5, objLinea.Porcen_Rec5) = False Then
                Mensaje = String.Format("{0}|{1}|Código de iva o recargo de equivalencia incorrecto. Serie: {0} Numero: {1}. Porcentaje de iva {2} Recargo de equivalencia {3} icorrectos.",
                                        objLinea.Serie,
                                        objLinea.Num_Albaran,
                                        objLinea.Porcen_Iva5,
                                        objLinea.Porcen_Rec5)
                objLog.WriteLog(CapaUtil.zClsAplicacion.Rutas.Logs, Mensaje, 2, 1, 0, objFinComunConsola)
                Return True

            Else

                ' Reached only when every check passed, including any missing master records
                ' having been created.
                Return False

            End If

        End If

    End Function

    ''' <summary>
    ''' Writes the article tables of the package. Articles deleted without a profile are first
    ''' removed from each article table, children before Articulos, and deleted alternatives are
    ''' removed from Articulos_Alternativos. The package tables are then merged into the stored ones
    ''' in nomtablas order. When the package lacks stock, the cost figures of stored articles are
    ''' carried into the incoming rows. Returns "" or the first save error.
    ''' </summary>
    Private Function ImportarArticulos(ByVal objDataSetDiasOperativa As CapaDatos_Comunicaciones.DsPaqueteComunicaciones) As String

        ' The name array holds twelve slots (VB bound 11), but only 0 to 10 are set, and the loop
        ' below runs from 0 to maxtablas - 1 = 10.
        Dim maxtablas As Integer = 11
        Dim n As Integer

        Dim nomtablas(maxtablas) As String

        nomtablas(0) = "Articulos"
        nomtablas(1) = "Articulos_Alternativos"
        nomtablas(2) = "Articulos_Coeficientes"
        nomtablas(3) = "Articulos_Escandallos"
        nomtablas(4) = "Articulos_PreciosPactados"
        nomtablas(5) = "Articulos_Stock"
        nomtablas(6) = "Articulos_TarifasFactur"
        nomtablas(7) = "Articulos_TyC_Definicion"
        nomtablas(8) = "Articulos_TyC"
        nomtablas(9) = "Articulos_TyC_Stock"
        nomtablas(10) = "Articulos_Alergias"

        If objDataSetDiasOperativa.Tables("Articulos_Borrados") Is Nothing = False Then
            Dim vdaddel As zTableAdapter = NuevoAdaptador()
            ' Rows with Cod_perfil 0 are whole-article deletions. Those tied to a profile are left
            ' to ImportarPerfiles.
            For Each vgentest As DataRow In objDataSetDiasOperativa.Tables("Articulos_Borrados").Select("Cod_perfil=0")
                ' Most article tables are keyed by Codigo, while the TyC and TyC stock tables use
                ' Articulo, hence the two filters.
                Dim filtraobo As String = String.Format("Codigo={0}", CStr(vgentest.Item("Cod_Articulo")))
                'Borramos primero las tablas con foreign key hacia Articulos
                vdaddel.Borrar("Articulos_Alergias", filtraobo)
                vdaddel.Borrar("Articulos_TarifasFactur", filtraobo)
                vdaddel.Borrar("Articulos_TyC", String.Format("Articulo={0}", CStr(vgentest.Item("Cod_Articulo"))))
                vdaddel.Borrar("Articulos_TyC_Definicion", filtraobo)
                vdaddel.Borrar("Articulos_TyC_Stock", String.Format("Articulo={0}", CStr(vgentest.Item("Cod_Articulo"))))
                vdaddel.Borrar("Articulos_Stock", filtraobo)
                vdaddel.Borrar("Articulos_PreciosPactados", filtraobo)
                vdaddel.Borrar("Articulos_Escandallos", filtraobo)
                vdaddel.Borrar("Articulos_Coeficientes", filtraobo)
                vdaddel.Borrar("Articulos_Alternativos", filtraobo)
                vdaddel.Borrar("Articulos", filtraobo)
            Next
        End If

        If objDataSetDiasOperativa.Tables("ArticulosAlter_Borrados") IsNot Nothing Then
            Dim vdaddela As zTableAdapter = NuevoAdaptador()
            Dim vArticAlt As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable
            ' All stored alternatives are loaded. Each one whose Codigo_Alternativo equals a
            ' deleted article is marked deleted, and a single Update applies them.
            vdaddela.Fill(vArticAlt, "*", "Articulos_Alternativos")
            For Each vRowt As DataRow In objDataSetDiasOperativa.Tables("ArticulosAlter_Borrados").Select
                Dim ilRowtInner() As DataRow = vArticAlt.Select(String.Format("Codigo_Alternativo='{0}'", CStr(vRowt.Item("Cod_Articulo"))))
                For Each rowDelete As CapaDatos.DsArticulos.Articulos_AlternativosRow In ilRowtInner
                    rowDelete.Delete()
                Next
            Next
            vdaddela.Update(vArticAlt, "*", "Articulos_Alternativos")
        End If

        'Borrado total de escandallos
        If AppConfig.epz.atkf = True Then
            NuevoAdaptador().Borrar("Articulos_Escandallos", "")
        End If

        For n = 0 To maxtablas - 1
            Dim dsActual As DataTable = objDataSetDiasOperativa.Tables(nomtablas(n))
            If Not dsActual Is Nothing Then

                ComunConsola.AnyadirMensaje(Traduc(6167) & nomtablas(n) & "...")
                Dim adapterA As zTableAdapter = NuevoAdaptador()
                Dim vdsA As New DataTable

                ' The whole stored table is read so Merge can match incoming rows against existing
                ' ones.
                adapterA.Fill(vdsA, "*", nomtablas(n))

                If n = 0 Then ' Sin stock en el paquete conservamos los datos de coste ya existentes
                    ' For example, package article 100 whose stored row has PMC 2.5 keeps PMC 2.5
                    ' and the other stored cost fields. An article not yet stored gets zeros, and
                    ' zSQL.FechaMinima as UltimaFechaUPC.
                    If objDataSetDiasOperativa.Tables(nomtablas(5)) Is Nothing OrElse objDataSetDiasOperativa.Tables(nomtablas(5)).Rows.Count <= 0 Then
                        For Each drArtic As DataRow In dsActual.Select
                            Dim dri0 As DataRow = Nothing
                            ' Only the first stored row with that Codigo is used.
                            For Each drArticInList As DataRow In vdsA.Select("Codigo=" & CStr(drArtic("Codigo")))
                                dri0 = drArticInList
                                Exit For
                            Next

                            If Not dri0 Is Nothing Then
                                drArtic("Uds_Iniciales") = dri0.Item("Uds_Iniciales")
                                drArtic("Importe_Inicial") = dri0.Item("Importe_Inicial")
                                drArtic("Uds_Compra") = dri0.Item("Uds_Compra")
                                drArtic("Importe_Compra") = dri0.Item("Importe_Compra")
                                drArtic("PMC") = dri0.Item("PMC")
                                drArtic("UPC") = dri0.Item("UPC")
                                drArtic("Total_Escandallo_A_PMC") = dri0.Item("Total_Escandallo_A_PMC")
                                drArtic("Total_Escandallo_A_UPC") = dri0.Item("Total_Escandallo_A_UPC")
                                drArtic("UltimaFechaUPC") = dri0.Item("UltimaFechaUPC")
                            Else
                                drArtic("Uds_Iniciales") = 0 : drArtic("Importe_Inicial") = 0
                                drArtic("Uds_Compra") = 0 : drArtic("Importe_Compra") = 0
                                drArtic("PMC") = 0 : drArtic("UPC") = 0
                                drArtic("Total_Escandallo_A_PMC") = 0 : drArtic("Total_Escandallo_A_UPC") = 0
                                drArtic("UltimaFechaUPC") = zSQL.FechaMinima
                            End If
                        Next
                    End If

                End If

                ComunConsola.AnyadirMensaje(Traduc(6196) & CStr(dsActual.Rows.Count) & Traduc(6739) & nomtablas(n) & "...")

                vdsA.Merge(dsActual)
                adapterA.Update(vdsA)

                ' An error ends the import, and tables earlier in nomtablas stay saved.
                If adapterA.ErrorDescripcion.Length > 0 Then Return adapterA.ErrorDescripcion

                ' The stored copy is cleared and disposed before the next table is read.
                vdsA.Clear()
                vdsA.Dispose()

            End If
        Next
        Return ""
    End Function

#Region "Funciones de perfiles agrupadas"
    ''' <summary>
    ''' Writes the terminal profiles of the package. Deletions of articles tied to a profile are
    ''' applied first, either directly on Articulos_Perfil or through ProfileLineValidator,
    ''' depending on whether the platform is the active database. With Borrar set, the stored
    ''' article, associated department and department rows of each incoming profile are deleted
    ''' before the package tables are merged in. Otherwise the tables are merged and, after direct
    ''' deletions, screen positions are renumbered.
    ''' </summary>
    Private Function ImportarPerfiles(ByVal objDataSetDiasOperativa As CapaDatos_Comunicaciones.DsPaqueteComunicaciones) As String

        Dim maxtablas As New List(Of String) From {"Perfiles_Terminal", "Departamentos_Perfiles", "DepartamentosAsociados_Perfiles", "Articulos_Perfil"}

        ' ParametrosPaquete row 0 must have a Borrar value, which selects the replace-all branch
        ' below.
        Dim vmborrar As Boolean = CType(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Borrar"), Boolean)
        Dim dsActual As DataTable
        Dim dsTables As DataTable

        Dim vmtblBorrDelArti As Boolean = False

        If Not objDataSetDiasOperativa.Tables("Articulos_Borrados") Is Nothing Then

            ' This is True when the active connection points at the same database as _conexionPlataforma. That
            ' means the connection strings are equal. Failing that, with the same connection type,
            ' both connections are local or on the same machine, and for anything other than a named instance
            ' also on the same port. With different types, only the machine is compared.
            Dim vmlocalismoUltimaPlataformaCargada As Boolean = (
                zClsAplicacion.ConexionActiva.ConexSql.CadenaConexionBD = _conexionPlataforma.CadenaConexionBD)

            If vmlocalismoUltimaPlataformaCargada = False Then

                If zClsAplicacion.ConexionActiva.ConexSql.TipoConexionDatos = _conexionPlataforma.TipoConexionDatos Then
                    vmlocalismoUltimaPlataformaCargada = zClsAplicacion.ConexionActiva.ConexSql.EsConexionLocal AndAlso _conexionPlataforma.EsConexionLocal

                    If vmlocalismoUltimaPlataformaCargada = False Then
                        If zClsAplicacion.ConexionActiva.ConexSql.TipoConexionDatos = CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLBrowser Then
                            vmlocalismoUltimaPlataformaCargada =
                                zClsAplicacion.ConexionActiva.ConexSql.Maquina = _conexionPlataforma.Maquina
                        Else
                            vmlocalismoUltimaPlataformaCargada =
                                zClsAplicacion.ConexionActiva.ConexSql.Maquina = _conexionPlataforma.Maquina _
                            AndAlso zClsAplicacion.ConexionActiva.ConexSql.PuertoConexion = _conexionPlataforma.PuertoConexion
                        End If
                    End If
                Else
                    vmlocalismoUltimaPlataformaCargada = zClsAplicacion.ConexionActiva.ConexSql.Maquina =
                                                         _conexionPlataforma.Maquina
                End If

            End If

            Dim vdtTempArticBorr As DataTable = objDataSetDiasOperativa.Tables("Articulos_Borrados")
            Dim vdataTableAdapterBORRADOPERFIL As zTableAdapter = NuevoAdaptador()
            ' One validator instance serves all rows, and Leer must load the profile before its
            ' article can be removed.
            Dim vrClzArtPerfBorrComprArti As New ProfileLineValidator(True)
            For Each vrowConPerfilAsoAbor As DataRow In vdtTempArticBorr.Select("Cod_perfil<>0")
                If vrClzArtPerfBorrComprArti.Leer(vrowConPerfilAsoAbor.Item("Cod_perfil")) = True Then
                    ' On a different database, the profile row is deleted directly and flagged for
                    ' renumbering below. On the same database, the article goes through BorrarArticulo and
                    ' is saved with Grabar.
                    If vmlocalismoUltimaPlataformaCargada = False Then
                        vdataTableAdapterBORRADOPERFIL.Borrar("Articulos_Perfil",
                                                              String.Format("Cod_Articulo={0} AND Perfil={1}",
                                                                            CStr(vrowConPerfilAsoAbor.Item("Cod_Articulo")),
                                                                            CStr(vrowConPerfilAsoAbor.Item("Cod_perfil"))))
                        ' This flag is read only in the branch without Borrar, where it triggers
                        ' the renumbering of screen positions.
                        vmtblBorrDelArti = True
                    Else
                        vrClzArtPerfBorrComprArti.BorrarArticulo(CDec(vrowConPerfilAsoAbor.Item("Cod_Articulo")))
                        vrClzArtPerfBorrComprArti.Grabar(False, True, True, True)
                    End If
                End If
            Next
        End If

        If vmborrar = True Then 'en modo borrar, todas las tablas perfiles las borramos...
            ' wborrado makes the deletion run once, at the first profile table the package brings,
            ' before any of those tables is saved.
            Dim wborrado As Boolean = False

            For n As Integer = 0 To maxtablas.Count - 1
                dsActual = objDataSetDiasOperativa.Tables(maxtablas(n))
                If Not dsActual Is Nothing Then

                    ComunConsola.AnyadirMensaje(Traduc(6167) & maxtablas(n) & "...")

                    dsTables = New DataTable

                    Dim dav As zTableAdapter = NuevoAdaptador()

                    If wborrado = False Then
                        ' Profile codes come from the package's Perfiles_Terminal rows. For each
                        ' code, its article, associated department and department rows are
                        ' deleted, and a failing Borrar returns its own message.
                        For Each Row As DataRow In objDataSetDiasOperativa.Tables(maxtablas(0)).Select
                            Dim fill As String = String.Format("Perfil={0}", CStr(Row("Codigo")))
                            ComunConsola.AnyadirMensaje(Traduc(6765))
                            If dav.Borrar("Articulos_Perfil", fill) = False Then Return Traduc(6783)
                            ComunConsola.AnyadirMensaje(Traduc(6775))
                            If dav.Borrar("DepartamentosAsociados_Perfiles", fill) = False Then Return Traduc(6787)
                            ComunConsola.AnyadirMensaje(Traduc(6791))
                            If dav.Borrar("Departamentos_Perfiles", fill) = False Then Return Traduc(6795)
                        Next
                        wborrado = True
                    End If

                    ' Perfiles_Terminal itself is not deleted. Its stored rows are read and the
                    ' package rows merged into them.
                    dav.Fill(dsTables, "*", maxtablas(n))

                    ComunConsola.AnyadirMensaje(Traduc(6196) & CStr(dsActual.Rows.Count) & Traduc(6739) & maxtablas(n) & "...")

                    dsTables.Merge(dsActual)
                    dav.Update(dsTables)

                    If dav.ErrorDescripcion.Length > 0 Then Return dav.ErrorDescripcion
                End If

            Next

        Else

            ' Without Borrar, the package tables are merged into the stored ones as they are, and
            ' nothing is deleted first.
            For n As Integer = 0 To maxtablas.Count - 1
                ComunConsola.AnyadirMensaje(Traduc(6167) & maxtablas(n) & "...")
                dsActual = objDataSetDiasOperativa.Tables(maxtablas(n))
                If Not dsActual Is Nothing Then
                    dsTables = New DataTable
                    Dim dav As zTableAdapter = NuevoAdaptador()
                    dav.Fill(dsTables, "*", maxtablas(n))

                    ComunConsola.AnyadirMensaje(Traduc(6196) & dsActual.Rows.Count.ToString & Traduc(6739) & maxtablas(n) & "...")
                    dsTables.Merge(dsActual)
                    dav.Update(dsTables)
                    If dav.ErrorDescripcion.Length > 0 Then Return dav.ErrorDescripcion
                End If
            Next

            If Not objDataSetDiasOperativa.Tables("Articulos_Borrados") Is Nothing Then
                If vmtblBorrDelArti = True Then
                    Dim vddad As zTableAdapter = NuevoAdaptador()
                    Dim vddst As New CapaDatos.DsArticulosPerfiles.Articulos_PerfilDataTable
                    Dim vlingrup As Decimal
                    Dim vnumlinfiil As Integer = 0

                    ' Within each profile, Posicion_Pantalla is numbered from 1 again whenever
                    ' Cod_Depto_Venta changes. For example, departments 5, 5, 7, 7, 7 in read
                    ' order get positions 1, 2, 1, 2, 3.
                    For Each vrowMarcaGrupNumLin As DataRow In objDataSetDiasOperativa.Tables("Articulos_Borrados").Select("Cod_perfil<>0")
                        vddad.Fill(vddst, "*", "Articulos_Perfil", "Perfil =" & CStr(vrowMarcaGrupNumLin.Item("Cod_perfil")))
                        If Not vddst Is Nothing Then
                            vlingrup = 0
                            ' An empty filter and sort return the rows in the table's current
                            ' order, and positions follow that order.
                            For Each vrowArtPerf As CapaDatos.DsArticulosPerfiles.Articulos_PerfilRow In vddst.Select("", "")
                                If vlingrup <> vrowArtPerf.Cod_Depto_Venta Then
                                    vlingrup = vrowArtPerf.Cod_Depto_Venta
                                    vnumlinfiil = 1
                                End If
                                vrowArtPerf.Posicion_Pantalla = vnumlinfiil
                                vnumlinfiil += 1
                            Next
                            vddad.Update(vddst)
                        End If
                    Next
                End If
            End If
        End If

        Return ""

    End Function
#End Region

    ''' <summary>
    ''' Receives every pending package for one company. It checks the platform connection, lets the
    ''' FileLogger prepare and list the pending files, then reads, casts and imports each file,
    ''' deleting it on success and saving its external files. Failures are recorded in a
    ''' DsResumenPaquete, import errors are raised through ErrorOccurred, and failures are appended
    ''' to the company's reception log when not every file succeeded. Returns an error text only
    ''' when aplica is missing or the platform cannot be reached, otherwise "".
    ''' </summary>
    Private Function RecepcionarPaquetes(ByVal aplica As FileLogger,
                      ByVal conx As CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL,
                      ByVal vIdTrm As Integer) As String

        If aplica Is Nothing Then
            Return Traduc(7291)
        End If

        ComunConsola.AnyadirMensaje(Traduc(7268))

        'Antes de nada, es necesario poder acceder a la base de datos de la plataforma
        If conx.ComprobarConexionBD = False Then
            ComunConsola.AnyadirMensaje(Traduc(7269))
            Return Traduc(7269)
        End If

        ComunConsola.AnyadirMensaje(Traduc(20372))

        ' Reader messages reach the log and MessageReported while files are processed. The handler
        ' is removed after the loop.
        AddHandler aplica.MessageLogged, AddressOf NotificarMensaje

        ' PrepararRecepcion runs before PaquetesPendientes is read.
        aplica.PrepararRecepcion()

        Dim vmsolret As String = ""
        Dim vmitetrans As Integer = 0

        ' The list is read once, and its count is the total compared with the successes at the
        ' end.
        Dim vconpendrecepsnumtot As List(Of IO.FileInfo) = aplica.PaquetesPendientes

        If vconpendrecepsnumtot.Count = 0 Then
            ComunConsola.AnyadirMensaje(Traduc(20373))
            Return ""
        Else
            ComunConsola.AnyadirMensaje(String.Format(Traduc(20374), vconpendrecepsnumtot.Count))

            Dim onrechistinom As New DsResumenPaquete
            ' CadenaEmpresaId must parse as an integer. It is recorded as IdEmpresaRecepcion,
            ' while vIdTrm goes into IdEmpresaDestino.
            Dim qcursmicump As Integer = Integer.Parse(CapaUtil.zClsAplicacion.CadenaEmpresaId)

            For Each qfichero As IO.FileInfo In vconpendrecepsnumtot

                ComunConsola.AnyadirMensaje(String.Format(Traduc(20375), qfichero.Name))

                ' A non-empty vmsolret after ReadPackage marks a read failure.
                Dim loPaquetesb As DataSet =
                        PackageFileReader.ReadPackage(qfichero, vmsolret)

                ' A read failure records the package with PaqueteConGestion set to False, passes
                ' the file to MoverAErroneos and moves on to the next file.
                If vmsolret.Length > 0 Then
                    ComunConsola.AnyadirMensaje(String.Format(Traduc(20376), qfichero.Name, vmsolret))
                    onrechistinom.InfoPaquete.
                        AddInfoPaqueteRow(Date.Now, TerminalDelNombre(qfichero.Name), qfichero.Name, FechaDelNombre(qfichero.Name),
                                          "Error de lectura del fichero: " & vmsolret, False, qcursmicump, vIdTrm)
                    MoverAErroneos(qfichero)
                    Continue For
                End If

                Dim opConPreg As DsPaqueteComunicaciones
                Try
                    ' A dataset that is not a DsPaqueteComunicaciones fails this cast. The package
                    ' is recorded, but unlike a read failure, MoverAErroneos is not called for its file.
                    opConPreg = CType(loPaquetesb, DsPaqueteComunicaciones)
                Catch ex As Exception
                    ComunConsola.AnyadirMensaje(String.Format("Error al convertir el paquete leído '{0}' -> {1} ",
                                                              qfichero.Name, vmsolret))
                    onrechistinom.InfoPaquete.
                        AddInfoPaqueteRow(Date.Now, TerminalDelNombre(qfichero.Name), qfichero.Name, FechaDelNombre(qfichero.Name),
                                          "Error obteniendo paquete: " & vmsolret, False,
                                          Integer.Parse(CapaUtil.zClsAplicacion.CadenaEmpresaId), vIdTrm)
                    Continue For
                End Try

                ComunConsola.AnyadirMensaje(String.Format(Traduc(20379), qfichero.Name))

                ' ImportarPaquete performs the import, and any returned text counts as a failure.
                vmsolret = ImportarPaquete(opConPreg, conx)

                If vmsolret.Length > 0 Then

                    ' An import failure is raised to listeners, logged, and recorded with the
                    ' package's own PaqueteConGestion value. The summary lists each non-empty
                    ' table with its row count as it stands after the attempt, so rows an import
                    ' step removed from the package are not counted.
                    RaiseEvent ErrorOccurred(vmsolret)
                    ComunConsola.AnyadirMensaje(String.Format(Traduc(20380), vmsolret))
                    Dim zRowIN As DsResumenPaquete.InfoPaqueteRow =
                            onrechistinom.InfoPaquete.AddInfoPaqueteRow(Date.Now,
                                                                        TerminalDelNombre(qfichero.Name),
                                                                        qfichero.Name,
                                                                        FechaDelNombre(qfichero.Name),
                                                                        "Error al procesar: " & vmsolret,
                                                                        EsPaqueteConGestion(opConPreg),
                                                                        qcursmicump,
                                                                        vIdTrm)
                    'Lineas del resumen
                    For Each dt As DataTable In opConPreg.Tables
                        If dt.Rows.Count <> 0 Then onrechistinom.Resumen.AddResumenRow(zRowIN, dt.TableName, dt.Rows.Count)
                    Next
                    MoverAErroneos(qfichero)
                Else

                    ComunConsola.AnyadirMensaje(String.Format(Traduc(20383), qfichero.Name))

                    Try

                        ' The file is deleted before GuardarFicherosExternos runs, which works
                        ' from the dataset already in memory. A failed delete is logged and the
                        ' package still counts as imported.
                        qfichero.Delete()

                        ComunConsola.AnyadirMensaje(String.Format(Traduc(20384), qfichero.Name))

                    Catch ex As Exception
                        ComunConsola.AnyadirMensaje(String.Format(Traduc(20385), qfichero.Name, ex.Message))
                    End Try

                    ComunConsola.AnyadirMensaje(Traduc(7276))
                    GuardarFicherosExternos(qfichero.Name, opConPreg)

                    ' Only packages imported without error are counted.
                    vmitetrans += 1

                    opConPreg.Dispose()

                End If

            Next

            RemoveHandler aplica.MessageLogged, AddressOf NotificarMensaje

            ' When every file succeeded, only a total is logged and the reception log is not
            ' touched.
            If vconpendrecepsnumtot.Count = vmitetrans Then
                If vmitetrans = 1 Then
                    ComunConsola.AnyadirMensaje(Traduc(20386))
                Else
                    ComunConsola.AnyadirMensaje(String.Format(Traduc(20387), vmitetrans))
                End If
            Else
                ' The message reports the total, imported and failed counts: 5 files with 3
                ' imported give 5, 3 and 2.
                ComunConsola.AnyadirMensaje(
                    String.Format(Traduc(20388), vconpendrecepsnumtot.Count, vmitetrans,
                                  vconpendrecepsnumtot.Count - vmitetrans))
                'Acumulamos todos los resultados anteriores y actuales en el log de recepción.

                If onrechistinom.InfoPaquete.Select().Length > 0 Then
                    ' Any error while reading or writing the log is swallowed, and the method
                    ' still returns "".
                    Try
                        ' The log lives in the TempRFtp folder, one file per company, so company 2
                        ' writes LogRecepcionEmp2.xml.
                        Dim feventosLogTRECP As New FileInfo(Path.Combine(CapaUtil.zClsAplicacion.Rutas.TempRFtp,
                                                                          String.Format("LogRecepcionEmp{0}.xml", qcursmicump)))

                        Dim dsLogs As New CapaDatos_Comunicaciones.DsResumenPaquete

                        If feventosLogTRECP.Exists() Then
                            Using fstream = feventosLogTRECP.OpenRead
                                Using stReaderEnventoLog As New StreamReader(fstream)
                                    dsLogs.ReadXml(stReaderEnventoLog)
                                    stReaderEnventoLog.Close()
                                End Using
                                fstream.Close()
                            End Using

                            ' Each package row of this run is added to the existing log. Its
                            ' summary rows, found by IdPaqueteResumen, are attached to the new log
                            ' row.
                            For Each rowInfoPk As CapaDatos_Comunicaciones.DsResumenPaquete.InfoPaqueteRow In onrechistinom.InfoPaquete.Select
                                Dim rowPaqueLog As CapaDatos_Comunicaciones.DsResumenPaquete.InfoPaqueteRow = dsLogs.InfoPaquete.
                                AddInfoPaqueteRow(rowInfoPk.FechaGeneracion, rowInfoPk.TerminalGeneracion,
                                                  rowInfoPk.NombreFichero, rowInfoPk.FechaNombrePaquete,
                                                  rowInfoPk.DescripcionError, rowInfoPk.PaqueteConGestion,
                                                  rowInfoPk.IdEmpresaRecepcion, rowInfoPk.IdEmpresaDestino)

                                For Each rowResumenPk As CapaDatos_Comunicaciones.DsResumenPaquete.ResumenRow In
                                    onrechistinom.Resumen.Select(String.Format("IdPaquete={0}",
                                                                                rowInfoPk.IdPaqueteResumen))
                                    dsLogs.Resumen.AddResumenRow(rowPaqueLog, rowResumenPk.NombreTabla,
                                                                 rowResumenPk.TotalRegistros)
                                Next
                            Next
                        Else
                            ' Without an existing log, this run's dataset is written as it is.
                            dsLogs = onrechistinom
                        End If

                        Using fstream = feventosLogTRECP.OpenWrite
                            Using stReaderEnventoLog As New StreamWriter(fstream)
                                dsLogs.WriteXml(stReaderEnventoLog)
                                stReaderEnventoLog.Close()
                            End Using
                            fstream.Close()
                        End Using

                    Catch exLogWrt As Exception

                    End Try
                End If
            End If

            ' Per-file failures are reported only through events, messages and the log, so the
            ' result stays empty.
            Return ""
        End If

    End Function

    Private Enum ImportStage As Integer
        compatotal = 1
        compaerrores = 2
        comparoserrores = 3
        StepTen = 10
    End Enum
#End Region
#End Region

#Region "Recepción de un paquete"

    ''' <summary>
    ''' The platform connection of the package being imported (ImportarPaquete sets it); the adapters NuevoAdaptador
    ''' gives write there.
    ''' </summary>
    Private _conexionPlataforma As CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL

    ''' <summary>
    ''' A new table adapter on the platform connection (the active connection before any package
    ''' set one).
    ''' </summary>
    Private Function NuevoAdaptador() As CapaUtil.zTableAdapter
        If _conexionPlataforma Is Nothing Then Return New CapaUtil.zTableAdapter()
        Return New CapaUtil.zTableAdapter(_conexionPlataforma)
    End Function

    ''' <summary>
    ''' Imports one package into the database of conexion, section by section in the order their
    ''' references need: articles, profiles, stock adjustments, transfers, purchase notes and
    ''' invoices, sales notes, the days' sales. Returns "" or the first error text.
    ''' </summary>
    Private Function ImportarPaquete(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones, ByVal conexion As CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL) As String
        ' Set before any section runs. Every adapter the sections create through NuevoAdaptador,
        ' and the database comparison in ImportarPerfiles, use this connection.
        _conexionPlataforma = conexion
        Dim zResultado As String

        ' ImportarArticulos removes only articles deleted without a profile. Those tied to a
        ' profile are left to ImportarPerfiles, which runs next.
        If objDataSetDiasOperativa.Tables.Contains("Articulos") OrElse objDataSetDiasOperativa.Tables.Contains("Articulos_Borrados") OrElse objDataSetDiasOperativa.Tables.Contains("ArticulosAlter_Borrados") Then
            zResultado = ImportarArticulos(objDataSetDiasOperativa)
            If zResultado.Length > 0 Then Return zResultado
        End If

        If objDataSetDiasOperativa.Tables.Contains("Perfiles_Terminal") OrElse objDataSetDiasOperativa.Tables.Contains("Departamentos_Perfiles") OrElse
           objDataSetDiasOperativa.Tables.Contains("DepartamentosAsociados_Perfiles") OrElse objDataSetDiasOperativa.Tables.Contains("Articulos_Perfil") Then
            zResultado = ImportarPerfiles(objDataSetDiasOperativa)
            If zResultado.Length > 0 Then Return zResultado
        End If

        ' These four sections are called for every package and check for their own tables inside.
        zResultado = ImportarRegularizaciones(objDataSetDiasOperativa)
        If zResultado.Length > 0 Then Return zResultado

        zResultado = ImportarTraspasos(objDataSetDiasOperativa)
        If zResultado.Length > 0 Then Return zResultado

        zResultado = ImportarAlbaranesFacturas(objDataSetDiasOperativa)
        If zResultado.Length > 0 Then Return zResultado

        zResultado = ImportarAlbaranesVenta(objDataSetDiasOperativa)
        If zResultado.Length > 0 Then Return zResultado

        ' The days' sales run when any of these six tables is present, including only the
        ' fiscal-control ones, since ImportarDiasOperativa also writes those.
        If objDataSetDiasOperativa.Tables.Contains("Documentos_Cabecera") OrElse objDataSetDiasOperativa.Tables.Contains("Caja_Arqueo") OrElse
           objDataSetDiasOperativa.Tables.Contains("ResumenVentas_Cabecera") OrElse objDataSetDiasOperativa.Tables.Contains("ControlFiscal_ResultadoFirma") OrElse
           objDataSetDiasOperativa.Tables.Contains("CFCoreTaxRegistry") OrElse objDataSetDiasOperativa.Tables.Contains("CFCoreTaxEventRegistry") Then
            zResultado = ImportarDiasOperativa(objDataSetDiasOperativa)
            If zResultado.Length > 0 Then Return zResultado
        End If

        Return ""
    End Function

    ''' <summary>
    ''' The sales delivery notes of the package: a note AlbaranConErrores refuses is left out with
    ''' its lines; the others are written, header before lines and sublines.
    ''' </summary>
    Private Function ImportarAlbaranesVenta(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones) As String
        If Not objDataSetDiasOperativa.Tables.Contains("AlbaranesVenta_Cabecera") Then Return ""
        Dim vdtCabeceras As DataTable = objDataSetDiasOperativa.Tables("AlbaranesVenta_Cabecera")
        Dim vNotasValidas As New List(Of DataRow)

        ' Each package header is copied column by column into a typed row, skipping columns the
        ' typed table lacks, and ControlaNulosFila handles its nulls, so AlbaranConErrores can
        ' read it.
        For Each vdrNota As DataRow In vdtCabeceras.Select()
            Dim vNota As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
            Dim vFilaTipada As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow = vNota.NewAlbaranesVenta_CabeceraRow()
            For Each vColumna As DataColumn In vdtCabeceras.Columns
                If vNota.Columns.Contains(vColumna.ColumnName) Then vFilaTipada(vColumna.ColumnName) = vdrNota(vColumna)
            Next
            CapaUtil.zDatos.ControlaNulosFila(vFilaTipada)
            If AlbaranConErrores(vFilaTipada, "") Then Continue For
            vNotasValidas.Add(vdrNota)
        Next

        For Each vTabla As String In {"AlbaranesVenta_Cabecera", "AlbaranesVenta_Lineas", "AlbaranesVenta_Sublineas_Stock", "AlbaranesVenta_Sublineas_TyC"}
            If Not objDataSetDiasOperativa.Tables.Contains(vTabla) Then Continue For
            Dim vdtPaquete As DataTable = objDataSetDiasOperativa.Tables(vTabla)
            Dim vda As CapaUtil.zTableAdapter = NuevoAdaptador()
            Dim vdtDestino As New DataTable
            ' The filter 1 = 0 reads the table's columns without rows, so vdtDestino starts empty
            ' and holds only this package's accepted notes.
            vda.Fill(vdtDestino, "*", vTabla, "1 = 0")
            If vda.ErrorDescripcion.Length > 0 Then Return vda.ErrorDescripcion
            For Each vdrNota As DataRow In vNotasValidas
                ' Rows of each accepted note are selected by Serie, with quotes doubled, and by
                ' Num_Albaran formatted by zSQL.Numero.
                For Each vdrFila As DataRow In vdtPaquete.Select(String.Format("Serie = '{0}' AND Num_Albaran = {1}", CStr(vdrNota("Serie")).Replace("'", "''"), CapaUtil.zSQL.Numero(CDec(vdrNota("Num_Albaran")))))
                    AnyadirComoNueva(vdtDestino, vdrFila)
                Next
            Next
            ' A failed save returns at once, and tables earlier in the list stay saved.
            vda.Update(vdtDestino)
            If vda.ErrorDescripcion.Length > 0 Then Return vda.ErrorDescripcion
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Adds a package row to a table read from the database, as a new row whatever state it came
    ''' in, so that Update inserts it.
    ''' </summary>
    Private Shared Sub AnyadirComoNueva(ByVal vdtDestino As DataTable, ByVal vdrFila As DataRow)
        ' Columns are matched by name. Package columns the destination lacks are dropped, and
        ' destination columns the package lacks keep their defaults.
        Dim vdrNueva As DataRow = vdtDestino.NewRow()
        For Each vColumna As DataColumn In vdtDestino.Columns
            If vdrFila.Table.Columns.Contains(vColumna.ColumnName) Then vdrNueva(vColumna) = vdrFila(vColumna.ColumnName)
        Next
        vdtDestino.Rows.Add(vdrNueva)
    End Sub

    ''' <summary>
    ''' Lists in the log every table the package carries and its rows (the detailed reception log
    ''' option).
    ''' </summary>
    Private Sub AnotarTablasPaquete(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones)
        For Each vdt As DataTable In objDataSetDiasOperativa.Tables
            ComunConsola.AnyadirMensaje(String.Format("{0}: {1}", vdt.TableName, vdt.Rows.Count))
        Next
    End Sub

    ''' <summary>
    ''' The sales documents of the package (Documentos_Cabecera and its line tables), one terminal at
    ''' a time. A document already stored is replaced when vActualizar is set and kept otherwise.
    ''' A terminal whose documents cannot be written is returned, with the reason in zMsgError and
    ''' vContinuar False, so its other tables are not imported; a database that cannot be read
    ''' leaves vContinuar True and the reason, which stops the import.
    ''' </summary>
    Private Function ImportarDocumentosVenta(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones, ByRef vContinuar As Boolean, ByRef zMsgError As String, ByVal vActualizar As Boolean) As List(Of Decimal)
        ' For example, take terminal 2 with document A/1, already stored, and A/2, new. With
        ' vActualizar False only A/2 is written and A/1's package rows are ignored in each table.
        ' With True, A/1 is deleted from all eight tables and both documents are written.
        Dim vFallidos As New List(Of Decimal)
        If Not objDataSetDiasOperativa.Tables.Contains("Documentos_Cabecera") Then Return vFallidos

        ' These are the eight tables a sales document spans, header first. Deletions walk the list
        ' backwards and writes walk it forwards.
        Dim vTablas() As String = {"Documentos_Cabecera", "Documentos_Lineas", "Documentos_Suplementos", "Documentos_Menus", "Documentos_Fastfood",
                                   "Documentos_Packs", "Documentos_Tratamientos", "Documentos_Pagos"}
        Dim vdtCabeceras As DataTable = objDataSetDiasOperativa.Tables("Documentos_Cabecera")
        Dim vTerminales As New List(Of Decimal)
        ' Terminals are listed without repeats, in the order they first appear.
        For Each vdr As DataRow In vdtCabeceras.Select()
            If Not vTerminales.Contains(CDec(vdr("Terminal"))) Then vTerminales.Add(CDec(vdr("Terminal")))
        Next

        For Each vTerminal As Decimal In vTerminales
            Dim vDocumentos As New List(Of DataRow)
            For Each vdrDoc As DataRow In vdtCabeceras.Select("Terminal = " & CapaUtil.zSQL.Numero(vTerminal))
                Dim vParametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", vdrDoc("Serie")), New SqlClient.SqlParameter("@Numero", vdrDoc("Numero"))}
                Dim vda As CapaUtil.zTableAdapter = NuevoAdaptador()
                ' Existence is counted per document, with parameters for Serie and Numero, and a
                ' failing query stops the whole import.
                Dim vExiste As Object = vda.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Documentos_Cabecera WHERE Serie = @Serie AND Numero = @Numero", vParametros)
                If vda.ErrorDescripcion.Length > 0 Then
                    zMsgError = vda.ErrorDescripcion
                    vContinuar = True
                    Return vFallidos
                End If
                If vExiste IsNot Nothing AndAlso Not IsDBNull(vExiste) AndAlso CInt(vExiste) > 0 Then
                    If Not vActualizar Then Continue For
                    ' Deletion goes from the last table to the header, so child rows are removed
                    ' before their header.
                    For n As Integer = vTablas.Length - 1 To 0 Step -1
                        NuevoAdaptador().EjecutarEscalarConParametros(String.Format("DELETE FROM {0} WHERE Serie = @Serie AND Numero = @Numero", vTablas(n)),
                                                            New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", vdrDoc("Serie")), New SqlClient.SqlParameter("@Numero", vdrDoc("Numero"))})
                    Next
                End If
                ' Documents not yet stored, and stored ones just deleted, are kept for writing.
                vDocumentos.Add(vdrDoc)
            Next

            For Each vTabla As String In vTablas
                If Not objDataSetDiasOperativa.Tables.Contains(vTabla) Then Continue For
                Dim vdtPaquete As DataTable = objDataSetDiasOperativa.Tables(vTabla)
                Dim vda As CapaUtil.zTableAdapter = NuevoAdaptador()
                Dim vdtDestino As New DataTable
                ' Reading with 1 = 0 gives vdtDestino the table's columns and no stored rows.
                vda.Fill(vdtDestino, "*", vTabla, "1 = 0")
                If vda.ErrorDescripcion.Length > 0 Then
                    zMsgError = vda.ErrorDescripcion
                    vContinuar = True
                    Return vFallidos
                End If
                For Each vdrDoc As DataRow In vDocumentos
                    For Each vdrFila As DataRow In vdtPaquete.Select(String.Format("Serie = '{0}' AND Numero = {1}", CStr(vdrDoc("Serie")).Replace("'", "''"), CapaUtil.zSQL.Numero(CDec(vdrDoc("Numero")))))
                        AnyadirComoNueva(vdtDestino, vdrFila)
                    Next
                Next
                vda.Update(vdtDestino)
                ' The first table that fails marks the terminal and skips its remaining tables.
                ' Tables saved before it stay saved, and the next terminal is still processed.
                If vda.ErrorDescripcion.Length > 0 Then
                    vFallidos.Add(vTerminal)
                    zMsgError = vda.ErrorDescripcion
                    vContinuar = False
                    Exit For
                End If
            Next
        Next
        Return vFallidos
    End Function

    ''' <summary>
    ''' Before a terminal's tables are written: the cash lines stored for the days whose cash count
    ''' (Caja_Arqueo) the package brings for that terminal are removed, so the day's lines are those
    ''' of the package.
    ''' </summary>
    Private Sub BorrarLineasCajaTerminal(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones, ByVal vTerminal As Decimal)
        If Not objDataSetDiasOperativa.Tables.Contains("Caja_Arqueo") Then Exit Sub
        ' Each cash count of the terminal clears its calendar day: a count at 18:30 removes stored
        ' rows from that day's midnight up to, but not including, the next midnight. Caja_Arqueo
        ' itself is not deleted here; GrabarTablas merges it.
        For Each vdr As DataRow In objDataSetDiasOperativa.Tables("Caja_Arqueo").Select("Terminal = " & CapaUtil.zSQL.Numero(vTerminal))
            Dim vDia As Date = CDate(vdr("Fecha")).Date
            ' Sublines are deleted before lines, and arqueo lines last.
            For Each vTabla As String In {"Caja_SubLineas", "Caja_Lineas", "Caja_LineasArqueo"}
                NuevoAdaptador().EjecutarEscalarConParametros(String.Format("DELETE FROM {0} WHERE Terminal = @Terminal AND Fecha >= @Desde AND Fecha < @Hasta", vTabla),
                                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", vTerminal),
                                                                                             New SqlClient.SqlParameter("@Desde", vDia), New SqlClient.SqlParameter("@Hasta", vDia.AddDays(1))})
            Next
        Next
    End Sub

    ''' <summary>
    ''' GrabarTabla for each table of the list, stopping at the first error.
    ''' </summary>
    Private Function GrabarTablas(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones, ByVal vTablas As List(Of String), ByVal vFiltroBD As String, ByVal vFiltroPaquete As String) As String
        For Each vTabla As String In vTablas
            Dim zResultado As String = GrabarTabla(objDataSetDiasOperativa, vTabla, vFiltroBD, vFiltroPaquete)
            If zResultado.Length > 0 Then Return zResultado
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Writes one table of the package: the stored rows of vFiltroBD are read and the package rows
    ''' of vFiltroPaquete ("" all) merged into them by key, then saved. Returns "" (also when the
    ''' package lacks the table) or the error text.
    ''' </summary>
    Private Function GrabarTabla(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones, ByVal vTabla As String, ByVal vFiltroBD As String, ByVal vFiltroPaquete As String) As String
        If Not objDataSetDiasOperativa.Tables.Contains(vTabla) Then Return ""
        Dim vda As CapaUtil.zTableAdapter = NuevoAdaptador()
        vda.TimeOut = 600
        Dim vdtDestino As New DataTable
        vda.Fill(vdtDestino, "*", vTabla, vFiltroBD)
        If vda.ErrorDescripcion.Length > 0 Then Return vda.ErrorDescripcion
        ' Only the package rows vFiltroPaquete selects are merged, and the package table itself is
        ' left unchanged.
        Dim vdtPaquete As DataTable = FiltrarFilas(objDataSetDiasOperativa.Tables(vTabla), vFiltroPaquete)
        vdtDestino.Merge(vdtPaquete)
        vda.Update(vdtDestino)
        ' ErrorDescripcion is "" when the save succeeded, which is what callers test with Length.
        Return vda.ErrorDescripcion
    End Function

    ''' <summary>
    ''' A copy of the rows of a package table that vFiltro selects ("" all of them).
    ''' </summary>
    Private Shared Function FiltrarFilas(ByVal vdt As DataTable, ByVal vFiltro As String) As DataTable
        ' Clone copies the schema only, and ImportRow copies each selected row with its values and
        ' row state.
        Dim vCopia As DataTable = vdt.Clone()
        For Each vdr As DataRow In vdt.Select(vFiltro)
            vCopia.ImportRow(vdr)
        Next
        Return vCopia
    End Function

    ''' <summary>
    ''' The fiscal documents the package brings besides the signatures: the substitute invoices
    ''' (FacturasSustitutivas) of its dates.
    ''' </summary>
    Private Sub ImportarFacturasSustitutivas(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones)
        If Not objDataSetDiasOperativa.Tables.Contains("FacturasSustitutivas_Cabecera") Then Exit Sub
        Dim fechaini As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechaini"))
        Dim fechafin As Date = CDate(objDataSetDiasOperativa.Tables("ParametrosPaquete").Rows(0).Item("Fechafin"))
        ' The lines' stored filter keeps lines whose header, joined by Serie and Numero, is dated
        ' within the package range. The headers are saved first, and the lines are skipped when
        ' that save failed.
        Dim zResultado As String = GrabarTabla(objDataSetDiasOperativa, "FacturasSustitutivas_Cabecera", zSQL.FechaEntre("Fecha", fechaini, fechafin), "")
        If zResultado.Length = 0 Then
            zResultado = GrabarTabla(objDataSetDiasOperativa, "FacturasSustitutivas_Lineas",
                              "EXISTS (SELECT 1 FROM FacturasSustitutivas_Cabecera C WHERE C.Serie = FacturasSustitutivas_Lineas.Serie AND C.Numero = FacturasSustitutivas_Lineas.Numero AND " &
                              zSQL.FechaEntre("C.Fecha", fechaini, fechafin) & ")", "")
        End If
        ' An error goes to the log only, and ImportarDiasOperativa carries on.
        If zResultado.Length > 0 Then ComunConsola.AnyadirMensaje(zResultado)
    End Sub

    ''' <summary>
    ''' The cash counts the package brought (dated from vDesde on) are marked as brought up to date
    ''' now, once the documents they count are in.
    ''' </summary>
    Private Function MarcarArqueosActualizados(ByVal vdtArqueos As DataTable, ByVal vDesde As DateTime) As String
        ' One timestamp serves the whole call, so each marked count gets the same date in
        ' Fecha_Ult_Actualizacion and the same time in Hora_Ult_Actualizacion.
        Dim vAhora As Date = Date.Now
        For Each vdr As DataRow In vdtArqueos.Select()
            ' Counts dated before vDesde are left as they are.
            If CDate(vdr("Fecha")) < vDesde Then Continue For
            Dim vda As CapaUtil.zTableAdapter = NuevoAdaptador()
            vda.EjecutarEscalarConParametros("UPDATE Caja_Arqueo SET Fecha_Ult_Actualizacion = @Dia, Hora_Ult_Actualizacion = @Hora WHERE Terminal = @Terminal AND Fecha = @Fecha",
                                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Dia", vAhora.Date), New SqlClient.SqlParameter("@Hora", vAhora),
                                                                                      New SqlClient.SqlParameter("@Terminal", vdr("Terminal")), New SqlClient.SqlParameter("@Fecha", vdr("Fecha"))})
            If vda.ErrorDescripcion.Length > 0 Then Return vda.ErrorDescripcion
        Next
        Return ""
    End Function

    ''' <summary>
    ''' A purchase note the platform already holds is replaced by the package's: its stored lines,
    ''' serial-number and size/colour sublines are removed (those the package brings).
    ''' </summary>
    Private Sub BorrarAlbaranCompraExistente(ByVal serie As String, ByVal numalba As String, ByVal vdtCabecera As DataTable, ByVal vdtLineas As DataTable, ByVal vdtSublineas As DataTable, ByVal vdtTyC As DataTable)
        ' Only the child tables the package brings are cleared: TyC first, then sublines, then
        ' lines. The stored header stays and is later updated through Merge. numalba must convert
        ' with CDec.
        Dim vTablas As New List(Of String)
        If vdtTyC IsNot Nothing Then vTablas.Add("AlbaranesC_Sublineas_TyC")
        If vdtSublineas IsNot Nothing Then vTablas.Add("AlbaranesC_Sublineas")
        If vdtLineas IsNot Nothing Then vTablas.Add("AlbaranesC_Lineas")
        For Each vTabla As String In vTablas
            NuevoAdaptador().EjecutarEscalarConParametros(String.Format("DELETE FROM {0} WHERE Serie_Albaran = @Serie AND Codigo = @Codigo", vTabla),
                                                New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", serie), New SqlClient.SqlParameter("@Codigo", CDec(numalba))})
        Next
    End Sub

    ''' <summary>
    ''' A purchase invoice the platform already holds is replaced by the package's: its stored lines
    ''' and due dates are removed (those the package brings), and so are the parts of the notes it
    ''' invoices that the package brings again (BorrarAlbaranCompraExistente).
    ''' </summary>
    Private Sub BorrarFacturaCompraExistente(ByVal serie As String, ByVal numfra As String, ByVal vdtFacCabecera As DataTable, ByVal vdtFacLineas As DataTable, ByVal vdtFacVtos As DataTable,
                     ByVal vdtAlbCabecera As DataTable, ByVal vdtAlbLineas As DataTable, ByVal vdtAlbSublineas As DataTable, ByVal vdtAlbTyC As DataTable)
        ' Due dates are cleared before lines, and only the tables the package brings.
        Dim vTablas As New List(Of String)
        If vdtFacVtos IsNot Nothing Then vTablas.Add("FacturasC_Vtos")
        If vdtFacLineas IsNot Nothing Then vTablas.Add("FacturasC_Lineas")
        For Each vTabla As String In vTablas
            NuevoAdaptador().EjecutarEscalarConParametros(String.Format("DELETE FROM {0} WHERE Serie = @Serie AND N_FRA = @Numero", vTabla),
                                                New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", serie), New SqlClient.SqlParameter("@Numero", CDec(numfra))})
        Next
        If vdtAlbCabecera Is Nothing Then Exit Sub
        ' Package notes billed on this invoice are found by Serie_Factura and Cod_Factura. For
        ' example, invoice F 12 selects the package notes with Serie_Factura 'F' and Cod_Factura
        ' 12, and each loses its stored child rows.
        For Each vdrNota As DataRow In vdtAlbCabecera.Select(String.Format("Serie_Factura = '{0}' AND Cod_Factura = {1}", serie.Replace("'", "''"), CapaUtil.zSQL.Numero(CDec(numfra))))
            BorrarAlbaranCompraExistente(CStr(vdrNota("Serie_Albaran")), CStr(vdrNota("Codigo")), vdtAlbCabecera, vdtAlbLineas, vdtAlbSublineas, vdtAlbTyC)
        Next
    End Sub

    ''' <summary>
    ''' Stock of the received purchase notes: each note whose lines the package brought posts the
    ''' articles of those lines as a purchase (PriceUpdater2.ActualizarStock).
    ''' </summary>
    Private Function ActualizarStockAlbaranesCompra(ByVal fechaini As Date, ByVal fechafin As Date, ByVal vdtLineas As DataTable) As String
        Dim vNotas As New Dictionary(Of String, HashSet(Of Decimal))
        For Each vdr As DataRow In vdtLineas.Select()
            ' Lines are grouped per note under a key made of series, a tab and code, which is
            ' split back below. For example, lines of note A 15 with articles 7, 7 and 9 give the
            ' key A<tab>15 with the set {7, 9}, the HashSet dropping the duplicate.
            Dim vClave As String = CStr(vdr("Serie_Albaran")) & ControlChars.Tab & CStr(vdr("Codigo"))
            If Not vNotas.ContainsKey(vClave) Then vNotas(vClave) = New HashSet(Of Decimal)
            vNotas(vClave).Add(CDec(vdr("Cod_Articulo")))
        Next
        For Each vNota As KeyValuePair(Of String, HashSet(Of Decimal)) In vNotas
            Dim vPartes() As String = vNota.Key.Split(ControlChars.Tab)
            Dim vAlbaran As New PriceUpdater2(True, False)
            ' A note that PriceUpdater2 cannot read is skipped, and the first stock error is
            ' returned.
            If Not vAlbaran.Leer(vPartes(0), CDec(vPartes(1))) Then Continue For
            Dim zResultado As String = vAlbaran.ActualizarStock(vNota.Value)
            If zResultado.Length > 0 Then Return zResultado
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Stock of the received adjustments: their warehouse sublines are posted as adjustments, one
    ''' posting per date.
    ''' </summary>
    Private Function ActualizarStockRegularizaciones(ByVal fechaini As Date, ByVal fechafin As Date, ByVal vdtSublineas As DataTable) As String
        If vdtSublineas Is Nothing Then Return ""
        Dim vPorFecha As New Dictionary(Of Date, CapaDatos_Stocks.DsStock.DTStockDataTable)
        For Each vdr As DataRow In vdtSublineas.Select()
            ' Sublines are grouped by their full Fecha, time included, so rows of one day with
            ' different times are posted separately.
            Dim vFecha As Date = CDate(vdr("Fecha"))
            If Not vPorFecha.ContainsKey(vFecha) Then vPorFecha(vFecha) = New CapaDatos_Stocks.DsStock.DTStockDataTable
            Dim vUds As Decimal = ValorDecimal(vdr, "Uds")
            Dim vPMC As Decimal = ValorDecimal(vdr, "PMC")
            ' Missing or null numeric columns count as 0 through ValorDecimal. The last value is
            ' PMC times units, so 3 units at PMC 2.50 give 7.50.
            vPorFecha(vFecha).AddDTStockRow(vFecha, CDec(vdr("Cod_Articulo")), ValorDecimal(vdr, "Almacen"), 0, 0, ValorDecimal(vdr, "Indice_Coeficiente"), vUds, vPMC, 0, vPMC * vUds)
        Next
        For Each vDia As KeyValuePair(Of Date, CapaDatos_Stocks.DsStock.DTStockDataTable) In vPorFecha
            ' Each date is posted as an adjustment. The first error returns, and later dates are
            ' not posted.
            Dim zResultado As String = StockSummaryBuilder.PostStockMovements(vDia.Value, MovementKind.Ajuste, vDia.Key)
            If zResultado.Length > 0 Then Return zResultado
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Stock of the received transfers: their lines move the units from Alma_Salida to Alma_Entrada,
    ''' one posting per date.
    ''' </summary>
    Private Function ActualizarStockTraspasos(ByVal fechaini As Date, ByVal fechafin As Date, ByVal vdtLineas As DataTable) As String
        If vdtLineas Is Nothing Then Return ""
        Dim vPorFecha As New Dictionary(Of Date, CapaDatos_Stocks.DsStock.DTStockDataTable)
        For Each vdr As DataRow In vdtLineas.Select()
            Dim vFecha As Date = CDate(vdr("Fecha"))
            If Not vPorFecha.ContainsKey(vFecha) Then vPorFecha(vFecha) = New CapaDatos_Stocks.DsStock.DTStockDataTable
            Dim vUds As Decimal = ValorDecimal(vdr, "Uds")
            Dim vPMC As Decimal = ValorDecimal(vdr, "PMC")
            ' The outgoing warehouse Alma_Salida and the incoming Alma_Entrada fill the two
            ' warehouse positions, and the amount is PMC times units as for adjustments.
            vPorFecha(vFecha).AddDTStockRow(vFecha, CDec(vdr("Cod_Articulo")), ValorDecimal(vdr, "Alma_Salida"), ValorDecimal(vdr, "Alma_Entrada"), 0, ValorDecimal(vdr, "Indice_Coeficiente"), vUds, vPMC, 0, vPMC * vUds)
        Next
        For Each vDia As KeyValuePair(Of Date, CapaDatos_Stocks.DsStock.DTStockDataTable) In vPorFecha
            Dim zResultado As String = StockSummaryBuilder.PostStockMovements(vDia.Value, MovementKind.Traspaso, vDia.Key)
            If zResultado.Length > 0 Then Return zResultado
        Next
        Return ""
    End Function

    Private Shared Function ValorDecimal(ByVal vdr As DataRow, ByVal vColumna As String) As Decimal
        ' For example, a row without a PMC column, or with PMC null, yields 0.
        If Not vdr.Table.Columns.Contains(vColumna) OrElse vdr.IsNull(vColumna) Then Return 0
        Return CDec(vdr(vColumna))
    End Function

    ''' <summary>
    ''' True when the platform already holds the sales note (series and number).
    ''' </summary>
    Private Function ExisteAlbaranVenta(ByVal objLinea As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow) As Boolean
        Dim vCuantos As Object = NuevoAdaptador().EjecutarEscalarConParametros("SELECT COUNT(*) FROM AlbaranesVenta_Cabecera WHERE Serie = @Serie AND Num_Albaran = @Numero",
                                                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", objLinea.Serie), New SqlClient.SqlParameter("@Numero", objLinea.Num_Albaran)})
        ' A null or DBNull result counts as not stored.
        Return vCuantos IsNot Nothing AndAlso Not IsDBNull(vCuantos) AndAlso CInt(vCuantos) > 0
    End Function

    ''' <summary>
    ''' Creates a payment form a received note names and the platform lacks. "" or the error text.
    ''' </summary>
    Private Function CrearFormaPago(ByVal vCodigo As Decimal) As String
        ' For example, code 4 creates a payment form described as 'FORMA DE PAGO 4'.
        Return CrearRegistroMaestro("FormasDePago", "Descripcion", vCodigo, String.Format("FORMA DE PAGO {0}", vCodigo))
    End Function

    ''' <summary>
    ''' Creates a sales representative a received note names and the platform lacks.
    ''' </summary>
    Private Function CrearRepresentante(ByVal vCodigo As Decimal) As String
        Return CrearRegistroMaestro("Representantes", "Nombre", vCodigo, String.Format("REPRESENTANTE {0}", vCodigo))
    End Function

    ''' <summary>
    ''' Creates a carrier a received note names and the platform lacks.
    ''' </summary>
    Private Function CrearAgenciaTransporte(ByVal vCodigo As Decimal) As String
        Return CrearRegistroMaestro("Agencias_Transporte", "Nombre", vCodigo, String.Format("AGENCIA DE TRANSPORTE {0}", vCodigo))
    End Function

    ''' <summary>
    ''' A new row of a master table, its code and name, the other columns filled as a new record's.
    ''' </summary>
    Private Function CrearRegistroMaestro(ByVal vTabla As String, ByVal vColumnaNombre As String, ByVal vCodigo As Decimal, ByVal vNombre As String) As String
        ' The 1 = 0 read gives the columns. The new row gets its code and name, then
        ' ControlaNulosFila fills its other nulls before the insert. The table must have a Codigo
        ' column.
        Dim vda As CapaUtil.zTableAdapter = NuevoAdaptador()
        Dim vdt As New DataTable
        vda.Fill(vdt, "*", vTabla, "1 = 0")
        If vda.ErrorDescripcion.Length > 0 Then Return vda.ErrorDescripcion
        Dim vdr As DataRow = vdt.NewRow()
        vdr("Codigo") = vCodigo
        vdr(vColumnaNombre) = vNombre
        CapaUtil.zDatos.ControlaNulosFila(vdr)
        vdt.Rows.Add(vdr)
        vda.Update(vdt)
        Return vda.ErrorDescripcion
    End Function

    ''' <summary>
    ''' True when a VAT band of a received note is right: an empty base, or a VAT percentage of the
    ''' Iva table whose surcharge is the band's (or the band has none).
    ''' </summary>
    Private Function EsIvaValido(ByVal vBase As Decimal, ByVal vPorcentajeIva As Decimal, ByVal vPorcentajeRecargo As Decimal) As Boolean
        ' For example, base 100 at IVA 21 with surcharge 0 needs any Iva row with 21, and with
        ' surcharge 5.2 that row must also have Recargo 5.2. A zero base returns True before any
        ' query.
        If vBase = 0 Then Return True
        Dim vCuantos As Object = NuevoAdaptador().EjecutarEscalarConParametros("SELECT COUNT(*) FROM Iva WHERE Iva = @Iva AND (@Recargo = 0 OR Recargo = @Recargo)",
                                                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Iva", vPorcentajeIva), New SqlClient.SqlParameter("@Recargo", vPorcentajeRecargo)})
        Return vCuantos IsNot Nothing AndAlso Not IsDBNull(vCuantos) AndAlso CInt(vCuantos) > 0
    End Function

    ''' <summary>
    ''' Messages of the package reader go to the log and to whoever listens to MessageReported.
    ''' </summary>
    Private Sub NotificarMensaje(ByVal mensaje As String)
        ' The message is logged first, then raised.
        ComunConsola.AnyadirMensaje(mensaje)
        RaiseEvent MessageReported(mensaje)
    End Sub

    ''' <summary>
    ''' The terminal that generated a package, from its file name (the number that follows the
    ''' kind prefix, as in ECAT321-Datos-3-20240131120000.xml); 0 when the name has none.
    ''' </summary>
    Private Shared Function TerminalDelNombre(ByVal vNombre As String) As Integer
        For Each vParte As String In PartesNombrePaquete(vNombre)
            Dim vNumero As Integer
            ' The terminal is the first part made only of digits and shorter than 8 characters.
            ' NumberStyles.None refuses signs and spaces, and the length test passes over long
            ' timestamp parts. For example, parts '12' and a 14-digit timestamp give 12.
            If vParte.Length < 8 AndAlso Integer.TryParse(vParte, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, vNumero) Then Return vNumero
        Next
        Return 0
    End Function

    ''' <summary>
    ''' The date in a package's file name (yyyyMMddHHmmss or yyyyMMdd); the minimum date when it has
    ''' none.
    ''' </summary>
    Private Shared Function FechaDelNombre(ByVal vNombre As String) As Date
        Dim vFecha As Date
        For Each vParte As String In PartesNombrePaquete(vNombre)
            ' The date is the first part that parses exactly as yyyyMMddHHmmss or yyyyMMdd.
            ' Otherwise zSQL.FechaMinima is returned.
            If Date.TryParseExact(vParte, {"yyyyMMddHHmmss", "yyyyMMdd"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, vFecha) Then Return vFecha
        Next
        Return zSQL.FechaMinima
    End Function

    ''' <summary>
    ''' The parts of a package file name after its kind prefix, split at '-' and '_'.
    ''' </summary>
    Private Shared Function PartesNombrePaquete(ByVal vNombre As String) As String()
        Dim vSinExtension As String = IO.Path.GetFileNameWithoutExtension(vNombre)
        For Each vPrefijo As String In {prefFicheroBaseTerminal, prefFicheroBaseTerminalVentas, prefFicheroBaseComercio, FxcPrefix, prefFicheroBaseTrasladoMercancias,
                                        EcatConfigSyncPrefix, EcatSyncPrefix, EtacSyncPrefix}
            ' Only the first matching prefix is stripped, and a name with none is split whole. For
            ' example, 'EDIST-12_A.xml' loses its extension and prefix, leaving '12_A', which
            ' splits into '12' and 'A'. Empty parts from doubled separators are dropped.
            If vSinExtension.StartsWith(vPrefijo, StringComparison.OrdinalIgnoreCase) Then
                vSinExtension = vSinExtension.Substring(vPrefijo.Length)
                Exit For
            End If
        Next
        Return vSinExtension.Split({"-"c, "_"c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' True when the package carries management data (ParametrosPaquete.PaqueteConGestion).
    ''' </summary>
    Private Shared Function EsPaqueteConGestion(ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones) As Boolean
        Dim vdt As DataTable = objDataSetDiasOperativa.Tables("ParametrosPaquete")
        ' A missing table, row or column, or a null value, gives False.
        If vdt Is Nothing OrElse vdt.Rows.Count = 0 OrElse Not vdt.Columns.Contains("PaqueteConGestion") OrElse vdt.Rows(0).IsNull("PaqueteConGestion") Then Return False
        Return CBool(vdt.Rows(0)("PaqueteConGestion"))
    End Function

    ''' <summary>
    ''' A package that could not be imported is moved to the Erroneos folder beside it, so the next
    ''' reception does not take it again.
    ''' </summary>
    Private Sub MoverAErroneos(ByVal vFichero As IO.FileInfo)
        Try
            Dim vCarpeta As String = Path.Combine(vFichero.DirectoryName, "Erroneos")
            Directory.CreateDirectory(vCarpeta)
            Dim vDestino As String = Path.Combine(vCarpeta, vFichero.Name)
            ' An older file of the same name in Erroneos is deleted first, since FileInfo.MoveTo
            ' does not overwrite. Any error is logged and the file stays where it was.
            If File.Exists(vDestino) Then File.Delete(vDestino)
            vFichero.MoveTo(vDestino)
        Catch ex As Exception
            ComunConsola.AnyadirMensaje(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a package is imported: the files it carries (FicherosExternos, the articles'
    ''' photographs) are written to the images folder.
    ''' </summary>
    Private Sub GuardarFicherosExternos(ByVal vNombre As String, ByVal objDataSetDiasOperativa As DsPaqueteComunicaciones)
        If Not objDataSetDiasOperativa.Tables.Contains("FicherosExternos") Then Exit Sub
        For Each vdr As DataRow In objDataSetDiasOperativa.Tables("FicherosExternos").Select()
            If vdr.IsNull("NombreFichero") OrElse vdr.IsNull("Contenido") Then Continue For
            Try
                Directory.CreateDirectory(zClsAplicacion.Rutas.Imagenes)
                ' Path.GetFileName keeps only the name part, so each file lands directly in the
                ' images folder and replaces any file of that name. A failure is logged and the
                ' next file is tried.
                File.WriteAllBytes(Path.Combine(zClsAplicacion.Rutas.Imagenes, Path.GetFileName(CStr(vdr("NombreFichero")))), CType(vdr("Contenido"), Byte()))
            Catch ex As Exception
                ComunConsola.AnyadirMensaje(String.Format("{0}: {1}", vNombre, ex.Message))
            End Try
        Next
    End Sub

#End Region

    Private Class DecimalRange
        Public FirstValue As Decimal
        Public SecondValue As Decimal
    End Class
End Class
