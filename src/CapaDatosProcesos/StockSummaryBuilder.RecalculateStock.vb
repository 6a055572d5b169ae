Imports CapaUtil
Imports CapaDatos_Gestion.DsAlbaranesGestion
Imports CapaDatos_Stocks.DsAlbaranesC

Partial Public Class StockSummaryBuilder
	''' <summary>
	''' Progress callback. Every call uses ?.Invoke, so with no handler set the recalculation runs
	''' without progress messages.
	''' </summary>
	Private _changeHandler As ReplenishmentHandler

	''' <summary>
	'''		Pone a cero todos los campos que se utilizan en el cálculo de stocks y estadísticas de los artículos
	'''		para posteriormente volver a recalcularlos.
	''' </summary>
	Public Sub RecalculateStock(Optional regrabarArticulos As Boolean = False)
		' Clears every stock, cost and lot figure and then replays documents in a fixed order:
		' initial stocks, supplier notes, transfers, regularizations, manufacturing, lot transfers
		' and sales notes. Each step builds on the totals left by the earlier ones, so the order
		' of the blocks matters, as noted for the supplier notes below.
		Dim Adaptador As New CapaUtil.zTableAdapter
		Dim Sql, MensError As String


		'------------------------------------------
		'Poner todos los stocks informados a cero
		'------------------------------------------
		If Not AppState.GeneralParams.EntradaCiegaAlbaC Then
			Dim ComprobAlbaranesC As New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
			Adaptador.Fill(ComprobAlbaranesC, "*", "AlbaranesC_Cabecera", "PrecioCosteActualizar = 'True'", "Serie_Albaran,Codigo", False, True, "")
			If ComprobAlbaranesC.Rows.Count > 0 Then
				zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(21196), Traducs.Traducs.Traduc(5224), MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
				Exit Sub
			End If
		End If
		_changeHandler?.Invoke(Traducs.Traducs.Traduc(8732))
		' The update has no WHERE clause and resets every article in every warehouse.
		Sql = "UPDATE Articulos_Stock "
		Sql &= "SET Uds_Iniciales = 0, "
		Sql &= "    Uds_Compras = 0, "
		Sql &= "    Uds_Ventas = 0, "
		Sql &= "    Uds_Regularizacion_In = 0, "
		Sql &= "    Uds_Regularizacion_Out = 0, "
		Sql &= "    Uds_Traspaso_In = 0, "
		Sql &= "    Uds_Traspaso_Out = 0, "
		Sql &= "    Uds_Fabricacion_In = 0, "
		Sql &= "    Uds_Fabricacion_Out = 0, "
		Sql &= "    Stock_Actual = 0, "
		Sql &= "    Importe_Inicial = 0, "
		Sql &= "    Importe_Compras = 0, "
		Sql &= "    PMC = 0, "
		Sql &= "    UPC = 0, "
		' The last purchase date goes back to zSQL's minimum date rather than being cleared.
		Sql &= "    UltimaFechaUPC = " & zSQL.Fecha(zSQL.FechaMinima) & ", "
		Sql &= "    UDto = 0,"
		Sql &= "    Importe_Traspasos = 0"
		Adaptador.EjecutarEscalar(Sql)
		' Rows with a configured minimum or maximum are only zeroed above. All other rows are
		' deleted and left to the replay below to recreate.
		Adaptador.Borrar("Articulos_Stock", "Stock_Minimo=0 AND Stock_Maximo=0", "")
		' Wiped for every article, so the replay has to rebuild all of it.
		Adaptador.Borrar("Articulos_TyC_Stock", "", "")
		_changeHandler?.Invoke(Traducs.Traducs.Traduc(8733))
		Sql = "UPDATE Articulos "
		Sql &= "SET Uds_Iniciales = 0, "
		Sql &= "    Uds_Compra = 0, "
		Sql &= "    Importe_Inicial = 0, "
		Sql &= "    Importe_Compra = 0, "
		Sql &= "    PMC = 0, "
		Sql &= "    UPC = 0"
		Adaptador.EjecutarEscalar(Sql)
		_changeHandler?.Invoke(Traducs.Traducs.Traduc(8734))
		Sql = "UPDATE Articulos_Coeficientes "
		Sql &= "SET UPC = 0, "
		Sql &= "    UDto = 0"
		Adaptador.EjecutarEscalar(Sql)
		_changeHandler?.Invoke(Traducs.Traducs.Traduc(8735))
		' Only the full recalculation clears the lot lines. The date-based one leaves this table
		' as it is.
		Adaptador.Borrar("StockLotes_Lineas", "", "")


		'----------------------------------------------------------------
		'POR CADA STOCK INICIAL
		'----------------------------------------------------------------
		Dim StockInic As New CapaDatos_Stocks.DsStockInicial.StockInicial_CabeceraDataTable
		Dim ClaseStocksIni As New InitialStockLoader(True)
		Dim CodAlmacen As Decimal
		' Ordered by warehouse. The transfer, regularization, manufacturing and lot transfer loops
		' go by date, and the notes by series and number.
		Adaptador.Fill(StockInic, "*", "StockInicial_Cabecera", "", "Almacen", False, True, "")
		For Each RLin As CapaDatos_Stocks.DsStockInicial.StockInicial_CabeceraRow In StockInic.Select
			CodAlmacen = RLin.Almacen
			_changeHandler?.Invoke(String.Format(Traducs.Traducs.Traduc(8736), CodAlmacen))
			' A document that cannot be read is skipped without any message. The same holds for
			' every replay loop below.
			If ClaseStocksIni.Leer(CodAlmacen) Then
				ClaseStocksIni.ActualizarStock(Nothing)
			End If
		Next


		'----------------------------------------------------------------------------------------------------------------------------
		'POR CADA ALBARAN CLIENTE POST
		'----------------------------------------------------------------------------------------------------------------------------
		Dim b_AlbaranesC_Cabecera As New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
		Dim AlbaranesCPost As New PriceUpdater2(True, False)
		Dim ClaveAlbaran As String
		Dim NumAlbaran As Decimal
		'IMPORTANTE: Hay que hacer primero los albaranes a clientes y luego los albaranes de proveedor para que se procesen siempre los de 
		'proveedor (que son los que ajustan el coste de las compras) de forma posterior. De esta forma podemos asegurar que cualquier cambio 
		'de coste al final siempre se tiene en cuenta. Esto es MUY importante porque a veces un cliente nos han pedido que el albaran del
		'proveedor refleje exactamente el coste con el que ha llegado la mercancia y ese coste siempre se debe respetar durante todos los
		'cálculos y procesos, por eso al grabar un albaran de proveedor se pone automaticamente el flag PrecioCosteActualizar para que 
		'nunca se modifique durante todo el proceso de actualizacion de stocks.
		'---------------------------------------------------------------------------------------------------------------------------------------

		'Añadido 19/07/2022 : En la habilitación de las entradas ciegas, el precio coste actualizar false causa muchos problemas
		'por la mala imputación de UPCs y PMCs en los artículos. Hay que tenerlo en cuenta para el mantenimiento o futuro arreglo,
		'para las actualizaciones de stock en albaranes de proveedor.
		If AppState.GeneralParams.EntradaCiegaAlbaC Then
			' With blind entries enabled, every supplier note is replayed whatever its
			' PrecioCosteActualizar flag.
			Adaptador.Fill(b_AlbaranesC_Cabecera, "*", "AlbaranesC_Cabecera", "", "Serie_Albaran,Codigo", False, True, "")
		Else
			' Without blind entries, the recalculation only goes on when no supplier note has
			' PrecioCosteActualizar set to 'True'. One such header is enough to warn and stop.
			Adaptador.Fill(b_AlbaranesC_Cabecera, "*", "AlbaranesC_Cabecera", "PrecioCosteActualizar = 'True'", "Serie_Albaran,Codigo", False, True, "")
			If b_AlbaranesC_Cabecera.Rows.Count > 0 Then
				zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(21196), Traducs.Traducs.Traduc(5224), MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
				' The same check already runs before any total is cleared, so this exit is only
				' reached when a note was flagged while the recalculation was running.
				Exit Sub
			End If
			' Reached only when the previous query returned no rows, so the table ends up holding
			' just the notes whose flag is 'False'.
			Adaptador.Fill(b_AlbaranesC_Cabecera, "*", "AlbaranesC_Cabecera", "PrecioCosteActualizar = 'False'", "Serie_Albaran,Codigo", False, True, "")
		End If
		AlbaranesCPost.ModoRecalculo = True
		For Each RLinPost As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow In b_AlbaranesC_Cabecera.Select
			With RLinPost
				ClaveAlbaran = .Serie_Albaran
				NumAlbaran = .Codigo
				_changeHandler?.Invoke(String.Format(Traducs.Traducs.Traduc(8737), ClaveAlbaran, NumAlbaran))
				If AlbaranesCPost.Leer(ClaveAlbaran, NumAlbaran) Then
					MensError = AlbaranesCPost.ActualizarStock(Nothing)
					' An error from one note is shown and the loop goes on with the next, so one
					' run can raise several messages.
					If MensError <> "" Then
						zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
					End If
				End If
			End With
		Next
		If Not AlbaranesCPost.TodoActualizado Then
			zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(8738), MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
		End If


		'--------------------------------------------------------------------------------------------------------------------
		'POR CADA TRASPASO
		'--------------------------------------------------------------------------------------------------------------------
		Dim TraspsOrig As New CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraDataTable
		Dim ClaseTraspasoAlm As New WarehouseTransfer(True)
		Dim FechaTraspaso As Date
		Adaptador.Fill(TraspsOrig, "*", "TraspasoAlmacenes_Cabecera", "", "Fecha", False, True, "")
		For Each RLinTr As CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraRow In TraspsOrig.Select
			FechaTraspaso = RLinTr.Fecha
			_changeHandler?.Invoke(String.Format(Traducs.Traducs.Traduc(8739), FechaTraspaso))
			' Transfers are read back by date, so Leer receives the header's Fecha rather than a
			' document number. Regularizations, manufacturing and lot transfers below work the
			' same way.
			If ClaseTraspasoAlm.Leer(FechaTraspaso) Then
				MensError = ClaseTraspasoAlm.ActualizarStock(Nothing)
				If MensError <> "" Then
					zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
				End If
			End If
		Next


		'----------------------------------------------------------------------------------------------------------------------------------------
		'POR CADA REGULARIZACION
		'----------------------------------------------------------------------------------------------------------------------------------------
		Dim RegularizOrig As New CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraDataTable
		Dim ClaseRegularizac As New LineItemValidator(True)
		Dim FechaRegulariz As Date
		Adaptador.Fill(RegularizOrig, "*", "Regularizaciones_Cabecera", "", "Fecha", False, True, "")
		For Each RLinReg As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraRow In RegularizOrig.Select
			FechaRegulariz = RLinReg.Fecha
			_changeHandler?.Invoke(String.Format(Traducs.Traducs.Traduc(8740), FechaRegulariz))
			If ClaseRegularizac.Leer(FechaRegulariz) Then
				MensError = ClaseRegularizac.RegularizarStockCompleto(True)
				If MensError <> "" Then
					zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
				End If
			End If
		Next


		'----------------------------------------------------------------------------------------------------------------------------
		'POR CADA FABRICACION
		'----------------------------------------------------------------------------------------------------------------------------
		Dim FabricacOrig As New CapaDatos_Stocks.DsFabricaciones.Fabricaciones_CabeceraDataTable
		Dim ClaseFabricac As New Manufacturing(True)
		Dim FechaFabric As Date
		Adaptador.Fill(FabricacOrig, "*", "Fabricaciones_Cabecera", "", "Fecha", False, True, "")
		For Each RLinFab As CapaDatos_Stocks.DsFabricaciones.Fabricaciones_CabeceraRow In FabricacOrig.Select
			FechaFabric = RLinFab.Fecha
			_changeHandler?.Invoke(String.Format(Traducs.Traducs.Traduc(8741), FechaFabric))
			If ClaseFabricac.Leer(FechaFabric) Then
				MensError = ClaseFabricac.ActualizarStock(Nothing)
				If MensError <> "" Then
					zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
				End If
			End If
		Next


		'-----------------------------------------------------------------------------------------------
		'POR CADA TRASPASO DESDE LOTE
		'-----------------------------------------------------------------------------------------------
		Dim LtsTraspasOrig As New CapaDatos_Stocks.DsLotesTraspasos.Lotes_Traspasos_CabeceraDataTable
		Dim ClaseLtsTraspas As New LotTransfer(True)
		Dim FechaLoteTrasp As Date
		Adaptador.Fill(LtsTraspasOrig, "*", "Lotes_Traspasos_Cabecera", "", "Fecha", False, True, "")
		For Each RLinLtT As CapaDatos_Stocks.DsLotesTraspasos.Lotes_Traspasos_CabeceraRow In LtsTraspasOrig.Select
			FechaLoteTrasp = RLinLtT.Fecha
			_changeHandler?.Invoke(String.Format(Traducs.Traducs.Traduc(8742), FechaLoteTrasp))
			If ClaseLtsTraspas.Leer(FechaLoteTrasp) Then
				MensError = ClaseLtsTraspas.ActualizarStock(Nothing)
				If MensError <> "" Then
					zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
				End If
			End If
		Next


		'----------------------------------------------------------------
		'POR CADA ALBARAN DE VENTAS POST
		'----------------------------------------------------------------
		Dim b_AlbaranesVta_Cabecera As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
		Dim AlbVtasPost As New SalesNoteMaintenance(True, False)
		Dim ClaveAlbaranVta As String
		Dim NumAlbaranVta As Decimal
		Adaptador.Fill(b_AlbaranesVta_Cabecera, "*", "AlbaranesVenta_Cabecera", "", "Serie,Num_Albaran", False, True, "")
		For Each RLinPost As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow In b_AlbaranesVta_Cabecera.Select
			With RLinPost
				ClaveAlbaranVta = .Serie
				NumAlbaranVta = .Num_Albaran
				_changeHandler?.Invoke(String.Format(Traducs.Traducs.Traduc(8743), ClaveAlbaranVta, NumAlbaranVta))
				If AlbVtasPost.Leer(ClaveAlbaranVta, NumAlbaranVta) Then
					MensError = AlbVtasPost.ActualizarStock(Nothing)
					If MensError <> "" Then
						zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
					End If
				End If
			End With
		Next

		ReplaySalesMovements()

		' Optional last step that reads and saves every article again, after all stock figures
		' have been rebuilt.
		If regrabarArticulos Then
			Dim tabla As New CapaDatos.DsArticulos.ArticulosDataTable
			Dim CamposSel As String = "Codigo"
			Dim PeticionSel As String = "Articulos"
			Dim BufferLotes As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)

			' Only the Codigo column is loaded here. Each article is then read in full through
			' Leer.
			Adaptador.Fill(tabla, CamposSel, PeticionSel, "", "", True, True, "")

			For Each RLin_Art_TMP As CapaDatos.DsArticulos.ArticulosRow In tabla.Select
				'Hace que se vuelva a recalcular el codigo y lo graba
				If BufferLotes.Leer(RLin_Art_TMP.Codigo) Then
					BufferLotes.ModoBorrado = False 'Evita que se vuelva a poner el modo borrado (de fondo.Fill())
					BufferLotes.RecalcularCodigoBarras = True 'Para que recalcule el código de barras
					BufferLotes.Grabar(False, True, True, True)

					' Progress is reported only for articles that Leer found.
					_changeHandler?.Invoke(String.Format(Traducs.Traducs.Traduc(13471), RLin_Art_TMP.Codigo))
				End If
			Next
		End If
	End Sub

	''' <summary>
	'''		Pone a cero todos los campos que se utilizan en el cálculo de stocks y estadísticas de los articulos
	'''		con movimientos en la fecha indicada y los vuelve a recalcular
	''' </summary>
	Public Shared Sub RecalculateStockForDate(fecha As Date)
		' Being Shared, this method cannot reach _changeHandler and reports no progress. The
		' affected articles come from supplier notes, transfers, regularizations, sales notes and
		' stock movements dated on the given day. Manufacturing and lot transfers add no articles
		' here and are not replayed.
		Dim Adaptador As New CapaUtil.zTableAdapter
		Dim Sql, MensError As String
		Dim CodArticulo As Decimal
		' A HashSet keeps each article once even when it appears in several documents or lines of
		' the day.
		Dim ArticulosAfectados As New HashSet(Of Decimal)

		Dim AlbaranesCTmp As New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
		' The same instances gather the day's articles here and replay the documents later on.
		Dim AlbaranesCPost As New PriceUpdater2(True, False)
		Dim ClaveAlbaran As String
		Dim NumAlbaran As Decimal

		Adaptador.Fill(AlbaranesCTmp, "*", "AlbaranesC_Cabecera", zSQL.FechaIgual("Fecha_Albaran", fecha), "Serie_Albaran,Codigo", False, True, "")
		For Each RLinPost As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow In AlbaranesCTmp.Select
			With RLinPost
				ClaveAlbaran = .Serie_Albaran
				NumAlbaran = .Codigo
				If AlbaranesCPost.Leer(ClaveAlbaran, NumAlbaran) Then
					' Lin(1) holds the lines of the note just read. Their articles join the
					' affected set.
					For Each RLin As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow In CType(AlbaranesCPost.Lin(1), CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasDataTable).Select
						CodArticulo = RLin.Cod_Articulo
						If Not ArticulosAfectados.Contains(CodArticulo) Then
							ArticulosAfectados.Add(CodArticulo)
						End If
					Next
				End If
			End With
		Next

		Dim b_TraspasoAlmacenes_Cabecera As New CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraDataTable
		Dim TraspAlmacenesCPost As New WarehouseTransfer(True)
		Dim FechaTraspaso As Date
		Adaptador.Fill(b_TraspasoAlmacenes_Cabecera, "*", "TraspasoAlmacenes_Cabecera", zSQL.FechaIgual("Fecha", fecha), "Fecha", False, True, "")
		For Each RLinPost As CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraRow In b_TraspasoAlmacenes_Cabecera.Select
			FechaTraspaso = RLinPost.Fecha
			If TraspAlmacenesCPost.Leer(FechaTraspaso) Then
				For Each RLin As CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_LineasRow In CType(TraspAlmacenesCPost.Lin(1), CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable).Select
					CodArticulo = RLin.Cod_Articulo
					If Not ArticulosAfectados.Contains(CodArticulo) Then
						ArticulosAfectados.Add(CodArticulo)
					End If
				Next
			End If
		Next

		Dim b_Regularizaciones_Cabecera As New CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraDataTable
		Dim RegularizPost As New LineItemValidator(True)
		Dim FechaRegulariz As Date
		Adaptador.Fill(b_Regularizaciones_Cabecera, "*", "Regularizaciones_Cabecera", zSQL.FechaIgual("Fecha", fecha), "Fecha", False, True, "")
		For Each RLinPost As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraRow In b_Regularizaciones_Cabecera.Select
			FechaRegulariz = RLinPost.Fecha
			If RegularizPost.Leer(FechaRegulariz) Then
				For Each RLin As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow In CType(RegularizPost.Lin(1), CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasDataTable).Select
					CodArticulo = RLin.Cod_Articulo
					If Not ArticulosAfectados.Contains(CodArticulo) Then
						ArticulosAfectados.Add(CodArticulo)
					End If
				Next
			End If
		Next


		'----------------------------------------------------------------
		'POR CADA ALBARAN DE VENTAS POST
		'----------------------------------------------------------------
		Dim b_AlbaranesVta_Cabecera As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
		Dim AlbVtasPost As New SalesNoteMaintenance(True, False)
		Dim ClaveAlbaranVta As String
		Dim NumAlbaranVta As Decimal
		Adaptador.Fill(b_AlbaranesVta_Cabecera, "*", "AlbaranesVenta_Cabecera", zSQL.FechaIgual("Fecha_Albaran", fecha), "Serie,Num_Albaran", False, True, "")
		For Each RLinPost As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow In b_AlbaranesVta_Cabecera.Select
			With RLinPost
				ClaveAlbaranVta = .Serie
				NumAlbaranVta = .Num_Albaran
				If AlbVtasPost.Leer(ClaveAlbaranVta, NumAlbaranVta) Then
					For Each RLin As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasRow In CType(AlbVtasPost.Lin(1), CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasDataTable).Select
						' Sales lines carry the article in Articulo, while the other document
						' lines use Cod_Articulo.
						CodArticulo = RLin.Articulo
						If Not ArticulosAfectados.Contains(CodArticulo) Then
							ArticulosAfectados.Add(CodArticulo)
						End If
					Next
				End If
			End With
		Next

		' Buscamos si tenemos movimientos de stock en ese día e incluimos sus artículos involucrados en el proceso
		Dim tablaMovs As New CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_StockDataTable
		Dim numMovs As Integer = 0

		' Stock movements on the date add their articles even when no document of that day lists
		' them.
		Call Adaptador.Fill(tablaMovs, "*", "Ventas_Movimientos_Stock", zSQL.FechaIgual("Fecha", fecha), "Fecha", False, True, "")
		For Each rw As CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_StockRow In tablaMovs.Select
			numMovs += 1
			CodArticulo = rw.Articulo
			If Not ArticulosAfectados.Contains(CodArticulo) Then
				ArticulosAfectados.Add(CodArticulo)
			End If
		Next


		' With no documents or movements on the date the set is empty, so nothing is reset, yet
		' the replay below still reads every document.
		For Each CodArticulo In ArticulosAfectados
			Sql = "UPDATE Articulos_Stock "
			Sql &= "SET Uds_Iniciales = 0, "
			Sql &= "    Uds_Compras = 0, "
			Sql &= "    Uds_Ventas = 0, "
			Sql &= "    Uds_Regularizacion_In = 0, "
			Sql &= "    Uds_Regularizacion_Out = 0, "
			Sql &= "    Uds_Traspaso_In = 0, "
			Sql &= "    Uds_Traspaso_Out = 0, "
			Sql &= "    Uds_Fabricacion_In = 0, "
			Sql &= "    Uds_Fabricacion_Out = 0, "
			Sql &= "    Stock_Actual = 0, "
			Sql &= "    Importe_Inicial = 0, "
			Sql &= "    Importe_Compras = 0, "
			Sql &= "    PMC = 0, "
			Sql &= "    UPC = 0, "
			Sql &= "    UltimaFechaUPC = " & zSQL.Fecha(zSQL.FechaMinima) & ", "
			Sql &= "    UDto = 0,"
			Sql &= "    Importe_Traspasos = 0"
			Sql &= "WHERE Codigo = " & CodArticulo.ToString
			Adaptador.EjecutarEscalar(Sql)
		Next
		For Each CodArticulo In ArticulosAfectados
			' As in the full run, rows with a configured minimum or maximum stay, zeroed. The
			' remaining rows of the affected articles are deleted.
			Adaptador.Borrar("Articulos_Stock", "Codigo = " & CodArticulo.ToString & " AND Stock_Minimo=0 AND Stock_Maximo=0", "")
		Next

		For Each CodArticulo In ArticulosAfectados
			Adaptador.Borrar("Articulos_TyC_Stock", "Articulo = " & CodArticulo.ToString, "")
		Next

		For Each CodArticulo In ArticulosAfectados
			Sql = "UPDATE Articulos "
			Sql &= "SET Uds_Iniciales = 0, "
			Sql &= "    Uds_Compra = 0, "
			Sql &= "    Importe_Inicial = 0, "
			Sql &= "    Importe_Compra = 0, "
			Sql &= "    PMC = 0, "
			Sql &= "    UPC = 0"
			Sql &= "WHERE Codigo = " & CodArticulo.ToString
			Adaptador.EjecutarEscalar(Sql)
		Next

		For Each CodArticulo In ArticulosAfectados
			Sql = "UPDATE Articulos_Coeficientes "
			Sql &= "SET UPC = 0, "
			Sql &= "    UDto = 0"
			Sql &= "WHERE Codigo = " & CodArticulo.ToString
			Adaptador.EjecutarEscalar(Sql)
		Next


		'----------------------------------------------------------------
		'POR CADA STOCK INICIAL
		'----------------------------------------------------------------
		Dim b_StockInic As New CapaDatos_Stocks.DsStockInicial.StockInicial_CabeceraDataTable
		' Documents of every date are read again, not only the given day, because Stock_Actual and
		' the other totals just zeroed are cumulative over the whole history. Each replay call
		' receives the affected set.
		Dim ClaseStocksIni As New InitialStockLoader(True)
		Dim CodAlmacen As Decimal
		Adaptador.Fill(b_StockInic, "*", "StockInicial_Cabecera", "", "Almacen", False, True, "")
		For Each RLin As CapaDatos_Stocks.DsStockInicial.StockInicial_CabeceraRow In b_StockInic.Select
			CodAlmacen = RLin.Almacen
			If ClaseStocksIni.Leer(CodAlmacen) Then
				ClaseStocksIni.ActualizarStock(ArticulosAfectados)
			End If
		Next


		'----------------------------------------------------------------
		'POR CADA ALBARAN CLIENTE POST
		'----------------------------------------------------------------
		'IMPORTANTE: Hay que hacer primero los albaranes a clientes y luego los albaranes de proveedor para que se procesen siempre los de proveedor (que son los que ajustan el coste de las compras) de forma posterior. De esta forma podemos asegurar que cualquier cambio de coste al final siempre se tiene en cuenta. Esto es MUY importante porque a veces un cliente nos han pedido que el albaran del proveedor refleje exactamente el coste con el que ha llegado la mercancia y ese coste siempre se debe respetar durante todos los calculos y procesos, por eso al grabar un albaran de proveedor se pone automaticamente el flag PrecioCosteActualizar para que nunca se modifique durante todo el proceso de actualizacion de stocks.
		Adaptador.Fill(AlbaranesCTmp, "*", "AlbaranesC_Cabecera", "", "Serie_Albaran,Codigo", False, True, "")
		AlbaranesCPost.ModoRecalculo = True
		For Each RLinPost As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow In AlbaranesCTmp.Select
			With RLinPost
				ClaveAlbaran = .Serie_Albaran
				NumAlbaran = .Codigo
				If AlbaranesCPost.Leer(ClaveAlbaran, NumAlbaran) Then
					MensError = AlbaranesCPost.ActualizarStock(ArticulosAfectados)
					If MensError <> "" Then
						zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
					End If
				End If
			End With
		Next
		If Not AlbaranesCPost.TodoActualizado Then
			zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(8738), MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
		End If


		'----------------------------------------------------------------
		'POR CADA TRASPASO
		'----------------------------------------------------------------
		Adaptador.Fill(b_TraspasoAlmacenes_Cabecera, "*", "TraspasoAlmacenes_Cabecera", "", "Fecha", False, True, "")
		For Each RLinPost As CapaDatos_Stocks.DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraRow In b_TraspasoAlmacenes_Cabecera.Select
			FechaTraspaso = RLinPost.Fecha
			If TraspAlmacenesCPost.Leer(FechaTraspaso) Then
				MensError = TraspAlmacenesCPost.ActualizarStock(ArticulosAfectados)
				If MensError <> "" Then
					zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
				End If
			End If
		Next


		'----------------------------------------------------------------
		'POR CADA REGULARIZACION
		'----------------------------------------------------------------
		Adaptador.Fill(b_Regularizaciones_Cabecera, "*", "Regularizaciones_Cabecera", "", "Fecha", False, True, "")
		For Each RLinPost As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraRow In b_Regularizaciones_Cabecera.Select
			FechaRegulariz = RLinPost.Fecha
			If RegularizPost.Leer(FechaRegulariz) Then
				MensError = RegularizPost.RegularizarArticulos(ArticulosAfectados)
				If MensError <> "" Then
					zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
				End If
			End If
		Next

		'----------------------------------------------------------------
		'POR CADA ALBARAN DE VENTAS POST
		'----------------------------------------------------------------
		Adaptador.Fill(b_AlbaranesVta_Cabecera, "*", "AlbaranesVenta_Cabecera", "", "Serie,Num_Albaran", False, True, "")
		For Each RLinPost As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow In b_AlbaranesVta_Cabecera.Select
			With RLinPost
				ClaveAlbaranVta = .Serie
				NumAlbaranVta = .Num_Albaran
				If AlbVtasPost.Leer(ClaveAlbaranVta, NumAlbaranVta) Then
					MensError = AlbVtasPost.ActualizarStock(ArticulosAfectados)
					If MensError <> "" Then
						zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
					End If
				End If
			End With
		Next

		ReplaySalesMovements(ArticulosAfectados)
	End Sub

	''' <summary>
	''' Books the stored daily sales movements (Ventas_Movimientos_Stock) to stock again, day by
	''' day, after the counters were cleared: all of them, or only those of the given articles.
	''' </summary>
	Private Shared Sub ReplaySalesMovements(Optional ByVal articles As HashSet(Of Decimal) = Nothing)
		Dim adapter As New CapaUtil.zTableAdapter
		Dim movements As New CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_StockDataTable
		adapter.Fill(movements, "*", "Ventas_Movimientos_Stock", "", "Fecha,Almacen,Articulo", True, True, "")
		Dim stock As New CapaDatos_Stocks.DsStock.DTStockDataTable
		Dim day As Date = Date.MinValue
		For Each movement As CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_StockRow In movements.Select("", "Fecha")
			If articles IsNot Nothing AndAlso Not articles.Contains(movement.Articulo) Then Continue For
			If movement.Fecha <> day AndAlso stock.Count > 0 Then
				PostStockMovements(stock, MovementKind.Venta, day)
				stock = New CapaDatos_Stocks.DsStock.DTStockDataTable
			End If
			day = movement.Fecha
			stock.AddDTStockRow(movement.Fecha, movement.Articulo, movement.Almacen, 0, 0, 0, If(movement.IsNull("Uds"), 0D, movement.Uds), 0, 0, 0)
		Next
		If stock.Count > 0 Then PostStockMovements(stock, MovementKind.Venta, day)
	End Sub

End Class
