' Sets up the lookup controls and result grids of the delivery-note form each time the base form
' raises cfg_ConfigurarControles. A search control keys invoices on series plus number and can be
' limited to the series configured for sales invoices. Label lookups show the descriptions for the
' payment-form and remittance-type codes. The delivery-note grid is trimmed band by band: header,
' lines, and optional serial numbers. The payment summary grid gets its visible columns, widths
' and captions, with a few columns depending on company settings.
#Region "Imports"

Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil
Imports Etiquetas
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports ReportUtilCRXI
Imports Traducs

Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports System.Math
Imports System.Drawing

#End Region

Partial Public Class DeliveryNoteForm2
    Inherits CapaUtil.zFormBase

#Region "Variables"

	''' <summary>
	''' Declared WithEvents so handlers can attach through Handles clauses; the setup routine below
	''' does not touch them.
	''' </summary>
	Friend WithEvents NumberLabel As System.Windows.Forms.Label
	Friend WithEvents PaymentFormLabel As System.Windows.Forms.Label
	Friend WithEvents RemittanceTypeLabel As System.Windows.Forms.Label
	Friend WithEvents CustomerLabel2 As System.Windows.Forms.Label
	Friend WithEvents PostalCodeLabel As System.Windows.Forms.Label
	Friend WithEvents PopulationLabel As System.Windows.Forms.Label
	Friend WithEvents NotesLabel As System.Windows.Forms.Label
	Friend WithEvents ToolbarButton As System.Windows.Forms.ToolStripButton

#End Region

