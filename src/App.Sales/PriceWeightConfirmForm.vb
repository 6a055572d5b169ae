' Lays out the lines grid for a confirmation dialog, leaving only the description, units, price,
' total and optionally supplement and discount columns visible, and filtering rows to those marked
' for weight or price confirmation. All the work happens in the Shown handler, which adds four
' display columns, hides and disables every column, then re-shows a chosen set with translated
' captions, numeric masks, alignment and widths. The two flags paMostrarSuplementos and
' paManejarDescuentos drive both the visibility and the width split of the supplement and discount
' columns, so they must hold their final values before the handler runs.
Imports CapaUtil
Imports Traducs.Traducs

Public Class PriceWeightConfirmForm

#Region " Variables Privadas "
    Private paQuitarCantidadPesoCero As Boolean
    Private paImporteCero As Decimal
    ''' <summary>
    ''' When False, the supplement column is hidden and its 49 width units go to the description
    ''' column.
    ''' </summary>
    Private paMostrarSuplementos As Boolean
    ''' <summary>
    ''' When False, the discount column is hidden and its 49 width units go to the description
    ''' column.
    ''' </summary>
    Private paManejarDescuentos As Boolean
#End Region

    Private Sub PriceWeightConfirmForm_Shown(sender As System.Object, e As System.EventArgs)

        Dim layoutGrid As Infragistics.Win.UltraWinGrid.UltraGridBand = LinesGrid.DisplayLayout.Bands(0)
        ' The Exists checks keep a repeat run of this handler from adding duplicate columns.
        If Not layoutGrid.Columns.Exists("PrecioAlfa") Then layoutGrid.Columns.Add("PrecioAlfa")
        If Not layoutGrid.Columns.Exists("SupleAlfa") Then layoutGrid.Columns.Add("SupleAlfa")
        If Not layoutGrid.Columns.Exists("DtoAlfa") Then layoutGrid.Columns.Add("DtoAlfa")
        If Not layoutGrid.Columns.Exists("TotalAlfa") Then layoutGrid.Columns.Add("TotalAlfa")
        ' Every column, including the four just added, is first hidden and made non-editable, so
        ' the grid is read-only and only the columns re-shown below appear.
        For c = 0 To layoutGrid.Columns.Count - 1
            layoutGrid.Columns.Item(c).Hidden = True
            layoutGrid.Columns.Item(c).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Next
        layoutGrid.Columns.Item("Descripcion").Hidden = False
        layoutGrid.Columns.Item("Unidades").Hidden = False
        layoutGrid.Columns.Item("PrecioAlfa").Hidden = False
        layoutGrid.Columns.Item("SupleAlfa").Hidden = Not paMostrarSuplementos
        layoutGrid.Columns.Item("DtoAlfa").Hidden = Not paManejarDescuentos
        layoutGrid.Columns.Item("TotalAlfa").Hidden = False
        ' Swap exchanges column positions, so each display column takes the place of its source
        ' column (PrecioAlfa where Precio was, and so on).
        layoutGrid.Columns.Item("Unidades").Swap(layoutGrid.Columns.Item("Descripcion"))
        layoutGrid.Columns.Item("PrecioAlfa").Swap(layoutGrid.Columns.Item("Precio"))
        layoutGrid.Columns.Item("SupleAlfa").Swap(layoutGrid.Columns.Item("Suplemento"))
        layoutGrid.Columns.Item("DtoAlfa").Swap(layoutGrid.Columns.Item("Dto1_Importe"))
        layoutGrid.Columns.Item("TotalAlfa").Swap(layoutGrid.Columns.Item("Total_Linea"))
        layoutGrid.Columns.Item("Unidades").Header.Caption = Traduc(3919)
        layoutGrid.Columns.Item("Descripcion").Header.Caption = Traduc(3794)
        layoutGrid.Columns.Item("PrecioAlfa").Header.Caption = Traduc(3530)
        layoutGrid.Columns.Item("SupleAlfa").Header.Caption = Traduc(4399)
        layoutGrid.Columns.Item("DtoAlfa").Header.Caption = Traduc(4161)
        layoutGrid.Columns.Item("TotalAlfa").Header.Caption = Traduc(3777)
        ' The mask's decimal places come from zDecimales: units use the units setting, price uses
        ' the price setting, and supplement, discount and total share the PrecioParaTotal setting.
        layoutGrid.Columns.Item("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
        layoutGrid.Columns.Item("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
        layoutGrid.Columns.Item("Suplemento").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
        layoutGrid.Columns.Item("Dto1_Importe").MaskInput = layoutGrid.Columns.Item("Suplemento").MaskInput
        layoutGrid.Columns.Item("Total_Linea").MaskInput = layoutGrid.Columns.Item("Suplemento").MaskInput
        layoutGrid.Columns.Item("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        layoutGrid.Columns.Item("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
        layoutGrid.Columns.Item("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        layoutGrid.Columns.Item("SupleAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        layoutGrid.Columns.Item("DtoAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        layoutGrid.Columns.Item("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ' Each header is aligned the same way as its cells, so captions sit over right-aligned
        ' numbers.
        layoutGrid.Columns.Item("Unidades").Header.Appearance.TextHAlign = layoutGrid.Columns.Item("Unidades").CellAppearance.TextHAlign
        layoutGrid.Columns.Item("Descripcion").Header.Appearance.TextHAlign = layoutGrid.Columns.Item("Descripcion").CellAppearance.TextHAlign
        layoutGrid.Columns.Item("PrecioAlfa").Header.Appearance.TextHAlign = layoutGrid.Columns.Item("PrecioAlfa").CellAppearance.TextHAlign
        layoutGrid.Columns.Item("SupleAlfa").Header.Appearance.TextHAlign = layoutGrid.Columns.Item("SupleAlfa").CellAppearance.TextHAlign
        layoutGrid.Columns.Item("DtoAlfa").Header.Appearance.TextHAlign = layoutGrid.Columns.Item("DtoAlfa").CellAppearance.TextHAlign
        layoutGrid.Columns.Item("TotalAlfa").Header.Appearance.TextHAlign = layoutGrid.Columns.Item("TotalAlfa").CellAppearance.TextHAlign
        layoutGrid.Columns.Item("TotalAlfa").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
        Dim suple As Integer
        ' A hidden column gets width 0 so it takes no share of the row.
        If paMostrarSuplementos Then suple = 49 Else suple = 0
        Dim dto As Integer
        If paManejarDescuentos Then dto = 49 Else dto = 0
        layoutGrid.Columns.Item("SupleAlfa").Width = suple
        layoutGrid.Columns.Item("DtoAlfa").Width = dto
        layoutGrid.Columns.Item("Unidades").Width = 49
        ' The description absorbs whatever the optional columns do not use, keeping the sum at
        ' 350. With both shown: 193 - 49 - 49 = 95, and 49+95+49+49+49+59 = 350. With neither:
        ' 49+193+49+59 = 350.
        layoutGrid.Columns.Item("Descripcion").Width = 193 - suple - dto
        layoutGrid.Columns.Item("PrecioAlfa").Width = 49
        layoutGrid.Columns.Item("TotalAlfa").Width = 59
        '
        ' Filtro de datos
        '
        layoutGrid.ColumnFilters.Item("Confir_Peso_Importe").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.NotEquals, False)
        layoutGrid.ColumnFilters.Item("Regalo").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.NotEquals, True)
        layoutGrid.ColumnFilters.Item("Dos_Por_Uno").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.NotEquals, True)
        layoutGrid.ColumnFilters.Item("Entrada").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.NotEquals, True)
        ' Rows with a positive Tipo_Desglose, PLU_Aux_Combinado or Tipo_Recarga are excluded, as
        ' are rows whose Tipo_Bono is Bono.
        layoutGrid.ColumnFilters.Item("Tipo_Desglose").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.LessThanOrEqualTo, 0)
        layoutGrid.ColumnFilters.Item("PLU_Aux_Combinado").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.LessThanOrEqualTo, 0)
        layoutGrid.ColumnFilters.Item("Tipo_Bono").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.NotEquals, CapaUtil.ModTiposTpv.TiposBono.Bono)
        layoutGrid.ColumnFilters.Item("Tipo_Recarga").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.LessThanOrEqualTo, 0)
        '
        layoutGrid = Nothing
        LinesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        '
        LinesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        '
        LinesGrid.DisplayLayout.Override.RowAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        LinesGrid.DisplayLayout.Override.CellAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        ' ResizeAllColumns scales the columns to fit the grid, so the widths set above act as
        ' relative shares of the grid's width rather than exact pixels.
        LinesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class
