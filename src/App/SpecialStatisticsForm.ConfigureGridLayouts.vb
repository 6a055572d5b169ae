' Lays out three hierarchical Infragistics grids, each with three bands, by the same recipe: every
' column in a band is hidden, a fixed list is shown again, and each shown column gets a caption, a
' width and a visible position. Grid1 and Grid3 share a ten-column shape that pairs UPC and PMC
' figures with their benefit amount and percentage, differing only in the two amount columns after
' the description. Grid2 instead shows purchase, sales and stock figures plus season columns. Each
' grid then gets whole-row selection on click and a navy active row with white text. The method
' only touches layout, so it needs each grid already bound to data that yields bands 0 to 2 with
' every key named here.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports System.Data.SqlClient

Partial Public Class SpecialStatisticsForm
	Inherits FormBaseVisualConPie

#Region "Configuracion Grid General"

	''' <summary>
	''' Works on the bands the grids built from their bound data, so a grid with fewer than three
	''' bands, or a band lacking any key used below, makes the lookup fail rather than skipping it.
	''' Running it again gives the same result, because each band is first reset by hiding all of
	''' its columns.
	''' </summary>
	Private Sub ConfigureGridLayouts()
		'bandas Grid
		With Grid1.DisplayLayout.Bands(0)
			' Each With block is its own scope, so the same loop counter is declared afresh in
			' every band section.
			Dim i As Integer
			' Hiding by index rather than by key reaches every column the data source supplies, so
			' a column added to the query later stays invisible until it is named in the list
			' below.
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			' Only these ten keys become visible in the top band; the order of these lines has no
			' effect on the display, which is fixed by the VisiblePosition values further down.
			.Columns("Marca").Hidden = False
			.Columns("Descripcion").Hidden = False
			.Columns("UniVenta_Marca").Hidden = False
			.Columns("ImpVenta_Marca").Hidden = False
			.Columns("UPC_Marca").Hidden = False
			.Columns("ImpBenefUPC_Marca").Hidden = False
			.Columns("PorcenBenefUPC_Marca").Hidden = False
			.Columns("PMC_Marca").Hidden = False
			.Columns("ImpBenefPMC_Marca").Hidden = False
			.Columns("PorcenBenefPMC_Marca").Hidden = False

			' Captions are set only for the visible columns and differ from their keys, so finding
			' the column behind a header the user sees means reading through these assignments.
			.Columns("Marca").Header.Caption = "Marca"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("UniVenta_Marca").Header.Caption = "Uds.Venta"
			.Columns("ImpVenta_Marca").Header.Caption = "Imp.Venta"
			.Columns("UPC_Marca").Header.Caption = "UPC"
			.Columns("ImpBenefUPC_Marca").Header.Caption = "Imp.Ben.UPC"
			.Columns("PorcenBenefUPC_Marca").Header.Caption = "%Ben.UPC"
			.Columns("PMC_Marca").Header.Caption = "PMC"
			.Columns("ImpBenefPMC_Marca").Header.Caption = "Imp.Ben.PMC"
			.Columns("PorcenBenefPMC_Marca").Header.Caption = "%Ben.PMC"

			' Widths here sum to 980 (50 + 180 + 90 + 100 + 100 + 100 + 80 + 100 + 100 + 80), with
			' the description taking the largest share.
			.Columns("Marca").Width = 50
			.Columns("Descripcion").Width = 180
			.Columns("UniVenta_Marca").Width = 90
			.Columns("ImpVenta_Marca").Width = 100
			.Columns("UPC_Marca").Width = 100
			.Columns("ImpBenefUPC_Marca").Width = 100
			.Columns("PorcenBenefUPC_Marca").Width = 80
			.Columns("PMC_Marca").Width = 100
			.Columns("ImpBenefPMC_Marca").Width = 100
			.Columns("PorcenBenefPMC_Marca").Width = 80

			' Positions 0 to 9 are contiguous and unique; the benefit amount comes before its
			' percentage for UPC (5, 6) and for PMC (8, 9), a grouping the two lower bands repeat.
			.Columns("Marca").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("UniVenta_Marca").Header.VisiblePosition = 2
			.Columns("ImpVenta_Marca").Header.VisiblePosition = 3
			.Columns("UPC_Marca").Header.VisiblePosition = 4
			.Columns("ImpBenefUPC_Marca").Header.VisiblePosition = 5
			.Columns("PorcenBenefUPC_Marca").Header.VisiblePosition = 6
			.Columns("PMC_Marca").Header.VisiblePosition = 7
			.Columns("ImpBenefPMC_Marca").Header.VisiblePosition = 8
			.Columns("PorcenBenefPMC_Marca").Header.VisiblePosition = 9

		End With

		' Second band: the same ten-column shape keyed with a _SubFam suffix, present only if the
		' bound data gives the top band a child level.
		With Grid1.DisplayLayout.Bands(1)
			Dim i As Integer
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			' PMC is listed here before the UPC benefit columns, yet it still displays seventh,
			' because VisiblePosition and not listing order decides the arrangement.
			.Columns("SubFamilia").Hidden = False
			.Columns("Descripcion").Hidden = False
			.Columns("UniVenta_SubFam").Hidden = False
			.Columns("ImpVenta_SubFam").Hidden = False
			.Columns("UPC_SubFam").Hidden = False
			.Columns("PMC_SubFam").Hidden = False
			.Columns("PorcenBenefUPC_SubFam").Hidden = False
			.Columns("ImpBenefUPC_SubFam").Hidden = False
			.Columns("PorcenBenefPMC_SubFam").Hidden = False
			.Columns("ImpBenefPMC_SubFam").Hidden = False

			.Columns("SubFamilia").Header.Caption = "SubFam"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("UniVenta_SubFam").Header.Caption = "Uds.Venta"
			.Columns("ImpVenta_SubFam").Header.Caption = "Imp.Venta"
			.Columns("UPC_SubFam").Header.Caption = "UPC"
			.Columns("PMC_SubFam").Header.Caption = "PMC"
			.Columns("PorcenBenefUPC_SubFam").Header.Caption = "%Ben.UPC"
			.Columns("ImpBenefUPC_SubFam").Header.Caption = "Imp.Ben.UPC"
			.Columns("PorcenBenefPMC_SubFam").Header.Caption = "%Ben.PMC"
			.Columns("ImpBenefPMC_SubFam").Header.Caption = "Imp.Ben.PMC"

			' Narrower than the top band: 50 + 180 + 80 + 90 + 90 + 90 + 80 + 90 + 80 + 90 = 920.
			.Columns("SubFamilia").Width = 50
			.Columns("Descripcion").Width = 180
			.Columns("UniVenta_SubFam").Width = 80
			.Columns("ImpVenta_SubFam").Width = 90
			.Columns("UPC_SubFam").Width = 90
			.Columns("PMC_SubFam").Width = 90
			.Columns("PorcenBenefUPC_SubFam").Width = 80
			.Columns("ImpBenefUPC_SubFam").Width = 90
			.Columns("PorcenBenefPMC_SubFam").Width = 80
			.Columns("ImpBenefPMC_SubFam").Width = 90

			.Columns("SubFamilia").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("UniVenta_SubFam").Header.VisiblePosition = 2
			.Columns("ImpVenta_SubFam").Header.VisiblePosition = 3
			.Columns("UPC_SubFam").Header.VisiblePosition = 4
			.Columns("ImpBenefUPC_SubFam").Header.VisiblePosition = 5
			.Columns("PorcenBenefUPC_SubFam").Header.VisiblePosition = 6
			.Columns("PMC_SubFam").Header.VisiblePosition = 7
			.Columns("ImpBenefPMC_SubFam").Header.VisiblePosition = 8
			.Columns("PorcenBenefPMC_SubFam").Header.VisiblePosition = 9
		End With

		' Third band, keyed with an _Articulo suffix, present only if the bound data has a
		' grandchild level.
		With Grid1.DisplayLayout.Bands(2)
			Dim i As Integer
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			.Columns("Articulo").Hidden = False
			.Columns("Descripcion").Hidden = False
			.Columns("UniVenta_Articulo").Hidden = False
			.Columns("ImpVenta_Articulo").Hidden = False
			.Columns("UPC_Articulo").Hidden = False
			.Columns("PMC_Articulo").Hidden = False
			.Columns("PorcenBenefUPC_Articulo").Hidden = False
			.Columns("ImpBenefUPC_Articulo").Hidden = False
			.Columns("PorcenBenefPMC_Articulo").Hidden = False
			.Columns("ImpBenefPMC_Articulo").Hidden = False

			.Columns("Articulo").Header.Caption = "Artículo"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("UniVenta_Articulo").Header.Caption = "Uds.Venta"
			.Columns("ImpVenta_Articulo").Header.Caption = "Imp.Venta"
			.Columns("UPC_Articulo").Header.Caption = "UPC"
			.Columns("PMC_Articulo").Header.Caption = "PMC"
			.Columns("PorcenBenefUPC_Articulo").Header.Caption = "%Ben.UPC"
			.Columns("ImpBenefUPC_Articulo").Header.Caption = "Imp.Ben.UPC"
			.Columns("PorcenBenefPMC_Articulo").Header.Caption = "%Ben.PMC"
			.Columns("ImpBenefPMC_Articulo").Header.Caption = "Imp.Ben.PMC"

			' Code and description widen to 70 and 250 while every figure column drops to a
			' uniform 80, giving 70 + 250 + 8 × 80 = 960.
			.Columns("Articulo").Width = 70
			.Columns("Descripcion").Width = 250
			.Columns("UniVenta_Articulo").Width = 80
			.Columns("ImpVenta_Articulo").Width = 80
			.Columns("UPC_Articulo").Width = 80
			.Columns("PMC_Articulo").Width = 80
			.Columns("PorcenBenefUPC_Articulo").Width = 80
			.Columns("ImpBenefUPC_Articulo").Width = 80
			.Columns("PorcenBenefPMC_Articulo").Width = 80
			.Columns("ImpBenefPMC_Articulo").Width = 80

			.Columns("Articulo").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("UniVenta_Articulo").Header.VisiblePosition = 2
			.Columns("ImpVenta_Articulo").Header.VisiblePosition = 3
			.Columns("UPC_Articulo").Header.VisiblePosition = 4
			.Columns("ImpBenefUPC_Articulo").Header.VisiblePosition = 5
			.Columns("PorcenBenefUPC_Articulo").Header.VisiblePosition = 6
			.Columns("PMC_Articulo").Header.VisiblePosition = 7
			.Columns("ImpBenefPMC_Articulo").Header.VisiblePosition = 8
			.Columns("PorcenBenefPMC_Articulo").Header.VisiblePosition = 9

		End With

		' These Override settings are made on the layout rather than on a band, so they apply to
		' all three bands of Grid1 unless a band sets its own override; RowSelect makes a click
		' select the whole row instead of entering a cell.
		Grid1.DisplayLayout.Override.CellClickAction = CellClickAction.RowSelect
		' Background and foreground are set as a pair so the text keeps its contrast against the
		' highlight.
		Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Navy
		Grid1.DisplayLayout.Override.ActiveRowAppearance.ForeColor = System.Drawing.Color.White

		' Grid2 has its own schema: purchase units, UPC, PMC, sales units and amount, current
		' stock, then five season columns, thirteen visible in all.
		With Grid2.DisplayLayout.Bands(0)
			Dim i As Integer
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			.Columns("Marca").Hidden = False
			.Columns("Descripcion").Hidden = False
			.Columns("UdsCompra").Hidden = False
			.Columns("UPC").Hidden = False
			.Columns("PMC").Hidden = False
			.Columns("UdsVenta").Hidden = False
			.Columns("ImpVenta").Hidden = False
			.Columns("StockActual").Hidden = False
			' Temp1 to Temp4 and TempResto are shown with empty captions below, so their headers
			' carry no text unless a caption is assigned after this method runs.
			.Columns("Temp1").Hidden = False
			.Columns("Temp2").Hidden = False
			.Columns("Temp3").Hidden = False
			.Columns("Temp4").Hidden = False
			.Columns("TempResto").Hidden = False

			.Columns("Marca").Header.Caption = "Marca"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("UdsCompra").Header.Caption = "Uds.Compra"
			.Columns("UPC").Header.Caption = "UPC"
			.Columns("PMC").Header.Caption = "PMC"
			.Columns("UdsVenta").Header.Caption = "Uds.Venta"
			.Columns("ImpVenta").Header.Caption = "Imp.Venta"
			.Columns("StockActual").Header.Caption = "Stock Actual"
			.Columns("Temp1").Header.Caption = ""
			.Columns("Temp2").Header.Caption = ""
			.Columns("Temp3").Header.Caption = ""
			.Columns("Temp4").Header.Caption = ""
			.Columns("TempResto").Header.Caption = ""

			' Widths total 1280 (50 + 180 + six columns of 100 + five of 90); only the band below
			' ties with it, and no other band in this method is as wide.
			.Columns("Marca").Width = 50
			.Columns("Descripcion").Width = 180
			.Columns("UdsCompra").Width = 100
			.Columns("UPC").Width = 100
			.Columns("PMC").Width = 100
			.Columns("UdsVenta").Width = 100
			.Columns("ImpVenta").Width = 100
			.Columns("StockActual").Width = 100
			.Columns("Temp1").Width = 90
			.Columns("Temp2").Width = 90
			.Columns("Temp3").Width = 90
			.Columns("Temp4").Width = 90
			.Columns("TempResto").Width = 90

			' Here listing order and visible order coincide, running 0 through 12.
			.Columns("Marca").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("UdsCompra").Header.VisiblePosition = 2
			.Columns("UPC").Header.VisiblePosition = 3
			.Columns("PMC").Header.VisiblePosition = 4
			.Columns("UdsVenta").Header.VisiblePosition = 5
			.Columns("ImpVenta").Header.VisiblePosition = 6
			.Columns("StockActual").Header.VisiblePosition = 7
			.Columns("Temp1").Header.VisiblePosition = 8
			.Columns("Temp2").Header.VisiblePosition = 9
			.Columns("Temp3").Header.VisiblePosition = 10
			.Columns("Temp4").Header.VisiblePosition = 11
			.Columns("TempResto").Header.VisiblePosition = 12

		End With

		' Mirrors the top band column for column, but the SubFam suffix is joined without an
		' underscore, unlike the _SubFam keys in Grid1 and Grid3; the season keys Temp1 to
		' TempResto are the same as in the top band.
		With Grid2.DisplayLayout.Bands(1)
			Dim i As Integer
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			.Columns("SubFamilia").Hidden = False
			.Columns("Descripcion").Hidden = False
			.Columns("UdsCompraSubFam").Hidden = False
			.Columns("UPCSubFam").Hidden = False
			.Columns("PMCSubFam").Hidden = False
			.Columns("UdsVentaSubFam").Hidden = False
			.Columns("ImpVentaSubFam").Hidden = False
			.Columns("StockActualSubFam").Hidden = False
			.Columns("Temp1").Hidden = False
			.Columns("Temp2").Hidden = False
			.Columns("Temp3").Hidden = False
			.Columns("Temp4").Hidden = False
			.Columns("TempResto").Hidden = False

			.Columns("SubFamilia").Header.Caption = "SubFam"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("UdsCompraSubFam").Header.Caption = "Uds.Compra"
			.Columns("UPCSubFam").Header.Caption = "UPC"
			.Columns("PMCSubFam").Header.Caption = "PMC"
			.Columns("UdsVentaSubFam").Header.Caption = "Uds.Venta"
			.Columns("ImpVentaSubFam").Header.Caption = "Imp.Venta"
			.Columns("StockActualSubFam").Header.Caption = "Stock Actual"
			.Columns("Temp1").Header.Caption = ""
			.Columns("Temp2").Header.Caption = ""
			.Columns("Temp3").Header.Caption = ""
			.Columns("Temp4").Header.Caption = ""
			.Columns("TempResto").Header.Caption = ""

			.Columns("SubFamilia").Width = 50
			.Columns("Descripcion").Width = 180
			.Columns("UdsCompraSubFam").Width = 100
			.Columns("UPCSubFam").Width = 100
			.Columns("PMCSubFam").Width = 100
			.Columns("UdsVentaSubFam").Width = 100
			.Columns("ImpVentaSubFam").Width = 100
			.Columns("StockActualSubFam").Width = 100
			.Columns("Temp1").Width = 90
			.Columns("Temp2").Width = 90
			.Columns("Temp3").Width = 90
			.Columns("Temp4").Width = 90
			.Columns("TempResto").Width = 90

			.Columns("SubFamilia").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("UdsCompraSubFam").Header.VisiblePosition = 2
			.Columns("UPCSubFam").Header.VisiblePosition = 3
			.Columns("PMCSubFam").Header.VisiblePosition = 4
			.Columns("UdsVentaSubFam").Header.VisiblePosition = 5
			.Columns("ImpVentaSubFam").Header.VisiblePosition = 6
			.Columns("StockActualSubFam").Header.VisiblePosition = 7
			.Columns("Temp1").Header.VisiblePosition = 8
			.Columns("Temp2").Header.VisiblePosition = 9
			.Columns("Temp3").Header.VisiblePosition = 10
			.Columns("Temp4").Header.VisiblePosition = 11
			.Columns("TempResto").Header.VisiblePosition = 12

		End With

		' The article band breaks the pattern above: it adds two definition columns after the
		' description and replaces the five season columns with one Temporada column, eleven
		' visible in all, so its figure columns sit at positions 4 to 9 instead of the 2 to 7 used
		' by its parent bands.
		With Grid2.DisplayLayout.Bands(2)
			Dim i As Integer
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			.Columns("Articulo").Hidden = False
			.Columns("Descripcion").Hidden = False
			' Definicion1 and Definicion2 are made visible only at this level of Grid2.
			.Columns("Definicion1").Hidden = False
			.Columns("Definicion2").Hidden = False
			.Columns("UdsCompraArt").Hidden = False
			.Columns("UPCArt").Hidden = False
			.Columns("PMCArt").Hidden = False
			.Columns("UdsVentaArt").Hidden = False
			.Columns("ImpVentaArt").Hidden = False
			.Columns("StockActualArt").Hidden = False
			.Columns("Temporada").Hidden = False

			.Columns("Articulo").Header.Caption = "Artículo"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("Definicion1").Header.Caption = "Definición 1"
			.Columns("Definicion2").Header.Caption = "Definición 2"
			.Columns("UdsCompraArt").Header.Caption = "Uds.Compra"
			.Columns("UPCArt").Header.Caption = "UPC"
			.Columns("PMCArt").Header.Caption = "PMC"
			.Columns("UdsVentaArt").Header.Caption = "Uds.Venta"
			.Columns("ImpVentaArt").Header.Caption = "Imp.Venta"
			.Columns("StockActualArt").Header.Caption = "Stock Actual"
			' This is the only non-empty season caption Grid2 sets; the season columns in the two
			' bands above keep empty headers.
			.Columns("Temporada").Header.Caption = "Temp."

			.Columns("Articulo").Width = 70
			.Columns("Descripcion").Width = 250
			.Columns("Definicion1").Width = 90
			.Columns("Definicion2").Width = 90
			.Columns("UdsCompraArt").Width = 90
			.Columns("UPCArt").Width = 90
			.Columns("PMCArt").Width = 90
			.Columns("UdsVentaArt").Width = 90
			.Columns("ImpVentaArt").Width = 90
			.Columns("StockActualArt").Width = 90
			' Total width 70 + 250 + 9 × 90 = 1130.
			.Columns("Temporada").Width = 90

			.Columns("Articulo").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("Definicion1").Header.VisiblePosition = 2
			.Columns("Definicion2").Header.VisiblePosition = 3
			.Columns("UdsCompraArt").Header.VisiblePosition = 4
			.Columns("UPCArt").Header.VisiblePosition = 5
			.Columns("PMCArt").Header.VisiblePosition = 6
			.Columns("UdsVentaArt").Header.VisiblePosition = 7
			.Columns("ImpVentaArt").Header.VisiblePosition = 8
			.Columns("StockActualArt").Header.VisiblePosition = 9
			.Columns("Temporada").Header.VisiblePosition = 10

		End With

		' Same grid-wide click and highlight settings as Grid1, applied to all of Grid2's bands.
		Grid2.DisplayLayout.Override.CellClickAction = CellClickAction.RowSelect
		Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Navy
		Grid2.DisplayLayout.Override.ActiveRowAppearance.ForeColor = System.Drawing.Color.White

		'grid RESTO
		With Grid3.DisplayLayout.Bands(0)
			Dim i As Integer
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			' Grid3 keeps Grid1's shape, widths and positions except for the two columns at
			' positions 2 and 3, which hold in-season and out-of-season amounts instead of sales
			' units and amount.
			.Columns("Marca").Hidden = False
			.Columns("Descripcion").Hidden = False
			' These two keys take the slots Grid1 gives to UniVenta_Marca and ImpVenta_Marca, with
			' the same widths of 90 and 100, so the band still sums to 980.
			.Columns("ImpTemporadaMarca").Hidden = False
			.Columns("ImpFueraTemporadaMarca").Hidden = False
			.Columns("UPC_Marca").Hidden = False
			.Columns("ImpBenefUPC_Marca").Hidden = False
			.Columns("PorcenBenefUPC_Marca").Hidden = False
			.Columns("PMC_Marca").Hidden = False
			.Columns("ImpBenefPMC_Marca").Hidden = False
			.Columns("PorcenBenefPMC_Marca").Hidden = False

			.Columns("Marca").Header.Caption = "Marca"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("ImpTemporadaMarca").Header.Caption = "Imp.Temporada"
			.Columns("ImpFueraTemporadaMarca").Header.Caption = "Imp.Fuera"
			.Columns("UPC_Marca").Header.Caption = "UPC"
			.Columns("ImpBenefUPC_Marca").Header.Caption = "Imp.Ben.UPC"
			.Columns("PorcenBenefUPC_Marca").Header.Caption = "%Ben.UPC"
			.Columns("PMC_Marca").Header.Caption = "PMC"
			.Columns("ImpBenefPMC_Marca").Header.Caption = "Imp.Ben.PMC"
			.Columns("PorcenBenefPMC_Marca").Header.Caption = "%Ben.PMC"

			.Columns("Marca").Width = 50
			.Columns("Descripcion").Width = 180
			.Columns("ImpTemporadaMarca").Width = 90
			.Columns("ImpFueraTemporadaMarca").Width = 100
			.Columns("UPC_Marca").Width = 100
			.Columns("ImpBenefUPC_Marca").Width = 100
			.Columns("PorcenBenefUPC_Marca").Width = 80
			.Columns("PMC_Marca").Width = 100
			.Columns("ImpBenefPMC_Marca").Width = 100
			.Columns("PorcenBenefPMC_Marca").Width = 80

			.Columns("Marca").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("ImpTemporadaMarca").Header.VisiblePosition = 2
			.Columns("ImpFueraTemporadaMarca").Header.VisiblePosition = 3
			.Columns("UPC_Marca").Header.VisiblePosition = 4
			.Columns("ImpBenefUPC_Marca").Header.VisiblePosition = 5
			.Columns("PorcenBenefUPC_Marca").Header.VisiblePosition = 6
			.Columns("PMC_Marca").Header.VisiblePosition = 7
			.Columns("ImpBenefPMC_Marca").Header.VisiblePosition = 8
			.Columns("PorcenBenefPMC_Marca").Header.VisiblePosition = 9

		End With

		' Same substitution one level down; the other eight keys, widths and positions match
		' Grid1's second band, so the two grids stay consistent only if edits to those columns are
		' made in both places.
		With Grid3.DisplayLayout.Bands(1)
			Dim i As Integer
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			.Columns("SubFamilia").Hidden = False
			.Columns("Descripcion").Hidden = False
			' The season pair is 80 and 90 wide, as UniVenta_SubFam and ImpVenta_SubFam are in
			' Grid1, keeping this band at 920.
			.Columns("ImpTemporadaSubFam").Hidden = False
			.Columns("ImpFueraTemporadaSubFam").Hidden = False
			.Columns("UPC_SubFam").Hidden = False
			.Columns("PMC_SubFam").Hidden = False
			.Columns("PorcenBenefUPC_SubFam").Hidden = False
			.Columns("ImpBenefUPC_SubFam").Hidden = False
			.Columns("PorcenBenefPMC_SubFam").Hidden = False
			.Columns("ImpBenefPMC_SubFam").Hidden = False

			.Columns("SubFamilia").Header.Caption = "SubFam"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("ImpTemporadaSubFam").Header.Caption = "Imp.Temporada"
			.Columns("ImpFueraTemporadaSubFam").Header.Caption = "Imp.Fuera"
			.Columns("UPC_SubFam").Header.Caption = "UPC"
			.Columns("PMC_SubFam").Header.Caption = "PMC"
			.Columns("PorcenBenefUPC_SubFam").Header.Caption = "%Ben.UPC"
			.Columns("ImpBenefUPC_SubFam").Header.Caption = "Imp.Ben.UPC"
			.Columns("PorcenBenefPMC_SubFam").Header.Caption = "%Ben.PMC"
			.Columns("ImpBenefPMC_SubFam").Header.Caption = "Imp.Ben.PMC"

			.Columns("SubFamilia").Width = 50
			.Columns("Descripcion").Width = 180
			.Columns("ImpTemporadaSubFam").Width = 80
			.Columns("ImpFueraTemporadaSubFam").Width = 90
			.Columns("UPC_SubFam").Width = 90
			.Columns("PMC_SubFam").Width = 90
			.Columns("PorcenBenefUPC_SubFam").Width = 80
			.Columns("ImpBenefUPC_SubFam").Width = 90
			.Columns("PorcenBenefPMC_SubFam").Width = 80
			.Columns("ImpBenefPMC_SubFam").Width = 90

			.Columns("SubFamilia").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("ImpTemporadaSubFam").Header.VisiblePosition = 2
			.Columns("ImpFueraTemporadaSubFam").Header.VisiblePosition = 3
			.Columns("UPC_SubFam").Header.VisiblePosition = 4
			.Columns("ImpBenefUPC_SubFam").Header.VisiblePosition = 5
			.Columns("PorcenBenefUPC_SubFam").Header.VisiblePosition = 6
			.Columns("PMC_SubFam").Header.VisiblePosition = 7
			.Columns("ImpBenefPMC_SubFam").Header.VisiblePosition = 8
			.Columns("PorcenBenefPMC_SubFam").Header.VisiblePosition = 9

		End With

		' Article level of Grid3; unlike Grid2 it keeps the ten-column shape, with all eight
		' figure columns at 80 for 960 in total.
		With Grid3.DisplayLayout.Bands(2)
			Dim i As Integer
			For i = 0 To .Columns.Count - 1
				.Columns(i).Hidden = True
			Next i

			.Columns("Articulo").Hidden = False
			.Columns("Descripcion").Hidden = False
			.Columns("ImpTemporadaArticulo").Hidden = False
			.Columns("ImpFueraTemporadaArticulo").Hidden = False
			.Columns("UPC_Articulo").Hidden = False
			.Columns("PMC_Articulo").Hidden = False
			.Columns("PorcenBenefUPC_Articulo").Hidden = False
			.Columns("ImpBenefUPC_Articulo").Hidden = False
			.Columns("PorcenBenefPMC_Articulo").Hidden = False
			.Columns("ImpBenefPMC_Articulo").Hidden = False

			.Columns("Articulo").Header.Caption = "Artículo"
			.Columns("Descripcion").Header.Caption = "Descripción"
			.Columns("ImpTemporadaArticulo").Header.Caption = "Imp.Temporada"
			.Columns("ImpFueraTemporadaArticulo").Header.Caption = "Imp.Fuera"
			.Columns("UPC_Articulo").Header.Caption = "UPC"
			.Columns("PMC_Articulo").Header.Caption = "PMC"
			.Columns("PorcenBenefUPC_Articulo").Header.Caption = "%Ben.UPC"
			.Columns("ImpBenefUPC_Articulo").Header.Caption = "Imp.Ben.UPC"
			.Columns("PorcenBenefPMC_Articulo").Header.Caption = "%Ben.PMC"
			.Columns("ImpBenefPMC_Articulo").Header.Caption = "Imp.Ben.PMC"

			.Columns("Articulo").Width = 70
			.Columns("Descripcion").Width = 250
			.Columns("ImpTemporadaArticulo").Width = 80
			.Columns("ImpFueraTemporadaArticulo").Width = 80
			.Columns("UPC_Articulo").Width = 80
			.Columns("PMC_Articulo").Width = 80
			.Columns("PorcenBenefUPC_Articulo").Width = 80
			.Columns("ImpBenefUPC_Articulo").Width = 80
			.Columns("PorcenBenefPMC_Articulo").Width = 80
			.Columns("ImpBenefPMC_Articulo").Width = 80

			' Positions repeat Grid1's article band exactly, with the season pair at 2 and 3 in
			' place of the sales columns.
			.Columns("Articulo").Header.VisiblePosition = 0
			.Columns("Descripcion").Header.VisiblePosition = 1
			.Columns("ImpTemporadaArticulo").Header.VisiblePosition = 2
			.Columns("ImpFueraTemporadaArticulo").Header.VisiblePosition = 3
			.Columns("UPC_Articulo").Header.VisiblePosition = 4
			.Columns("ImpBenefUPC_Articulo").Header.VisiblePosition = 5
			.Columns("PorcenBenefUPC_Articulo").Header.VisiblePosition = 6
			.Columns("PMC_Articulo").Header.VisiblePosition = 7
			.Columns("ImpBenefPMC_Articulo").Header.VisiblePosition = 8
			.Columns("PorcenBenefPMC_Articulo").Header.VisiblePosition = 9

		End With

		' Same click and highlight settings as the other two grids, so row selection behaves alike
		' across all three.
		Grid3.DisplayLayout.Override.CellClickAction = CellClickAction.RowSelect
		Grid3.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Navy
		Grid3.DisplayLayout.Override.ActiveRowAppearance.ForeColor = System.Drawing.Color.White

	End Sub

#End Region

End Class
