' Sets up the read-only grid of document lines and its child bands. ConfigureDocumentLinesLayout
' is the entry point. It locks the whole grid against edits and hides every band, then lays out
' band 0. Next it lays out the menus, fastfood and supplements child bands whose keys end in "1",
' calls ConfigureSubLinesBand and lays out the packs band. ConfigureSubLinesBand lays out the
' visual sub-line band and the child bands whose keys have no suffix, and fills _columnasLineas
' from band 0. Each layout hides every column, unhides a fixed set, reorders them with Swap, takes
' captions from Traduc, sets widths, and sets numeric masks whose decimals come from zDecimales.
Imports CapaUtil
Imports CapaUtil.Extensions
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports VellaLio.Taxes.Shared
Imports ControlFiscal
Imports Traducs.Traducs

Partial Public Class DocumentLabelForm
    Inherits CapaUtil.FormBaseVisualConPie
#Region "Variables del formulario"

#Region "Labels de Texto"

    Friend WithEvents SubtotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DiscountFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TaxFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents NoteFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuantityFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PriceFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AmountFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SupplementFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EmployeeFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ActionButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents HeaderFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InfoLabel1 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel2 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel3 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel4 As System.Windows.Forms.Label
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As BindingSource
#End Region


#End Region

#Region "Metodos del formulario"

