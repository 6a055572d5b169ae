' Lays out and totals two line grids on the order form: GridOriginal, tied to the order being
' edited (_comandaEditada), and a second grid tied to the split-off bill (_preciosSeparados).
' ConfigureGridColumns adds side-specific helper columns to band 0. It then hides every column
' except a fixed display set, sets captions, masks, alignment and widths, and filters out rows
' whose Visible cell is False. RecalculateTotals walks the chosen grid's rows, reading
' Total_Linea_Falso, IVA and Codigo_IVA, and writes line total, surcharge, discount, up to five
' VAT slots and final totals into that bill's Cabecera. It then copies those results to the side's
' labels and value formatters. Total_Linea_Falso is one of the columns ConfigureGridColumns adds
' when the band lacks it, so that method has to run on a grid before its totals are recalculated.
Partial Class ComandaForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Add is guarded by Exists, so calling this again on the same grid does not add a column
    ''' key twice. Only the identity test against GridOriginal decides which set of helper columns
    ''' the grid receives.
    ''' </summary>
    Private Sub ConfigureGridColumns(ByVal grid As CapaUtil.TellaNoGrid)
        Dim band As Infragistics.Win.UltraWinGrid.UltraGridBand

        ' Columnas Lineas:
        band = grid.DisplayLayout.Bands(0)
        ' GridOriginal gets the "remaining" quantity and supplement columns and any other grid
        ' gets the "transferred" ones. Later lines therefore test Exists before touching
        ' UdsRestantes or UdsTraspasadas, because this method adds only one of the two to each
        ' grid.
        If grid Is GridOriginal Then
            If Not band.Columns.Exists("UdsRestantes") Then band.Columns.Add("UdsRestantes")
            If Not band.Columns.Exists("SuplementoRestante") Then band.Columns.Add("SuplementoRestante")
            If Not band.Columns.Exists("SuplementosSeparadosAutomaticamente_Falso") Then band.Columns.Add("SuplementosSeparadosAutomaticamente_Falso")
        Else
            If Not band.Columns.Exists("UdsTraspasadas") Then band.Columns.Add("UdsTraspasadas")
            If Not band.Columns.Exists("UdsTraspasadasAutomaticamente") Then band.Columns.Add("UdsTraspasadasAutomaticamente")
            If Not band.Columns.Exists("UdsTraspasadasManualmente") Then band.Columns.Add("UdsTraspasadasManualmente")
            If Not band.Columns.Exists("SuplementoTraspasado") Then band.Columns.Add("SuplementoTraspasado")
            If Not band.Columns.Exists("SuplementoTraspasadoAutomaticamente") Then band.Columns.Add("SuplementoTraspasadoAutomaticamente")
            If Not band.Columns.Exists("SuplementoTraspasadoManualmente") Then band.Columns.Add("SuplementoTraspasadoManualmente")
        End If
        ' Columns common to both sides. Total_Linea_Falso is what RecalculateTotals sums, and
        ' Visible drives the row filter set at the end of this method.
        If Not band.Columns.Exists("Total_Sin_Dto_Falso") Then band.Columns.Add("Total_Sin_Dto_Falso")
        If Not band.Columns.Exists("DescuentoTraspasado") Then band.Columns.Add("DescuentoTraspasado")
        If Not band.Columns.Exists("Total_Linea_Falso") Then band.Columns.Add("Total_Linea_Falso")
        If Not band.Columns.Exists("Visible") Then band.Columns.Add("Visible")
        If Not band.Columns.Exists("PrecioAlfa") Then band.Columns.Add("PrecioAlfa")
        If Not band.Columns.Exists("SupleAlfa") Then band.Columns.Add("SupleAlfa")
        If Not band.Columns.Exists("DtoAlfa") Then band.Columns.Add("DtoAlfa")
        If Not band.Columns.Exists("TotalAlfa") Then band.Columns.Add("TotalAlfa")

        ' Propiedades y estilo.
        band.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        ' Rows can't be added, deleted or edited from either grid, so line values change only
        ' through code.
        band.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        band.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

        Dim supleWidth As Integer
        Dim dtoWidth As Integer
        Dim submesaWidth As Integer
        Dim i As Integer
        ' Every column is hidden and disabled first, including the ones just added, and the lines
        ' below unhide only the display set. A newly added column stays invisible unless it is
        ' explicitly shown here.
        For i = 0 To band.Columns.Count - 1
            band.Columns(i).Hidden = True
            band.Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Next
        band.Columns("Descripcion").Hidden = False
        If band.Columns.Exists("UdsRestantes") Then band.Columns("UdsRestantes").Hidden = False
        If band.Columns.Exists("UdsTraspasadas") Then band.Columns("UdsTraspasadas").Hidden = False
        band.Columns("PrecioAlfa").Hidden = False
        ' The supplement and line-discount columns follow the global config flags, and Submesa
        ' shows only when the edited order has several sub-tables. Their widths are zeroed below
        ' under the same conditions.
        band.Columns("SupleAlfa").Hidden = Not AppSettings.Config.Con_Suplementos
        band.Columns("DtoAlfa").Hidden = Not AppSettings.Config.Con_Dto_Linea
        band.Columns("TotalAlfa").Hidden = False
        band.Columns("Submesa").Hidden = Not _comandaEditada.TieneVariasSubmesas
        ' Only one of UdsRestantes and UdsTraspasadas exists on a given grid, so whichever is
        ' present becomes the leftmost quantity column.
        If band.Columns.Exists("UdsRestantes") Then band.Columns("UdsRestantes").Header.VisiblePosition = 0
        If band.Columns.Exists("UdsTraspasadas") Then band.Columns("UdsTraspasadas").Header.VisiblePosition = 1
        band.Columns("Descripcion").Header.VisiblePosition = 2
        band.Columns("PrecioAlfa").Header.VisiblePosition = 3
        band.Columns("SupleAlfa").Header.VisiblePosition = 4
        band.Columns("DtoAlfa").Header.VisiblePosition = 5
        band.Columns("TotalAlfa").Header.VisiblePosition = 6
        band.Columns("Submesa").Header.VisiblePosition = 7
        ' Both quantity columns share one caption. Empleado and Nivel_Impresion get captions below
        ' but stay hidden, because nothing unhides them after the loop above.
        If band.Columns.Exists("UdsRestantes") Then band.Columns("UdsRestantes").Header.Caption = Traducs.Traducs.Traduc(3919)
        If band.Columns.Exists("UdsTraspasadas") Then band.Columns("UdsTraspasadas").Header.Caption = Traducs.Traducs.Traduc(3919)
        band.Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
        band.Columns("PrecioAlfa").Header.Caption = Traducs.Traducs.Traduc(3530)
        band.Columns("SupleAlfa").Header.Caption = Traducs.Traducs.Traduc(4399)
        band.Columns("DtoAlfa").Header.Caption = Traducs.Traducs.Traduc(4161)
        band.Columns("TotalAlfa").Header.Caption = Traducs.Traducs.Traduc(3777)
        band.Columns("Empleado").Header.Caption = Traducs.Traducs.Traduc(4500)
        band.Columns("Nivel_Impresion").Header.Caption = Traducs.Traducs.Traduc(4502)
        band.Columns("Submesa").Header.Caption = Traducs.Traducs.Traduc(3431)
        ' The Infragistics mask is locale-aware, allows a sign and ten integer digits, and takes
        ' its decimal count from the unit precision in zDecimales.
        If band.Columns.Exists("UdsRestantes") Then band.Columns("UdsRestantes").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
        If band.Columns.Exists("UdsTraspasadas") Then band.Columns("UdsTraspasadas").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
        band.Columns("Precio").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Precio & "}"
        ' The supplement, discount and line-total columns on each side share one money mask, built
        ' once on that side's supplement column and copied to the others.
        If grid Is GridOriginal Then
            band.Columns("SuplementoRestante").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            band.Columns("Dto1_Importe").MaskInput = band.Columns("SuplementoRestante").MaskInput
            band.Columns("Total_Linea_Falso").MaskInput = band.Columns("SuplementoRestante").MaskInput
        Else
            band.Columns("SuplementoTraspasado").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            band.Columns("Dto1_Importe").MaskInput = band.Columns("SuplementoTraspasado").MaskInput
            band.Columns("Total_Linea_Falso").MaskInput = band.Columns("SuplementoTraspasado").MaskInput
        End If
        band.Columns("DescuentoTraspasado").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
        If band.Columns.Exists("UdsRestantes") Then band.Columns("UdsRestantes").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        If band.Columns.Exists("UdsTraspasadas") Then band.Columns("UdsTraspasadas").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        band.Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
        band.Columns("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        band.Columns("SupleAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        band.Columns("DtoAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        band.Columns("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        band.Columns("Submesa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        ' Each header is aligned to match its cells, so numeric headers sit right over
        ' right-aligned values.
        If band.Columns.Exists("UdsRestantes") Then band.Columns("UdsRestantes").Header.Appearance.TextHAlign = band.Columns("UdsRestantes").CellAppearance.TextHAlign
        If band.Columns.Exists("UdsTraspasadas") Then band.Columns("UdsTraspasadas").Header.Appearance.TextHAlign = band.Columns("UdsTraspasadas").CellAppearance.TextHAlign
        band.Columns("Descripcion").Header.Appearance.TextHAlign = band.Columns("Descripcion").CellAppearance.TextHAlign
        band.Columns("PrecioAlfa").Header.Appearance.TextHAlign = band.Columns("PrecioAlfa").CellAppearance.TextHAlign
        band.Columns("SupleAlfa").Header.Appearance.TextHAlign = band.Columns("SupleAlfa").CellAppearance.TextHAlign
        band.Columns("DtoAlfa").Header.Appearance.TextHAlign = band.Columns("DtoAlfa").CellAppearance.TextHAlign
        band.Columns("TotalAlfa").Header.Appearance.TextHAlign = band.Columns("TotalAlfa").CellAppearance.TextHAlign
        band.Columns("Submesa").Header.Appearance.TextHAlign = band.Columns("Submesa").CellAppearance.TextHAlign
        band.Columns("TotalAlfa").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True

        ' Optional columns get width 0 when they are switched off, and Descripcion absorbs
        ' whatever they free.
        If AppSettings.Config.Con_Suplementos Then supleWidth = 61 Else supleWidth = 0
        If AppSettings.Config.Con_Dto_Linea Then dtoWidth = 61 Else dtoWidth = 0
        If _comandaEditada.TieneVariasSubmesas Then submesaWidth = 17 Else submesaWidth = 0
        band.Columns("SupleAlfa").Width = supleWidth
        band.Columns("DtoAlfa").Width = dtoWidth
        band.Columns("Submesa").Width = submesaWidth
        If band.Columns.Exists("UdsRestantes") Then band.Columns("UdsRestantes").Width = 61
        If band.Columns.Exists("UdsTraspasadas") Then band.Columns("UdsTraspasadas").Width = 61
        ' With supplements, line discounts and several sub-tables all on, Descripcion is 271 - 61
        ' - 61 - 17 = 132. With all three off it keeps the full 271.
        band.Columns("Descripcion").Width = 271 - supleWidth - dtoWidth - submesaWidth
        band.Columns("PrecioAlfa").Width = 61
        band.Columns("TotalAlfa").Width = 78

        ' Filtramos los que tengan la propiedad "Visible" = False
        band.ColumnFilters("Visible").FilterConditions.Add( _
             Infragistics.Win.UltraWinGrid.FilterComparisionOperator.NotEquals, False)

        band = Nothing

        ' Band 6 gets its own side-specific quantity and amount columns. This assumes the layout
        ' has a band at index 6.
        band = grid.DisplayLayout.Bands(6)
        If grid Is GridOriginal Then
            If Not band.Columns.Exists("UdsRestantes") Then band.Columns.Add("UdsRestantes")
            If Not band.Columns.Exists("ImporteRestantes") Then band.Columns.Add("ImporteRestantes")
        Else
            If Not band.Columns.Exists("UdsTraspasadas") Then band.Columns.Add("UdsTraspasadas")
            If Not band.Columns.Exists("ImporteTraspasado") Then band.Columns.Add("ImporteTraspasado")
        End If
        band = Nothing

        ' SingleBand draws only band 0, so child bands such as band 6 are not shown as a
        ' hierarchy. ResizeAllColumns stretches or shrinks the widths set above to fill the grid,
        ' so those widths act as proportions.
        grid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        grid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        grid.DisplayLayout.Override.RowAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        grid.DisplayLayout.Override.CellAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        grid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    ''' <summary>
    ''' Picks the bill, and the display fields further down, by comparing the grid with GridOriginal,
    ''' so one bill's totals never appear on the other panel.
    ''' </summary>
    Private Sub RecalculateTotals(ByVal grid As CapaUtil.TellaNoGrid)
        Dim bill As Order2
        If grid Is GridOriginal Then bill = _comandaEditada Else bill = _preciosSeparados

        ' FilteredInRowCount counts rows that pass the Visible filter. When none do, only the
        ' on-screen total, surcharge and discount are zeroed, and the method exits before writing
        ' any Cabecera field, so the bill keeps its previous stored totals.
        If grid.Rows.FilteredInRowCount = 0 Then
            Dim adjustments As Decimal
            adjustments = CapaUtil.zDecimales.FPrecioParaTotal(bill.Cabecera.Recargo_Total - bill.Cabecera.Dto_Total + bill.Cabecera.Propina)
            If grid Is GridOriginal Then
                ValueFormatter2.Value = 0D
                ValueFormatter4.Value = 0D
                ValueFormatter1.Value = 0D
            Else
                ValueFormatter5.Value = 0D
                ValueFormatter8.Value = 0D
                ValueFormatter7.Value = 0D
            End If
            Exit Sub
        End If

        ' Calculo del Total_Lineas y Total_Comanda.
        Dim totalMoney As New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)
        Dim lineMoney As New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)
        Dim linesSum, recargoBase As Decimal

        ' Sumamos el Recargo/Dto. (dinero o porcentaje) al Total.
        Dim recargoInput As Decimal
        ' Each adjustment arrives as a percentage or as a money amount depending on the bill's
        ' *_De_Pct flag. The other form is derived further down.
        If bill.Cabecera.Recargo_De_Pct Then recargoInput = bill.Cabecera.Recargo_Pct Else recargoInput = bill.Cabecera.Recargo_Total
        Dim dtoInput, recargoPct, recargoTotal, dtoPct, dtoBase, dtoTotal As Decimal
        If bill.Cabecera.Dto_De_Pct Then dtoInput = bill.Cabecera.Dto_Pct Else dtoInput = bill.Cabecera.Dto_Total

        ' Each row in the grid's row collection is read with CType, so a cell value that can't
        ' convert to Decimal raises an exception here.
        Dim rowEnumerator As Infragistics.Win.UltraWinGrid.RowEnumerator = grid.Rows.GetEnumerator
        Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow
        While rowEnumerator.MoveNext
            row = CType(rowEnumerator.Current, Infragistics.Win.UltraWinGrid.UltraGridRow)
            ' Compensación Total_Lineas Vs Total_comanda:
            Dim lineTotal As Decimal = CType(row.Cells("Total_Linea_Falso").Value, Decimal)
            Dim lineIva As Decimal = CType(row.Cells("IVA").Value, Decimal)
            Dim lineIvaCode As Decimal = CType(row.Cells("Codigo_IVA").Value, Decimal)

            ' Asignar loads the row's total with its VAT code and rate, treating it as
            ' VAT-inclusive or not per the bill's IVA_Incluido flag. The addition then folds it
            ' into totalMoney.
            lineMoney.Asignar(lineTotal, lineIvaCode, lineIva, bill.Cabecera.IVA_Incluido, 0D)
            totalMoney = totalMoney + lineMoney

            ' linesSum is a plain running sum kept beside the VAT-aware accumulator. It is rounded
            ' once after the loop rather than per line.
            linesSum = linesSum + lineTotal
        End While
        bill.Cabecera.Total_Lineas = CapaUtil.zDecimales.FPrecioParaTotal(linesSum)

        ' Recargos / Descuentos:
        recargoBase = 0
        recargoPct = 0
        recargoTotal = 0
        ' The surcharge is always computed on Total_Lineas. Example with Total_Lineas 50 and 10%:
        ' recargoTotal = F(50 * 10 / 100) = 5 and totalMoney is scaled by 110 / 100.
        recargoBase = bill.Cabecera.Total_Lineas
        If recargoInput <> 0 Then
            If bill.Cabecera.Recargo_De_Pct Then
                recargoPct = CapaUtil.zDecimales.FPorcentaje(recargoInput)
                ' The Math.Sign factors cancel the sign of the percentage, so -10% gives the same
                ' +5 amount and 1.1 multiplier as 10%.
                recargoTotal = Math.Sign(recargoPct) * CapaUtil.zDecimales.FPrecioParaTotal(recargoBase * recargoPct / 100)
                totalMoney.MultiplicarDinero((100 + (Math.Sign(recargoPct) * recargoPct)) / 100)
            Else
                ' In the amount branch, the percentage is back-computed for display: 5 on a base
                ' of 50 gives 10%. A zero base can't be divided, so it reports ±100% with the
                ' amount's sign. The amount is added to totalMoney as a flat sum.
                recargoTotal = CapaUtil.zDecimales.FPrecioParaTotal(recargoInput)
                If recargoBase <> 0 Then
                    recargoPct = Math.Sign(recargoTotal) * CapaUtil.zDecimales.FPorcentaje(recargoTotal * 100 / recargoBase)
                Else
                    recargoPct = Math.Sign(recargoTotal) * 100
                End If
                totalMoney.SumarDinero(recargoTotal)
            End If
        End If
        bill.Cabecera.Recargo_Pct = CapaUtil.zDecimales.FPorcentaje(recargoPct)
        bill.Cabecera.Recargo_Base = CapaUtil.zDecimales.FPrecioParaTotal(recargoBase)
        bill.Cabecera.Recargo_Total = CapaUtil.zDecimales.FPrecioParaTotal(recargoTotal)
        bill.Cabecera.Recargo_De_Pct = bill.Cabecera.Recargo_De_Pct

        dtoBase = 0
        dtoPct = 0
        dtoTotal = 0
        ' The discount base includes the surcharge just computed. Continuing the example, 50 + 5 =
        ' 55, and a 10% discount gives dtoTotal = 5.5.
        dtoBase = bill.Cabecera.Total_Lineas + bill.Cabecera.Recargo_Total
        If dtoInput <> 0 Then
            If bill.Cabecera.Dto_De_Pct Then
                dtoPct = CapaUtil.zDecimales.FPorcentaje(dtoInput)
                ' As with the surcharge, the sign factor makes a negative percentage yield a
                ' positive amount. Unlike the surcharge, a percentage discount is subtracted from
                ' totalMoney as an amount rather than applied as a multiplier.
                dtoTotal = Math.Sign(dtoPct) * CapaUtil.zDecimales.FPrecioParaTotal(dtoBase * dtoPct / 100)
                totalMoney.RestarDinero(dtoTotal)
            Else
                ' In the amount branch, the discount percentage is derived from dtoBase, with
                ' ±100% when the base is zero.
                dtoTotal = CapaUtil.zDecimales.FPrecioParaTotal(dtoInput)
                If dtoBase <> 0 Then
                    dtoPct = Math.Sign(dtoTotal) * CapaUtil.zDecimales.FPorcentaje(dtoTotal * 100 / dtoBase)
                Else
                    dtoPct = Math.Sign(dtoTotal) * 100
                End If
                totalMoney.RestarDinero(dtoTotal)
            End If
        End If
        bill.Cabecera.Dto_Pct = CapaUtil.zDecimales.FPorcentaje(dtoPct)
        bill.Cabecera.Dto_Base = CapaUtil.zDecimales.FPrecioParaTotal(dtoBase)
        bill.Cabecera.Dto_Total = CapaUtil.zDecimales.FPrecioParaTotal(dtoTotal)
        bill.Cabecera.Dto_De_Pct = bill.Cabecera.Dto_De_Pct

        ' Obtenemos los IVAS y luego el total.
        If totalMoney.NumeroIvas > 0 Then totalMoney.OrdenarPorIva()
        If totalMoney.NumeroIvas >= 1 Then
            bill.Cabecera.Base1 = totalMoney.Desglose(0).ValorBase
            bill.Cabecera.Codigo_IVA1 = 0
            bill.Cabecera.IVA1 = totalMoney.Desglose(0).Iva
            bill.Cabecera.Importe_IVA1 = totalMoney.Desglose(0).ValorIva
        Else
            bill.Cabecera.Base1 = 0
            bill.Cabecera.Codigo_IVA1 = 0
            bill.Cabecera.IVA1 = 0
            bill.Cabecera.Importe_IVA1 = 0
        End If
        If totalMoney.NumeroIvas >= 2 Then
            bill.Cabecera.Base2 = totalMoney.Desglose(1).ValorBase
            bill.Cabecera.Codigo_IVA2 = 0
            bill.Cabecera.IVA2 = totalMoney.Desglose(1).Iva
            bill.Cabecera.Importe_IVA2 = totalMoney.Desglose(1).ValorIva
        Else
            bill.Cabecera.Base2 = 0
            bill.Cabecera.Codigo_IVA2 = 0
            bill.Cabecera.IVA2 = 0
            bill.Cabecera.Importe_IVA2 = 0
        End If
        If totalMoney.NumeroIvas >= 3 Then
            bill.Cabecera.Base3 = totalMoney.Desglose(2).ValorBase
            bill.Cabecera.Codigo_IVA3 = 0
            bill.Cabecera.IVA3 = totalMoney.Desglose(2).Iva
            bill.Cabecera.Importe_IVA3 = totalMoney.Desglose(2).ValorIva
        Else
            bill.Cabecera.Base3 = 0
            bill.Cabecera.Codigo_IVA3 = 0
            bill.Cabecera.IVA3 = 0
            bill.Cabecera.Importe_IVA3 = 0
        End If
        If totalMoney.NumeroIvas >= 4 Then
            bill.Cabecera.Base4 = totalMoney.Desglose(3).ValorBase
            bill.Cabecera.Codigo_IVA4 = 0
            bill.Cabecera.IVA4 = totalMoney.Desglose(3).Iva
            bill.Cabecera.Importe_IVA4 = totalMoney.Desglose(3).ValorIva
        Else
            bill.Cabecera.Base4 = 0
            bill.Cabecera.Codigo_IVA4 = 0
            bill.Cabecera.IVA4 = 0
            bill.Cabecera.Importe_IVA4 = 0
        End If
        If totalMoney.NumeroIvas >= 5 Then
            bill.Cabecera.Base5 = totalMoney.Desglose(4).ValorBase
            bill.Cabecera.Codigo_IVA5 = 0
            bill.Cabecera.IVA5 = totalMoney.Desglose(4).Iva
            bill.Cabecera.Importe_IVA5 = totalMoney.Desglose(4).ValorIva
        Else
            bill.Cabecera.Base5 = 0
            bill.Cabecera.Codigo_IVA5 = 0
            bill.Cabecera.IVA5 = 0
            bill.Cabecera.Importe_IVA5 = 0
        End If
        ' Total_Comanda comes from the VAT-aware accumulator, not from Total_Lineas plus surcharge
        ' minus discount. The two can differ by per-rate rounding.
        bill.Cabecera.Total_Comanda = CapaUtil.zDecimales.FPrecioParaTotal(totalMoney.ValorConIva())

        ' Propina:
        bill.Cabecera.Propina = CapaUtil.zDecimales.FPrecioParaTotal(bill.Cabecera.Propina)
        bill.Cabecera.Total_Con_Propina = CapaUtil.zDecimales.FPrecioParaTotal(bill.Cabecera.Total_Comanda + bill.Cabecera.Propina)

        ' The percentage appears in a label only when the amount is strictly positive, so a zero
        ' or negative amount shows the plain caption. GridOriginal writes to ItemNameLabel,
        ' QuantityLabel and ValueFormatter4, 1, 3 and 2. The other grid writes to PaymentLabel,
        ' NotesLabel and ValueFormatter8, 7, 6 and 5.
        If grid Is GridOriginal Then
            If bill.Cabecera.Recargo_Total > 0 Then
                ItemNameLabel.Text = String.Format(Traducs.Traducs.Traduc(4922) & " {0}%", bill.Cabecera.Recargo_Pct)
            Else
                ItemNameLabel.Text = Traducs.Traducs.Traduc(1554)
            End If
            ValueFormatter4.Value = bill.Cabecera.Recargo_Total

            If bill.Cabecera.Dto_Total > 0 Then
                QuantityLabel.Text = String.Format(Traducs.Traducs.Traduc(4921) & " {0}%", bill.Cabecera.Dto_Pct)
            Else
                QuantityLabel.Text = Traducs.Traducs.Traduc(1552)
            End If
            ValueFormatter1.Value = bill.Cabecera.Dto_Total
            ValueFormatter3.Value = bill.Cabecera.Propina

            ValueFormatter2.Value = bill.Cabecera.Total_Con_Propina
        Else
            ' The split bill mirrors the original side, using its own labels and formatters so the
            ' two panels stay independent.
            If bill.Cabecera.Recargo_Total > 0 Then
                PaymentLabel.Text = String.Format(Traducs.Traducs.Traduc(4922) & " {0}%", bill.Cabecera.Recargo_Pct)
            Else
                PaymentLabel.Text = Traducs.Traducs.Traduc(1554)
            End If
            ValueFormatter8.Value = bill.Cabecera.Recargo_Total

            If bill.Cabecera.Dto_Total > 0 Then
                NotesLabel.Text = String.Format(Traducs.Traducs.Traduc(4921) & " {0}%", bill.Cabecera.Dto_Pct)
            Else
                NotesLabel.Text = Traducs.Traducs.Traduc(1552)
            End If
            ValueFormatter7.Value = bill.Cabecera.Dto_Total
            ValueFormatter6.Value = bill.Cabecera.Propina

            ValueFormatter5.Value = bill.Cabecera.Total_Con_Propina
        End If
    End Sub

End Class
