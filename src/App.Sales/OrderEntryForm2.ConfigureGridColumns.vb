' Prepares and resets a form that distributes the lines of one source grid across six target grids
' by tracking quantities, supplements and discounts per row. ConfigureGridColumns adds working
' columns to band 0 of a grid, then hides, orders, captions, masks, aligns and sizes them, and
' filters out rows whose Visible cell is False. ResetForm clears totals, selections and the
' sub-accounts in use, and restores buttons and sections. It then fills each source row's working
' cells from its own values, zeroes and hides every target row, and refreshes every row, label and
' total. ResetForm writes to the working columns, so each grid needs those columns first, and
' ConfigureGridColumns adds them when they are absent.
Imports CapaDatos
Imports CapaDatos_Gestion
Imports ServidorJalsavelnda.EstadoMesa
Imports CapaDatos.UtilidadesBD
Imports System.Drawing.Drawing2D
Imports CapaUtil
Imports ServidorJalsavelnda.gOrden.gTrasladoOrden
Imports CapaRecursos
Imports FormsBasicos
Imports System.Math
Imports Perifericos.Enumerados
Imports Infragistics.Win.UltraWinGrid
Imports ServidorJalsavelnda.gNucleo
Imports ServidorJalsavelnda.gUtilidades
Imports ServidorJalsavelnda.gClaves
Imports CapaDatos_Stocks
Imports Traducs.Traducs

Partial Public Class OrderEntryForm2
  Inherits System.Windows.Forms.Form

#Region "<<< ( Declaraciones locales ) >>>"

#End Region

