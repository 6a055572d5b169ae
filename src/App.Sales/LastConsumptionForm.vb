' Lays out the multi-band line grid LinesGrid so that each kind of line shows only a few read-only
' columns with translated headers, and the rest of the schema stays hidden. ConfiguraGridYOtros
' handles the bands one at a time in the order 0, 3, 1, 4, 5. For each band it first adds any
' missing unbound display columns and swaps the units and description positions. It then hides and
' locks every column, re-shows the chosen few, and sets their captions, input masks, alignment,
' weight and widths. After the per-band work it sets indentation, scrolling, borders and auto-fit
' for the whole grid, and those settings apply to all bands.
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaRecursos
Imports CapaDatos_Comunicaciones
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports FORMOTOR = Traducs.Traducs

''' <summary>
''' Besides the field values, the form keeps its grid presentation, which ConfiguraGridYOtros sets;
''' the base class FormBaseVisualConPie supplies the rest of the window.
''' </summary>
Public Class LastConsumptionForm

    Inherits CapaUtil.FormBaseVisualConPie

    Private isLoading As Boolean
    Private isTransferred As Boolean
    Private startDate As Date
    Private amount As Decimal
    Private customerCode As String
    Private monthAmount As Decimal
    Private yearAmount As Decimal
    Private endDate As Date

    ''' <summary>
    ''' Configura Grid
    ''' </summary>
    Private Sub ConfiguraGridYOtros()
        ' The single band variable is reused for every section and cleared to Nothing between
        ' them, so each section must fetch its band again by index before using it.
        Dim band As UltraGridBand, i As Integer

        'Linea Prodructo.
        band = Me.LinesGrid.DisplayLayout.Bands(0)
        ' Band 0 must already hold the bound keys Unidades and Descripcion, because they are read
        ' without a check. PrecioAlfa and TotalAlfa are added here as unbound columns, and the
        ' Exists guard stops a second call from adding the same key twice.
        If Not band.Columns.Exists("PrecioAlfa") Then band.Columns.Add("PrecioAlfa")
        If Not band.Columns.Exists("TotalAlfa") Then band.Columns.Add("TotalAlfa")
        band = Nothing

        'Linea Producto
        band = Me.LinesGrid.DisplayLayout.Bands(0)
        ' Swap exchanges the two columns' places in the band's column order and leaves their
        ' visibility unchanged, so it can run before the hide loop.
        band.Columns("Unidades").Swap(band.Columns("Descripcion"))
        band = Nothing

        band = Me.LinesGrid.DisplayLayout.Bands(0)
        ' Every column is hidden and set to NoEdit, including the two just added. Only the columns
        ' re-shown below appear, and none of them can be edited, so any extra column in the data
        ' source stays out of view by default.
        For i = 0 To band.Columns.Count - 1
            band.Columns(i).Hidden = True
            band.Columns(i).CellActivation = Activation.NoEdit
        Next

        band.Columns("Unidades").Hidden = False
        band.Columns("Descripcion").Hidden = False
        band.Columns("PrecioAlfa").Hidden = False
        band.Columns("TotalAlfa").Hidden = False


        ' Captions come from FORMOTOR.Traduc by numeric key. The same keys are reused in every
        ' band for units, price and total, so matching columns carry matching headers across
        ' bands.
        band.Columns("Unidades").Header.Caption = FORMOTOR.Traduc(3919)
        band.Columns("Descripcion").Header.Caption = FORMOTOR.Traduc(51)
        band.Columns("PrecioAlfa").Header.Caption = FORMOTOR.Traduc(3530)
        band.Columns("TotalAlfa").Header.Caption = FORMOTOR.Traduc(3777)

        'unidades
        band.Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
        band.Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        'Descripcion
        band.Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left

        'Precio
        band.Columns("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        'Total Linea
        band.Columns("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ' Each header's alignment is copied from its cell alignment, so this block must run after
        ' the cell alignments are set or the headers would pick up the old values.
        band.Columns("Unidades").Header.Appearance.TextHAlign = band.Columns("Unidades").CellAppearance.TextHAlign
        band.Columns("Descripcion").Header.Appearance.TextHAlign = band.Columns("Descripcion").CellAppearance.TextHAlign
        band.Columns("PrecioAlfa").Header.Appearance.TextHAlign = band.Columns("PrecioAlfa").CellAppearance.TextHAlign
        band.Columns("TotalAlfa").Header.Appearance.TextHAlign = band.Columns("TotalAlfa").CellAppearance.TextHAlign
        ' In this band all four visible columns are bold; in band 4 only TotalAlfa is bold.
        band.Columns("Unidades").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
        band.Columns("Descripcion").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
        band.Columns("PrecioAlfa").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
        band.Columns("TotalAlfa").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True

        ' These widths add up to 60 + 310 + 55 + 65 = 490. Bands 1, 4 and 5 each add up to 430,
        ' which plus their 60 indentation also reaches 490.
        band.Columns("Unidades").Width = 60
        band.Columns("Descripcion").Width = 310
        band.Columns("PrecioAlfa").Width = 55
        band.Columns("TotalAlfa").Width = 65

        band = Nothing

        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************

        'Linea TextoLibre
        band = Me.LinesGrid.DisplayLayout.Bands(3)
        band.Columns("Unidades").Swap(band.Columns("Descripcion"))
        band = Nothing

        ' After the band is fetched again, the same hide-then-show pattern is applied here as in
        ' band 0.
        band = Me.LinesGrid.DisplayLayout.Bands(3)
        For i = 0 To band.Columns.Count - 1
            band.Columns(i).Hidden = True
            band.Columns(i).CellActivation = Activation.NoEdit
        Next
        band.Columns("Unidades").Hidden = False
        band.Columns("Descripcion").Hidden = False
        band.Columns("Unidades").Header.Caption = FORMOTOR.Traduc(3919)
        ' The description header uses its own caption key, unlike the other bands, while the units
        ' header keeps the shared key.
        band.Columns("Descripcion").Header.Caption = FORMOTOR.Traduc(3922)

        'unidades
        band.Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
        band.Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        'Descripcion
        band.Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
        band.Columns("Unidades").Header.Appearance.TextHAlign = band.Columns("Unidades").CellAppearance.TextHAlign
        band.Columns("Descripcion").Header.Appearance.TextHAlign = band.Columns("Descripcion").CellAppearance.TextHAlign


        band.Columns("Unidades").Width = 60
        ' The description is 315 wide here; together with units that gives 375, so this band's
        ' columns are narrower in total than the others.
        band.Columns("Descripcion").Width = 315
        band = Nothing

        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        'Linea UnidadesAlfa
        band = Me.LinesGrid.DisplayLayout.Bands(1)
        ' Band 1 has no Unidades column in use; an unbound UdsAlfa is added and takes the units
        ' position instead. It gets no MaskInput, unlike Unidades in the other bands.
        If Not band.Columns.Exists("UdsAlfa") Then band.Columns.Add("UdsAlfa")
        ' The swap runs right after the Add, so UdsAlfa must exist at this point; the Exists guard
        ' on the line above ensures it does.
        band.Columns("UdsAlfa").Swap(band.Columns("Descripcion"))

        ' As in the other bands, the loop also hides and locks the new UdsAlfa column, and it is
        ' re-shown just below.
        For i = 0 To band.Columns.Count - 1
            band.Columns(i).Hidden = True
            band.Columns(i).CellActivation = Activation.NoEdit
        Next
        band.Columns("UdsAlfa").Hidden = False
        band.Columns("Descripcion").Hidden = False
        band.Columns("UdsAlfa").Header.Caption = FORMOTOR.Traduc(3919)
        ' The description caption uses another key of its own, so each band can label its main
        ' text differently while sharing the units header.
        band.Columns("Descripcion").Header.Caption = FORMOTOR.Traduc(3923)

        'UdsAlfa
        band.Columns("UdsAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        'Descripcion
        band.Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
        band.Columns("UdsAlfa").Header.Appearance.TextHAlign = band.Columns("UdsAlfa").CellAppearance.TextHAlign
        band.Columns("Descripcion").Header.Appearance.TextHAlign = band.Columns("Descripcion").CellAppearance.TextHAlign


        ' With no price or total here, the description takes the remaining room: 60 + 370 = 430.
        band.Columns("UdsAlfa").Width = 60
        band.Columns("Descripcion").Width = 370
        band = Nothing

        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        'Linea Alternativa
        band = Me.LinesGrid.DisplayLayout.Bands(4)
        ' Band 4 is set up like band 0, with the same unbound PrecioAlfa and TotalAlfa columns
        ' added under an Exists guard.
        If Not band.Columns.Exists("PrecioAlfa") Then band.Columns.Add("PrecioAlfa")
        If Not band.Columns.Exists("TotalAlfa") Then band.Columns.Add("TotalAlfa")
        band = Nothing

        band = Me.LinesGrid.DisplayLayout.Bands(4)
        ' The swap runs before the hide loop, in the same order as band 0.
        band.Columns("Unidades").Swap(band.Columns("Descripcion"))
        band = Nothing

        band = Me.LinesGrid.DisplayLayout.Bands(4)
        ' Hiding and locking every column here also covers the newly added PrecioAlfa and
        ' TotalAlfa, which are re-shown just below.
        For i = 0 To band.Columns.Count - 1
            band.Columns(i).Hidden = True
            band.Columns(i).CellActivation = Activation.NoEdit
        Next

        band.Columns("Unidades").Hidden = False
        band.Columns("Descripcion").Hidden = False
        band.Columns("PrecioAlfa").Hidden = False
        band.Columns("TotalAlfa").Hidden = False


        band.Columns("Unidades").Header.Caption = FORMOTOR.Traduc(3919)
        ' The description caption key differs from band 0, but the units, price and total keys
        ' match band 0.
        band.Columns("Descripcion").Header.Caption = FORMOTOR.Traduc(3924)
        band.Columns("PrecioAlfa").Header.Caption = FORMOTOR.Traduc(3530)
        band.Columns("TotalAlfa").Header.Caption = FORMOTOR.Traduc(3777)

        'unidades
        band.Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
        band.Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        'Descripcion
        band.Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left

        'Precio
        band.Columns("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        'Total Linea
        band.Columns("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        ' Header alignment again copies the cell alignment set just above, so this order of steps
        ' matters here too.
        band.Columns("Unidades").Header.Appearance.TextHAlign = band.Columns("Unidades").CellAppearance.TextHAlign
        band.Columns("Descripcion").Header.Appearance.TextHAlign = band.Columns("Descripcion").CellAppearance.TextHAlign
        band.Columns("PrecioAlfa").Header.Appearance.TextHAlign = band.Columns("PrecioAlfa").CellAppearance.TextHAlign
        band.Columns("TotalAlfa").Header.Appearance.TextHAlign = band.Columns("TotalAlfa").CellAppearance.TextHAlign


        ' Unlike band 0, only the total column is bold in this band.
        band.Columns("TotalAlfa").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True

        band.Columns("Unidades").Width = 60
        ' The description is narrower than in band 0 (250 instead of 310), and this offsets the 60
        ' indentation: 60 + 250 + 55 + 65 = 430.
        band.Columns("Descripcion").Width = 250
        band.Columns("PrecioAlfa").Width = 55
        band.Columns("TotalAlfa").Width = 65

        band = Nothing

        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        'Lineas Observaciones
        band = Me.LinesGrid.DisplayLayout.Bands(5)
        ' Band 5 shows the bound Precio and Total_Linea columns instead of adding unbound ones.
        ' All four keys must already exist in the band.
        For i = 0 To band.Columns.Count - 1
            band.Columns(i).Hidden = True
            band.Columns(i).CellActivation = Activation.NoEdit
        Next
        band.Columns("Unidades").Hidden = False
        band.Columns("Descripcion").Hidden = False
        band.Columns("Precio").Hidden = False
        band.Columns("Total_Linea").Hidden = False

        ' Here the swap comes after the visibility changes; this is harmless because Swap changes
        ' only position.
        band.Columns("Unidades").Swap(band.Columns("Descripcion"))
        band.Columns("Unidades").Header.Caption = FORMOTOR.Traduc(3919)
        band.Columns("Descripcion").Header.Caption = FORMOTOR.Traduc(3794)
        band.Columns("Precio").Header.Caption = FORMOTOR.Traduc(3530)
        band.Columns("Total_Linea").Header.Caption = FORMOTOR.Traduc(3777)

        'unidades
        band.Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
        ' Price and total get their decimal counts from zDecimales.Precio and
        ' zDecimales.PrecioParaTotal. For example, if PrecioParaTotal were 2, totals would take
        ' the mask {LOC}{double:-10.2}.
        band.Columns("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
        band.Columns("Total_Linea").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"

        band.Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        'Descripcion
        band.Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left

        'Precio
        band.Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        'Total Linea
        band.Columns("Total_Linea").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ' As in the other bands, headers follow the cell alignment, so the right-aligned numbers
        ' and their headers line up.
        band.Columns("Unidades").Header.Appearance.TextHAlign = band.Columns("Unidades").CellAppearance.TextHAlign
        band.Columns("Descripcion").Header.Appearance.TextHAlign = band.Columns("Descripcion").CellAppearance.TextHAlign
        band.Columns("Precio").Header.Appearance.TextHAlign = band.Columns("Precio").CellAppearance.TextHAlign
        band.Columns("Total_Linea").Header.Appearance.TextHAlign = band.Columns("Total_Linea").CellAppearance.TextHAlign

        ' 45 + 275 + 55 + 55 = 430, which plus the 60 indentation gives 490, the same total as the
        ' other indented bands.
        band.Columns("Unidades").Width = 45
        band.Columns("Descripcion").Width = 275
        band.Columns("Precio").Width = 55
        band.Columns("Total_Linea").Width = 55
        band = Nothing

        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************
        '************************************************************************************************************************


        'Banda 1....
        Me.LinesGrid.DisplayLayout.Bands(0).Indentation = 0

        ' Every band after the first, including band 2 even though it is not otherwise touched
        ' above, is indented by 60, so child lines appear offset under their parent row.
        For i = 1 To Me.LinesGrid.DisplayLayout.Bands.Count - 1
            Me.LinesGrid.DisplayLayout.Bands(i).Indentation = 60
        Next
        ' Only a vertical scrollbar is shown; the ResizeAllColumns auto-fit set below keeps the
        ' columns within the grid's width, so horizontal scrolling is not needed.
        Me.LinesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical 'Viene Prohibido
        ' Transparent row and cell borders are set on the layout-wide Override, so they apply to
        ' every band, including bands not configured above.
        Me.LinesGrid.DisplayLayout.Override.RowAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.CellAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        ' ResizeAllColumns scales the visible columns to fill the grid's width, so the widths set
        ' above work as relative proportions rather than fixed pixel sizes.
        Me.LinesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class