#Region "Form - Propiedades"

	''' <summary>
	''' Reaches bands and columns by key, so it assumes the grids' layouts already contain every
	''' named band and column before the event fires.
	''' </summary>
	Private Sub InitializeGridsAndLookups() Handles Me.cfg_ConfigurarControles

        '---------------------------------------------------------------------------------------------------------------------
        '----- Configuración del buscador
        CodigoBuscar.Cfg01_ControlEnlaceN(0) = Serie
        CodigoBuscar.Cfg01_ControlEnlaceN(1) = Num_Factura

        ' The aliases in the column list become the headers shown in the search results, so
        ' renaming an alias changes what the user sees.
        CodigoBuscar.Cfg02_TablaSQL = "FacturasVenta_Cabecera"
        CodigoBuscar.Cfg03_ColumnasSQL = _
            "Serie,Num_Factura,Codigo_Cliente,Nombre_Fiscal,Nombre_Comercial,CP_Cliente,Poblacion_Cliente,Fecha_Factura as 'Fecha Factura',Fecha_Operacion as 'Fecha Operación',Forma_Pago, Nombre_Fiscal_Largo as 'Nombre Fiscal Largo'"

        ' An empty series means no filter, so the search covers every series; otherwise single
        ' quotes are doubled so a series like O'A becomes the literal 'O''A' and cannot end the
        ' SQL string early.
        If SerieRequestSource.ObtenerSerie(SerieRequestSource.QuienPideSerie.FacturasVenta) <> "" Then
            CodigoBuscar.Cfg04_WhereSQL = "Serie = '" & Replace(SerieRequestSource.ObtenerSerie(SerieRequestSource.QuienPideSerie.FacturasVenta), "'", "''") & "'"
        End If

        ' Despite its name, this control reads FormasDePago by Codigo, using the value in
        ' Forma_Pago, and shows the matching Descripcion.
        CustomerLabel.Cfg01_ControlEnlace = Forma_Pago
        CustomerLabel.cfg02_TablaLectura = "FormasDePago"
        CustomerLabel.cfg03_ColumnaLectura = "Codigo"
        CustomerLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' This search and the label below are both bound to Tipo_Remesa: one lets the user pick a
        ' code and the other shows its description.
        SecondSearchButton.Cfg01_ControlEnlace = Tipo_Remesa
        SecondSearchButton.Cfg02_TablaSQL = "Tipos_Remesas"
        SecondSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ShippingLabel.Cfg01_ControlEnlace = Tipo_Remesa
        ShippingLabel.cfg02_TablaLectura = "Tipos_Remesas"
        ShippingLabel.cfg03_ColumnaLectura = "Codigo"
        ShippingLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' Every column is hidden first and then a fixed list is shown again, so columns added
        ' later to the data source stay hidden unless listed here.
        With Grid_Busq_Albaranes.DisplayLayout.Bands("IBindingList")
            For Ctl1% = 0 To .Columns.Count - 1
                .Columns(Ctl1%).Hidden = True
            Next
            .Columns("Serie_Albaran").Hidden = False
            .Columns("Num_Albaran").Hidden = False
            .Columns("Fecha_Albaran").Hidden = False
            .Columns("Total_Bases").Hidden = False
            .Columns("Total_Ivas").Hidden = False
            ' The surcharge column is shown, sized and captioned only when the company is not a
            ' bases-only company, so its visibility always follows that mode.
            If Not FormModeChecker.EsEmpresaSoloBases() Then .Columns("Total_Recargos").Hidden = False
            .Columns("Total").Hidden = False
            ' Green-point totals are shown only when the sales parameter is on; their width and
            ' caption are set anyway, which only matters once the column is visible.
            If CapaDatosProcesos.AppState.GeneralParams.Punto_Verde_En_Ventas Then
                .Columns("Total_Punto_Verde").Hidden = False
            End If

            .Columns("Serie_Albaran").Width = 100
            .Columns("Num_Albaran").Width = 100
            .Columns("Fecha_Albaran").Width = 100
            .Columns("Total_Bases").Width = 100
            .Columns("Total_Ivas").Width = 100
            If Not FormModeChecker.EsEmpresaSoloBases() Then .Columns("Total_Recargos").Width = 100
            .Columns("Total").Width = 100
            .Columns("Total_Punto_Verde").Width = 100

            .Columns("Serie_Albaran").Header.Caption = Traduc(4065)
            .Columns("Num_Albaran").Header.Caption = Traduc(4066)
            .Columns("Fecha_Albaran").Header.Caption = Traduc(4067)
            .Columns("Total_Bases").Header.Caption = Traduc(4068)
            ' The tax column takes its caption from the configured short tax name rather than from
            ' the translation table.
            .Columns("Total_Ivas").Header.Caption = CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto
            If Not FormModeChecker.EsEmpresaSoloBases() Then .Columns("Total_Recargos").Header.Caption = Traduc(4070)
            .Columns("Total_Punto_Verde").Header.Caption = Traduc(4071)
            .Columns("Total").Header.Caption = Traduc(3777)

        End With
		' These two child bands are hidden whole, so their rows never appear when a delivery note
		' is expanded.
		Grid_Busq_Albaranes.DisplayLayout.Bands("FacturasVenta_Lineas_FacturasVentaLineasDetalle").Hidden = True
		Grid_Busq_Albaranes.DisplayLayout.Bands("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux").Hidden = True

		' Line band under each delivery note: same hide-then-show pattern, with a restricted set
		' of item columns.
		With Me.Grid_Busq_Albaranes.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura")
			For Ctl1% = 0 To .Columns.Count - 1
				.Columns(Ctl1%).Hidden = True
			Next
			.Columns("Articulo").Hidden = False
			.Columns("Descripcion").Hidden = False
			.Columns("Unidades").Hidden = False
			.Columns("Precio").Hidden = False
			.Columns("Dto1").Hidden = False
			.Columns("Dto2").Hidden = False
			.Columns("Total").Hidden = False

			.Columns("Articulo").Width = 100
			.Columns("Descripcion").Width = 300
			.Columns("Unidades").Width = 80
			.Columns("Precio").Width = 80
			.Columns("Dto1").Width = 60
			.Columns("Dto2").Width = 60
			.Columns("Total").Width = 100

			' Dark red headers match the row colour set at the end of this block, so child lines
			' stand out from their parent delivery note.
			.Columns("Articulo").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
			.Columns("Descripcion").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
			.Columns("Unidades").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
			.Columns("Precio").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
			.Columns("Dto1").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
			.Columns("Dto2").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
			.Columns("Total").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)

			.Columns("Articulo").Header.Caption = Traduc(3592)
			.Columns("Descripcion").Header.Caption = Traduc(3794)
			.Columns("Unidades").Header.Caption = Traduc(3978)
			.Columns("Precio").Header.Caption = Traduc(3530)

			' The mask allows a sign, up to 10 integer digits and as many decimals as zDecimales
			' gives, with local separators; with Uds at 2 the mask is {LOC}{double:-10.2}.
			.Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
			.Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
			.Columns("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
			.Columns("Precio").CellAppearance.TextHAlign = HAlign.Right
			.Columns("Dto1").MaskInput = "{LOC}{double:-10." & zDecimales.Porcentaje & "}"
			.Columns("Dto1").CellAppearance.TextHAlign = HAlign.Right
			.Columns("Dto2").MaskInput = "{LOC}{double:-10." & zDecimales.Porcentaje & "}"
			.Columns("Dto2").CellAppearance.TextHAlign = HAlign.Right
			.Columns("Total").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
			.Columns("Total").CellAppearance.TextHAlign = HAlign.Right

			' Applies to every row of this band, not just the visible columns.
			.Override.RowAppearance.ForeColor = Color.FromArgb(192, 0, 0)
		End With

		' With serial numbers switched off the whole sub-band is hidden; otherwise only N_Serie is
		' shown, in the same red style as the lines.
		If CapaDatosProcesos.AppState.GeneralParams.Activar_NumerosDeSerie = False Then
			Grid_Busq_Albaranes.DisplayLayout.Bands("VistaLineasFactura_VistaSublineasFactura").Hidden = True
		Else
			With Me.Grid_Busq_Albaranes.DisplayLayout.Bands("VistaLineasFactura_VistaSublineasFactura")
				For Ctl1% = 0 To .Columns.Count - 1
					.Columns(Ctl1%).Hidden = True
				Next
				.Columns("N_Serie").Hidden = False
				.Columns("N_Serie").Width = 200
				.Columns("N_Serie").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
				.Columns("N_Serie").Header.Caption = Traduc(3812)

				.Override.RowAppearance.ForeColor = Color.FromArgb(192, 0, 0)
			End With
		End If

		'Importes de la factura
		With Me.Grid_Resumen_Forma_Pago.DisplayLayout.Bands(0)
			' The payment summary uses band 0 because it shows a flat list of instalments with no
			' child bands configured.
			For Ctl1% = 0 To .Columns.Count - 1
				.Columns(Ctl1%).Hidden = True
			Next
			.Columns("Fecha").Hidden = False
			.Columns("Importe").Hidden = False
			.Columns("Recibo").Hidden = False
			.Columns("Medio_De_Cobro").Hidden = False
			.Columns("Desc_MedioCobro").Hidden = False
            .Columns("Num_Remesa").Hidden = False
			.Columns("Pagado").Hidden = False
			.Columns("Fecha_Pago").Hidden = False
			.Columns("Comentario_Devolucion").Hidden = False
			.Columns("Terminal").Hidden = False
			.Columns("Forma_Pago").Hidden = False
			.Columns("Desc_Forma_Pago").Hidden = False
			.Columns("Cuenta_Bancaria").Hidden = False

			.Columns("Fecha").Width = 80
			.Columns("Importe").Width = 70
			.Columns("Recibo").Width = 50
			.Columns("Medio_De_Cobro").Width = 50
            .Columns("Desc_MedioCobro").Width = 210
            .Columns("Num_Remesa").Width = 50
			.Columns("Pagado").Width = 50
			.Columns("Fecha_Pago").Width = 80
			.Columns("Comentario_Devolucion").Width = 220
            .Columns("Cuenta_Bancaria").Width = 220
            .Columns("Terminal").Width = 35
            .Columns("Forma_Pago").Width = 35
            .Columns("Desc_Forma_Pago").Width = 200

            .Columns("Medio_De_Cobro").Header.Caption = Traduc(3808)
            .Columns("Desc_MedioCobro").Header.Caption = Traduc(3794)
            .Columns("Num_Remesa").Header.Caption = Traduc(4073)
            .Columns("Fecha_Pago").Header.Caption = Traduc(4076)
			.Columns("Comentario_Devolucion").Header.Caption = Traduc(4078)
			.Columns("Pagado").Header.Caption = Traduc(8043)
			.Columns("Fecha").Header.Caption = Traduc(3369)
			.Columns("Importe").Header.Caption = Traduc(3370)
            .Columns("Recibo").Header.Caption = Traduc(4104)
            .Columns("Terminal").Header.Caption = Traduc(4383)
            ' Forma_Pago and Terminal get narrow widths because they hold short codes, while their
            ' descriptions get the wide columns.
            .Columns("Forma_Pago").Header.Caption = Traduc(13069)

            .Columns("Desc_Forma_Pago").Header.Caption = Traduc(5251)
            .Columns("Cuenta_Bancaria").Header.Caption = Traduc(142)

            ' Referencia is shown only when the reference option is on; no caption is set for it,
            ' so its header stays at the grid's default.
            If ReferenceSettingsRoot.ReferenceOptions.MostrarReferencia Then
                .Columns("Referencia").Hidden = False
                .Columns("Referencia").Width = 80
            End If
        End With

    End Sub

#End Region

End Class