#Region "<< CDecoraciones del cuadro (grids) >>"

  ''' <summary>
  ''' The grid is identified by reference, so a grid that is not SourceGrid is configured as a
  ''' target.
  ''' </summary>
  Private Sub ConfigureGridColumns(ByVal pGrid As TellaNoGrid)

    With pGrid.DisplayLayout.Bands(0)
      ' Only SourceGrid gets UdsRestantes and every other grid gets UdsTraspasadas, so exactly one
      ' of the two exists per grid, which is why every later use of either is guarded by Exists.
      If pGrid Is SourceGrid Then
        If Not .Columns.Exists("UdsRestantes") Then .Columns.Add("UdsRestantes")
      Else
        If Not .Columns.Exists("UdsTraspasadas") Then .Columns.Add("UdsTraspasadas")
      End If
      ' Unbound working columns are added only when the data does not already supply them, so a
      ' repeated call does not try to add a duplicate key.
      If Not .Columns.Exists("Total_Sin_Dto_Falso") Then .Columns.Add("Total_Sin_Dto_Falso")
      If Not .Columns.Exists("SuplementoTraspasado") Then .Columns.Add("SuplementoTraspasado")
      If Not .Columns.Exists("DescuentoTraspasado") Then .Columns.Add("DescuentoTraspasado")
      If Not .Columns.Exists("Total_Linea_Falso") Then .Columns.Add("Total_Linea_Falso")
      If Not .Columns.Exists("Visible") Then .Columns.Add("Visible")
      If Not .Columns.Exists("PrecioAlfa") Then .Columns.Add("PrecioAlfa")
      If Not .Columns.Exists("SupleAlfa") Then .Columns.Add("SupleAlfa")
      If Not .Columns.Exists("DtoAlfa") Then .Columns.Add("DtoAlfa")
      If Not .Columns.Exists("TotalAlfa") Then .Columns.Add("TotalAlfa")

      ' The user can neither add, delete nor edit rows; cell values change only through code.
      .Override.AllowAddNew = AllowAddNew.No
      .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
      .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

      'Ocultamos todas las columnas
      Dim nCol As Integer
      ' Every column is hidden and made non-editable first, including ones added above or bound
      ' from the data, and then only the display set is shown again.
      For nCol = 0 To .Columns.Count - 1
        .Columns(nCol).Hidden = True
        .Columns(nCol).CellActivation = Activation.NoEdit
      Next
      ' Descripcion, Unidades, Precio, Suplemento, Dto1_Importe, Total_Linea, Submesa, Empleado
      ' and Nivel_Impresion are accessed by key without an Exists check, so they must come from
      ' the bound data.
      .Columns("Descripcion").Hidden = False
      If .Columns.Exists("UdsRestantes") Then .Columns("UdsRestantes").Hidden = False
      If .Columns.Exists("UdsTraspasadas") Then .Columns("UdsTraspasadas").Hidden = False
      .Columns("PrecioAlfa").Hidden = False
      ' Supplement and discount columns are shown only when the main note enables them; the widths
      ' set further down follow the same two flags.
      .Columns("SupleAlfa").Hidden = Not gModoTouch.zadConsumiciones.clsRecursos.NotaPrincipal.Con_Suplementos
      .Columns("DtoAlfa").Hidden = Not gModoTouch.zadConsumiciones.clsRecursos.NotaPrincipal.Con_Dto_Linea
      .Columns("TotalAlfa").Hidden = False
      ' Submesa follows the visibility of gOrden.Comensales, as its width does below.
      .Columns("Submesa").Hidden = Not gOrden.Comensales.Visible

      ' Swap exchanges the positions of two columns, so each display column takes the slot of the
      ' column it stands in for; Unidades first moves to Descripcion's slot, and then the units
      ' column of this grid moves into that slot.
      .Columns("Unidades").Swap(.Columns("Descripcion"))
      If .Columns.Exists("UdsRestantes") Then .Columns("UdsRestantes").Swap(.Columns("Unidades"))
      If .Columns.Exists("UdsTraspasadas") Then .Columns("UdsTraspasadas").Swap(.Columns("Unidades"))
      .Columns("PrecioAlfa").Swap(.Columns("Precio"))
      .Columns("SupleAlfa").Swap(.Columns("Suplemento"))
      .Columns("DtoAlfa").Swap(.Columns("Dto1_Importe"))
      .Columns("TotalAlfa").Swap(.Columns("Total_Linea"))

      ' Captions come from Traduc by numeric key; both units columns share the same caption.
      If .Columns.Exists("UdsRestantes") Then .Columns("UdsRestantes").Header.Caption = Traduc(3919)
      If .Columns.Exists("UdsTraspasadas") Then .Columns("UdsTraspasadas").Header.Caption = Traduc(3919)
      .Columns("Descripcion").Header.Caption = Traduc(3794)
      .Columns("PrecioAlfa").Header.Caption = Traduc(3530)
      .Columns("SupleAlfa").Header.Caption = Traduc(4399)
      .Columns("DtoAlfa").Header.Caption = Traduc(4161)
      .Columns("TotalAlfa").Header.Caption = Traduc(3777)
      .Columns("Empleado").Header.Caption = Traduc(4500)
      .Columns("Nivel_Impresion").Header.Caption = Traduc(4502)
      .Columns("Submesa").Header.Caption = Traduc(3431)

      ' Builds a locale-aware numeric mask with the decimals from zDecimales; for example, if
      ' zDecimales.Uds were 2 the mask would read "{LOC}{double:-10.2}".
      If .Columns.Exists("UdsRestantes") Then .Columns("UdsRestantes").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
      If .Columns.Exists("UdsTraspasadas") Then .Columns("UdsTraspasadas").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
      .Columns("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
      .Columns("SuplementoTraspasado").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
      .Columns("DescuentoTraspasado").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
      ' These copy the mask just built for SuplementoTraspasado, so they must stay after it.
      .Columns("Dto1_Importe").MaskInput = .Columns("SuplementoTraspasado").MaskInput
      .Columns("Total_Linea_Falso").MaskInput = .Columns("SuplementoTraspasado").MaskInput

      If .Columns.Exists("UdsRestantes") Then .Columns("UdsRestantes").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
      If .Columns.Exists("UdsTraspasadas") Then .Columns("UdsTraspasadas").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
      .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
      .Columns("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
      .Columns("SupleAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
      .Columns("DtoAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
      .Columns("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
      .Columns("Submesa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

      ' Header alignment is copied from the cell alignment set just above, so headers line up with
      ' their values; these lines must follow that block.
      If .Columns.Exists("UdsRestantes") Then .Columns("UdsRestantes").Header.Appearance.TextHAlign = .Columns("UdsRestantes").CellAppearance.TextHAlign
      If .Columns.Exists("UdsTraspasadas") Then .Columns("UdsTraspasadas").Header.Appearance.TextHAlign = .Columns("UdsTraspasadas").CellAppearance.TextHAlign
      .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
      .Columns("PrecioAlfa").Header.Appearance.TextHAlign = .Columns("PrecioAlfa").CellAppearance.TextHAlign
      .Columns("SupleAlfa").Header.Appearance.TextHAlign = .Columns("SupleAlfa").CellAppearance.TextHAlign
      .Columns("DtoAlfa").Header.Appearance.TextHAlign = .Columns("DtoAlfa").CellAppearance.TextHAlign
      .Columns("TotalAlfa").Header.Appearance.TextHAlign = .Columns("TotalAlfa").CellAppearance.TextHAlign
      .Columns("Submesa").Header.Appearance.TextHAlign = .Columns("Submesa").CellAppearance.TextHAlign

      .Columns("TotalAlfa").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True

      'Aplicamos los anchos por defecto
      Dim nAncSupl As Integer
      Dim nAncDto As Integer
      Dim nAncMesas As Integer

      ' Hidden optional columns get width 0 so their space goes to Descripcion.
      If gModoTouch.zadConsumiciones.clsRecursos.NotaPrincipal.Con_Suplementos Then
        nAncSupl = 49
      Else
        nAncSupl = 0
      End If
      If gModoTouch.zadConsumiciones.clsRecursos.NotaPrincipal.Con_Dto_Linea Then
        nAncDto = 49
      Else
        nAncDto = 0
      End If
      If gOrden.Comensales.Visible Then
        nAncMesas = 14
      Else
        nAncMesas = 0
      End If

      .Columns("SupleAlfa").Width = nAncSupl
      .Columns("DtoAlfa").Width = nAncDto
      .Columns("Submesa").Width = nAncMesas
      If .Columns.Exists("UdsRestantes") Then .Columns("UdsRestantes").Width = 49
      If .Columns.Exists("UdsTraspasadas") Then .Columns("UdsTraspasadas").Width = 49
      ' Descripcion absorbs whatever the optional columns take: with supplements, line discounts
      ' and Comensales all on it gets 194 - 49 - 49 - 14 = 82, and with all three off it gets 194.
      .Columns("Descripcion").Width = 194 - nAncSupl - nAncDto - nAncMesas
      .Columns("PrecioAlfa").Width = 49
      .Columns("TotalAlfa").Width = 59
      ' Rows whose Visible cell is False are filtered out, which is how ResetForm hides rows
      ' without removing them from a grid.
      .ColumnFilters("Visible").FilterConditions.Add(FilterComparisionOperator.NotEquals, False)
    End With

    'TOQUETES: Para que no aparezcan lineas en blanco del grid.
    pGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
    ' Only a vertical scrollbar is shown, borders are made transparent, and ResizeAllColumns
    ' scales the widths set above to fill the grid.
    pGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
    pGrid.DisplayLayout.Override.RowAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
    pGrid.DisplayLayout.Override.CellAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
    pGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

  End Sub

#End Region

#Region "Declaraciones"


  ''' <summary>
  ''' Returns the form to its starting state; grid cells are reset in place rather than reloaded, so
  ''' the rows already bound to each grid are kept.
  ''' </summary>
  Private Sub ResetForm()

    ClearTotals()

    ClearSelections()

    Dim ix As Integer

    ' Only sub-accounts 1 to _selectedIndex are reset; when _selectedIndex is 0 the loop does not
    ' run.
    For ix = 1 To _selectedIndex

      ResetSubAccountGrid(ix)
      ResetSubAccountTotals(ix)
      ResetSubAccountButton(ix)

    Next

    ' The state and index are cleared after the loop because the loop bound reads _selectedIndex.
    _currentState = DisplayMode.Nulo
    _selectedIndex = 0

    ' Clears the calculator entry and re-enables its keys.
    CalculatorControl.PulsarC()
    CalculatorControl.EnabledTeclas = True

    ' Restores the default fore colour and repaints the buttons at once with Refresh.
    SectionButton41.Appearance.ForeColor = _foreColor
    SectionButton42.Appearance.ForeColor = _foreColor
    SectionButton43.Appearance.ForeColor = _foreColor

    SectionButton41.Refresh()
    SectionButton42.Refresh()
    SectionButton43.Refresh()

    ' Buttons 41 to 43 are re-enabled while 34 and 35 stay disabled until something re-enables
    ' them.
    SectionButton41.Enabled = True
    SectionButton42.Enabled = True
    SectionButton43.Enabled = True

    SectionButton34.Enabled = False
    SectionButton35.Enabled = False

    ' The panel is hidden but kept in front of the other controls for the next time it is shown.
    ItemPanel11.Visible = False
    ItemPanel11.BringToFront()

    ' The page index is cleared before the six sections are redrawn.
    _pageIndex = 0

    RefreshSection(1) : RefreshSection(2) : RefreshSection(3) : RefreshSection(4) : RefreshSection(5) : RefreshSection(6)

    Dim rowEnum As Infragistics.Win.UltraWinGrid.RowEnumerator
    Dim row As UltraGridRow
    ' Each source line gets back its full quantity as remaining units, its own supplement and
    ' discount as the working values, and becomes visible again.
    rowEnum = SourceGrid.Rows.GetEnumerator
    While rowEnum.MoveNext
      row = CType(rowEnum.Current, UltraGridRow)
      row.Cells("UdsRestantes").Value = row.Cells("Unidades").Value
      row.Cells("SuplementoTraspasado").Value = row.Cells("Suplemento").Value
      row.Cells("DescuentoTraspasado").Value = row.Cells("Dto1_Importe").Value
      row.Cells("Visible").Value = True
    End While

    ' Each target row is zeroed and marked invisible, so the filter hides it while it stays in the
    ' grid; the same is repeated for every target grid.
    rowEnum = TargetGrid1.Rows.GetEnumerator
    While rowEnum.MoveNext
      Dim targetRow As UltraGridRow = rowEnum.Current
      targetRow.Cells("UdsTraspasadas").Value = 0D
      targetRow.Cells("SuplementoTraspasado").Value = 0D
      targetRow.Cells("DescuentoTraspasado").Value = 0D
      targetRow.Cells("Visible").Value = False
    End While

    rowEnum = TargetGrid2.Rows.GetEnumerator
    While rowEnum.MoveNext
      Dim targetRow As UltraGridRow = rowEnum.Current
      targetRow.Cells("UdsTraspasadas").Value = 0D
      targetRow.Cells("SuplementoTraspasado").Value = 0D
      targetRow.Cells("DescuentoTraspasado").Value = 0D
      targetRow.Cells("Visible").Value = False
    End While

    rowEnum = TargetGrid3.Rows.GetEnumerator
    While rowEnum.MoveNext
      Dim targetRow As UltraGridRow = rowEnum.Current
      targetRow.Cells("UdsTraspasadas").Value = 0D
      targetRow.Cells("SuplementoTraspasado").Value = 0D
      targetRow.Cells("DescuentoTraspasado").Value = 0D
      targetRow.Cells("Visible").Value = False
    End While

    rowEnum = TargetGrid4.Rows.GetEnumerator
    While rowEnum.MoveNext
      Dim targetRow As UltraGridRow = rowEnum.Current
      targetRow.Cells("UdsTraspasadas").Value = 0D
      targetRow.Cells("SuplementoTraspasado").Value = 0D
      targetRow.Cells("DescuentoTraspasado").Value = 0D
      targetRow.Cells("Visible").Value = False
    End While

    rowEnum = TargetGrid5.Rows.GetEnumerator
    While rowEnum.MoveNext
      Dim targetRow As UltraGridRow = rowEnum.Current
      targetRow.Cells("UdsTraspasadas").Value = 0D
      targetRow.Cells("SuplementoTraspasado").Value = 0D
      targetRow.Cells("DescuentoTraspasado").Value = 0D
      targetRow.Cells("Visible").Value = False
    End While

    rowEnum = TargetGrid6.Rows.GetEnumerator
    While rowEnum.MoveNext
      Dim targetRow As UltraGridRow = rowEnum.Current
      targetRow.Cells("UdsTraspasadas").Value = 0D
      targetRow.Cells("SuplementoTraspasado").Value = 0D
      targetRow.Cells("DescuentoTraspasado").Value = 0D
      targetRow.Cells("Visible").Value = False
    End While

    ' The Visible filter condition is added again on every grid so the flags just written decide
    ' which rows show.
    SourceGrid.DisplayLayout.Bands(0).ColumnFilters("Visible").FilterConditions.Add(FilterComparisionOperator.NotEquals, False)
    TargetGrid1.DisplayLayout.Bands(0).ColumnFilters("Visible").FilterConditions.Add(FilterComparisionOperator.NotEquals, False)
    TargetGrid2.DisplayLayout.Bands(0).ColumnFilters("Visible").FilterConditions.Add(FilterComparisionOperator.NotEquals, False)
    TargetGrid3.DisplayLayout.Bands(0).ColumnFilters("Visible").FilterConditions.Add(FilterComparisionOperator.NotEquals, False)
    TargetGrid4.DisplayLayout.Bands(0).ColumnFilters("Visible").FilterConditions.Add(FilterComparisionOperator.NotEquals, False)
    TargetGrid5.DisplayLayout.Bands(0).ColumnFilters("Visible").FilterConditions.Add(FilterComparisionOperator.NotEquals, False)
    TargetGrid6.DisplayLayout.Bands(0).ColumnFilters("Visible").FilterConditions.Add(FilterComparisionOperator.NotEquals, False)

    ' Each row is redrawn through RefreshRowDisplay, which takes the row's position from
    ' Rows.IndexOf together with its grid.
    Dim row2 As UltraGridRow
    rowEnum = SourceGrid.Rows.GetEnumerator
    While rowEnum.MoveNext
      row2 = CType(rowEnum.Current, UltraGridRow)
      RefreshRowDisplay(SourceGrid.Rows.IndexOf(row2), SourceGrid)
    End While

    rowEnum = TargetGrid1.Rows.GetEnumerator
    While rowEnum.MoveNext
      row2 = CType(rowEnum.Current, UltraGridRow)
      RefreshRowDisplay(TargetGrid1.Rows.IndexOf(row2), TargetGrid1)
    End While

    rowEnum = TargetGrid2.Rows.GetEnumerator
    While rowEnum.MoveNext
      row2 = CType(rowEnum.Current, UltraGridRow)
      RefreshRowDisplay(TargetGrid2.Rows.IndexOf(row2), TargetGrid2)
    End While

    rowEnum = TargetGrid3.Rows.GetEnumerator
    While rowEnum.MoveNext
      row2 = CType(rowEnum.Current, UltraGridRow)
      RefreshRowDisplay(TargetGrid3.Rows.IndexOf(row2), TargetGrid3)
    End While

    rowEnum = TargetGrid4.Rows.GetEnumerator
    While rowEnum.MoveNext
      row2 = CType(rowEnum.Current, UltraGridRow)
      RefreshRowDisplay(TargetGrid4.Rows.IndexOf(row2), TargetGrid4)
    End While

    rowEnum = TargetGrid5.Rows.GetEnumerator
    While rowEnum.MoveNext
      row2 = CType(rowEnum.Current, UltraGridRow)
      RefreshRowDisplay(TargetGrid5.Rows.IndexOf(row2), TargetGrid5)
    End While

    rowEnum = TargetGrid6.Rows.GetEnumerator
    While rowEnum.MoveNext
      row2 = CType(rowEnum.Current, UltraGridRow)
      RefreshRowDisplay(TargetGrid6.Rows.IndexOf(row2), TargetGrid6)
    End While

    ' Clears the summary labels so no figures from the previous distribution remain on screen.
    SectionFormat13.Text = "" : SectionFormat10.Text = "" : SectionFormat07.Text = "" : SectionFormat04.Text = "" : SectionFormat29.Text = "" : SectionFormat26.Text = "" : SectionFormat23.Text = "" : SectionFormat20.Text = ""

    SectionFormat61.Text = "" : SectionFormat58.Text = "" : SectionFormat55.Text = "" : SectionFormat52.Text = ""

    SectionFormat91.Text = "" : SectionFormat88.Text = "" : SectionFormat85.Text = "" : SectionFormat82.Text = "" : SectionFormat76.Text = "" : SectionFormat73.Text = "" : SectionFormat70.Text = "" : SectionFormat67.Text = ""

    LabelFormat8.Text = "" : LabelFormat7.Text = "" : LabelFormat6.Text = "" : LabelFormat5.Text = "" : LabelFormat4.Text = "" : LabelFormat3.Text = "" : LabelFormat2.Text = "" : LabelFormat1.Text = ""
    ItemLabel9.Text = "" : ItemLabel12.Text = "" : ItemLabel14.Text = "" : ItemLabel13.Text = "" : ItemLabel10.Text = "" : ItemLabel17.Text = ""
    ItemLabel16.Text = "" : ItemLabel15.Text = "" : ItemLabel11.Text = "" : ItemLabel20.Text = "" : ItemLabel19.Text = "" : ItemLabel18.Text = ""
    ' Totals and buttons are recomputed last, after the grids and labels are reset, so they
    ' reflect the emptied state.
    UpdateTotals()
    UpdateButtons()

  End Sub


#End Region

End Class