#Region "Funciones"

    ''' <summary>
    ''' Lays out the visual sub-line band with the same twelve columns, captions, widths and masks
    ''' as the line columns. It then configures the child bands whose keys lack the "1" suffix, and
    ''' refreshes the band 0 column cache before the packs band.
    ''' </summary>
    Private Sub ConfigureSubLinesBand()
        With DocumentsGrid.DisplayLayout.Bands("Documentos_Lineas_SubLineasVisuales")
            ' Must be unhidden here because ConfigureDocumentLinesLayout hides every band before
            ' calling this method.
            .Hidden = False
            ' Hiding every column first means only the twelve listed below show, whatever other
            ' fields the band's data carries.
            For n As Integer = 0 To .Columns.Count - 1
                .Columns(n).Hidden = True
            Next n
            .Columns("PLU").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Suplemento").Hidden = False
            .Columns("Dto1_Pct").Hidden = False
            .Columns("Dto1_Importe").Hidden = False
            .Columns("Total_Linea").Hidden = False
            .Columns("IVA").Hidden = False
            .Columns("Base").Hidden = False
            .Columns("Importe_IVA").Hidden = False
            .Columns("Empleado").Hidden = False
            ' Traced through all seven swaps, Base and IVA trade places while Total_Linea and
            ' Importe_IVA end up back where they started. If Total_Linea sits at slot 3, Base at
            ' 5, IVA at 6 and Importe_IVA at 7, the result is IVA at 5, Base at 6, with
            ' Total_Linea and Importe_IVA unchanged.
            .Columns("Base").Swap(.Columns("Total_Linea"))
            .Columns("IVA").Swap(.Columns("Total_Linea"))
            .Columns("Importe_IVA").Swap(.Columns("Total_Linea"))
            .Columns("IVA").Swap(.Columns("Importe_IVA"))
            .Columns("Total_Linea").Swap(.Columns("Importe_IVA"))
            .Columns("Total_Linea").Swap(.Columns("IVA"))
            .Columns("Total_Linea").Swap(.Columns("Base"))
            .Columns("PLU").Header.Caption = Traduc(10840)
            .Columns("Unidades").Header.Caption = Traduc(3529)
            .Columns("Descripcion").Header.Caption = Traduc(3794)
            .Columns("Precio").Header.Caption = Traduc(3530)
            .Columns("Total_Linea").Header.Caption = Traduc(3777)
            .Columns("Suplemento").Header.Caption = Traduc(4399)
            .Columns("Dto1_Pct").Header.Caption = Traduc(13488)
            .Columns("Dto1_Importe").Header.Caption = Traduc(13489)
            .Columns("Empleado").Header.Caption = Traduc(3531)
            ' The tax rate column is captioned with the configured short tax name rather than a
            ' Traduc text.
            .Columns("IVA").Header.Caption = AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("Base").Header.Caption = Traduc(4068)
            ' The tax amount caption joins the Traduc(5033) text directly to the short tax name,
            ' with no separator added here.
            .Columns("Importe_IVA").Header.Caption = Traduc(5033) & AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("PLU").Width = 80
            .Columns("Unidades").Width = 60
            .Columns("Descripcion").Width = 200
            .Columns("Precio").Width = 60
            .Columns("Total_Linea").Width = 70
            .Columns("Empleado").Width = 40
            .Columns("Suplemento").Width = 60
            .Columns("Dto1_Pct").Width = 50
            .Columns("Dto1_Importe").Width = 60
            .Columns("IVA").Width = 50
            .Columns("Base").Width = 70
            .Columns("Importe_IVA").Width = 50
            ' Each mask accepts a signed, locale-formatted number with up to ten integer digits
            ' and the decimal count zDecimales gives for that kind of value: units, price, price
            ' for totals or percentage.
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total_Linea").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
            .Columns("Total_Linea").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Suplemento").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            ' Both percentage columns, the discount percent and the tax rate, use the percentage
            ' decimals; the money columns use the price decimals.
            .Columns("Dto1_Pct").MaskInput = "{LOC}{double:-10." & zDecimales.Porcentaje & "}"
            .Columns("Base").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Importe_IVA").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Dto1_Importe").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("IVA").MaskInput = "{LOC}{double:-10." & zDecimales.Porcentaje & "}"
            .Columns("Suplemento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Dto1_Pct").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Base").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Importe_IVA").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Dto1_Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("IVA").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        End With
        ' These band keys have no "1" suffix. ConfigureDocumentLinesLayout configures the suffixed
        ' bands, so both sets of child bands get the same layout.
        Grid_Inicialitza_Columnes_Menus(DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Menus_Documentos_Lineas"))
        Grid_Inicialitza_Columnes_Fastfood(DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Fastfood_Documentos_Lineas"))
        Grid_Inicialitza_Columnes_Suplementos(DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Suplementos_Documentos_Lineas"))
        ' When reached from ConfigureDocumentLinesLayout, band 0 already holds PrecioAlfa and
        ' TotalAlfa here, so the cache includes them.
        GridLineas_Cachear_Columnas()
        Grid_Inicialitza_Columnes_Packs(DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Packs_Documentos_Lineas"))
    End Sub

    ''' <summary>
    ''' Entry point for the whole grid layout. The order of steps matters because the band-wide hide
    ''' below runs first and every band shown afterwards is unhidden explicitly.
    ''' </summary>
    Private Sub ConfigureDocumentLinesLayout()
        ' Override settings apply grid-wide: no expansion indicators and no adding, deleting or
        ' updating rows in any band.
        With DocumentsGrid.DisplayLayout.Override
            .ExpansionIndicator = ShowExpansionIndicator.Never
            .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            .HeaderAppearance.FontData.SizeInPoints = 8
            .HeaderAppearance.FontData.Name = "Arial"
        End With
        ' Any band that none of the calls below unhides stays hidden.
        For Each band As UltraGridBand In DocumentsGrid.DisplayLayout.Bands
            band.Hidden = True
        Next
        With DocumentsGrid.DisplayLayout.Bands(0)
            .Hidden = False
            ' PrecioAlfa and TotalAlfa are unbound columns added to band 0. The Exists checks keep
            ' a repeated call from adding them a second time.
            If Not .Columns.Exists("PrecioAlfa") Then
                .Columns.Add("PrecioAlfa")
            End If
            If Not .Columns.Exists("TotalAlfa") Then
                .Columns.Add("TotalAlfa")
            End If
            For n As Integer = 0 To .Columns.Count - 1
                .Columns(n).Hidden = True
            Next n
            .Columns("PLU").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("PrecioAlfa").Hidden = False
            ' The supplement column is hidden whenever AppConfiguration.IsSupplementByProductOnly
            ' returns True, and is shown otherwise.
            .Columns("Suplemento").Hidden = AppConfiguration.IsSupplementByProductOnly()
            .Columns("Dto1_Pct").Hidden = False
            .Columns("Dto1_Importe").Hidden = False
            .Columns("TotalAlfa").Hidden = False
            .Columns("IVA").Hidden = False
            .Columns("Base").Hidden = False
            .Columns("Importe_IVA").Hidden = False
            .Columns("Empleado").Hidden = False
            ' Net effect of these twelve swaps on the original slots: PrecioAlfa takes
            ' Suplemento's slot, Suplemento takes Dto1_Pct's, Dto1_Pct takes Dto1_Importe's and
            ' Dto1_Importe takes IVA's. TotalAlfa takes Base's, Base takes Importe_IVA's, IVA
            ' takes Empleado's, Importe_IVA takes PrecioAlfa's and Empleado takes TotalAlfa's.
            .Columns("Base").Swap(.Columns("IVA"))
            .Columns("PrecioAlfa").Swap(.Columns("Empleado"))
            .Columns("TotalAlfa").Swap(.Columns("Empleado"))
            .Columns("PrecioAlfa").Swap(.Columns("Importe_IVA"))
            .Columns("PrecioAlfa").Swap(.Columns("IVA"))
            .Columns("PrecioAlfa").Swap(.Columns("Base"))
            .Columns("PrecioAlfa").Swap(.Columns("Dto1_Importe"))
            .Columns("PrecioAlfa").Swap(.Columns("Dto1_Pct"))
            .Columns("PrecioAlfa").Swap(.Columns("Suplemento"))
            .Columns("TotalAlfa").Swap(.Columns("Importe_IVA"))
            .Columns("TotalAlfa").Swap(.Columns("IVA"))
            .Columns("TotalAlfa").Swap(.Columns("Base"))
            .Columns("PLU").Header.Caption = Traduc(10840)
            .Columns("Unidades").Header.Caption = Traduc(3529)
            .Columns("Descripcion").Header.Caption = Traduc(3794)
            ' The price and total captions go on the PrecioAlfa and TotalAlfa columns, the same
            ' captions the sub-line band gives Precio and Total_Linea.
            .Columns("PrecioAlfa").Header.Caption = Traduc(3530)
            .Columns("TotalAlfa").Header.Caption = Traduc(3777)
            .Columns("Suplemento").Header.Caption = Traduc(4399)
            .Columns("Dto1_Pct").Header.Caption = Traduc(13488)
            .Columns("Dto1_Importe").Header.Caption = Traduc(13489)
            .Columns("Empleado").Header.Caption = Traduc(3531)
            .Columns("IVA").Header.Caption = AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("Base").Header.Caption = Traduc(4068)
            .Columns("Importe_IVA").Header.Caption = Traduc(5033) & AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("PLU").Width = 80
            .Columns("Unidades").Width = 60
            .Columns("Descripcion").Width = 200
            .Columns("PrecioAlfa").Width = 60
            .Columns("TotalAlfa").Width = 70
            .Columns("Empleado").Width = 40
            .Columns("Suplemento").Width = 60
            .Columns("Dto1_Pct").Width = 50
            .Columns("Dto1_Importe").Width = 60
            .Columns("IVA").Width = 50
            .Columns("Base").Width = 70
            .Columns("Importe_IVA").Width = 50
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total_Linea").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
            .Columns("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Suplemento").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Dto1_Pct").MaskInput = "{LOC}{double:-10." & zDecimales.Porcentaje & "}"
            .Columns("Base").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Importe_IVA").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Dto1_Importe").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("IVA").MaskInput = "{LOC}{double:-10." & zDecimales.Porcentaje & "}"
            .Columns("Suplemento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Dto1_Pct").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Base").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Importe_IVA").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Dto1_Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("IVA").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        End With
        ' The "1"-suffixed child bands of band 0 get the same sub-line layout as their unsuffixed
        ' counterparts in ConfigureSubLinesBand.
        Grid_Inicialitza_Columnes_Menus(DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Menus_Documentos_Lineas1"))
        Grid_Inicialitza_Columnes_Fastfood(DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Fastfood_Documentos_Lineas1"))
        Grid_Inicialitza_Columnes_Suplementos(DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Suplementos_Documentos_Lineas1"))

        ' Must run after the hide-all loop and after PrecioAlfa and TotalAlfa are added, so its
        ' bands stay visible and its column cache includes both added columns.
        ConfigureSubLinesBand()
        Grid_Inicialitza_Columnes_Packs(DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Packs_Documentos_Lineas1"))
    End Sub

#End Region

#End Region


#Region "Bandas de sublíneas"

    ''' <summary>
    ''' Band 0's columns by key, kept after the layout so later code reaches them without a lookup.
    ''' </summary>
    Private _columnasLineas As New Dictionary(Of String, UltraGridColumn)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' Shows a sub-line band (menus, fastfood, supplements or packs of a document line) with its
    ''' article, description and units, plus the listed extra columns, captioned and masked like
    ''' band 0. Columns the band lacks are skipped.
    ''' </summary>
    Private Sub MostrarBandaSublineas(ByVal banda As UltraGridBand, ByVal ParamArray extras As String())
        ' A missing band is ignored, so callers can pass a lookup result directly.
        If banda Is Nothing Then Exit Sub
        banda.Hidden = False
        ' Every column starts hidden, so only the base three and the requested extras end up
        ' visible.
        For n As Integer = 0 To banda.Columns.Count - 1
            banda.Columns(n).Hidden = True
        Next n
        ' PLU, Descripcion and Unidades are always requested, and the extras follow in the given
        ' order. A key listed twice just gets the same settings applied again.
        Dim visibles As New List(Of String) From {"PLU", "Descripcion", "Unidades"}
        visibles.AddRange(extras)
        For Each clave As String In visibles
            ' Skipping absent keys lets one helper serve bands whose schemas differ, such as menus
            ' without a price column.
            If Not banda.Columns.Exists(clave) Then Continue For
            With banda.Columns(clave)
                .Hidden = False
                ' Keys without a case here, such as "Mitad", are only unhidden and keep their
                ' default caption and width.
                Select Case clave
                    Case "PLU" : .Header.Caption = Traduc(10840) : .Width = 80
                    Case "Descripcion" : .Header.Caption = Traduc(3794) : .Width = 200
                    Case "Unidades"
                        .Header.Caption = Traduc(3529) : .Width = 60
                        .MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
                        .CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    Case "Precio"
                        .Header.Caption = Traduc(3530) : .Width = 60
                        .MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
                        .CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    Case "Total_Linea"
                        .Header.Caption = Traduc(3777) : .Width = 70
                        .MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
                        .CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                End Select
            End With
        Next
    End Sub

    ''' <summary>
    ''' Menu items show only the article, description and units.
    ''' </summary>
    Private Sub Grid_Inicialitza_Columnes_Menus(ByVal banda As UltraGridBand)
        MostrarBandaSublineas(banda)
    End Sub

    ''' <summary>
    ''' Fastfood items also show which half of a half-and-half article they belong to.
    ''' </summary>
    Private Sub Grid_Inicialitza_Columnes_Fastfood(ByVal banda As UltraGridBand)
        MostrarBandaSublineas(banda, "Mitad")
    End Sub

    ''' <summary>
    ''' Supplements and packs carry their own price and line total.
    ''' </summary>
    Private Sub Grid_Inicialitza_Columnes_Suplementos(ByVal banda As UltraGridBand)
        MostrarBandaSublineas(banda, "Precio", "Total_Linea")
    End Sub

    ''' <summary>
    ''' Packs get the same extra price and total columns as supplements.
    ''' </summary>
    Private Sub Grid_Inicialitza_Columnes_Packs(ByVal banda As UltraGridBand)
        MostrarBandaSublineas(banda, "Precio", "Total_Linea")
    End Sub

    ''' <summary>
    ''' Keeps band 0's columns by key (see _columnasLineas).
    ''' </summary>
    Private Sub GridLineas_Cachear_Columnas()
        ' Clearing first means a repeated layout never leaves columns from an earlier band 0 in
        ' the cache.
        _columnasLineas.Clear()
        For Each columna As UltraGridColumn In DocumentsGrid.DisplayLayout.Bands(0).Columns
            ' The dictionary ignores case, so two keys differing only by case share one entry and
            ' the later column wins.
            _columnasLineas(columna.Key) = columna
        Next
    End Sub

#End Region
End Class
