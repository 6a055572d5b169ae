' Recalculates and displays the totals of one order grid, either the main grid bound to
' _workingOrder or one of six split grids bound to entries of _sourceOrders. It picks the order
' header and four total labels that belong to the grid, sums the line totals, applies the
' surcharge and then the discount, and builds a VAT breakdown through a zClsDinero accumulator.
' The results are written back into the order's Cabecera and then copied to the labels, so the
' header fields are both the input and the output of each recalculation.
Imports CapaDatos
Imports System.Net.Sockets
Imports CapaUtil
Imports System.Windows.Forms.PictureBox
Imports CapaDatosProcesos
Imports CapaRecursos
Imports CapaDatos_Gestion

Partial Public Class OrderEntryForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid instance passed in decides which order and which labels are used. Any grid that is
    ''' not one of the seven recognised grids, or whose split order does not exist, leaves both the
    ''' order and the labels untouched.
    ''' </summary>
    Private Sub RecalculateGridTotals(ByVal p As TellaNoGrid)
        Dim sumaLineas As Decimal = 0
        Dim fila As Order2

        Dim lblRecargo As CapaUtil.TellaNoLabelFormat
        Dim lblDto As CapaUtil.TellaNoLabelFormat
        Dim lblPropina As CapaUtil.TellaNoLabelFormat
        Dim lblTotal As CapaUtil.TellaNoLabelFormat
        If p Is SourceGrid Then
            fila = _workingOrder
            lblRecargo = SectionFormat13
            lblDto = SectionFormat10
            lblPropina = SectionFormat07
            lblTotal = SectionFormat04
        Else
            ' A split grid is used only if _sourceOrders reaches its index; otherwise nothing is
            ' recalculated or shown.
            If _sourceOrders Is Nothing Then Exit Sub
            ' Split grid N reads _sourceOrders(N-1). The GetUpperBound check makes sure that index
            ' exists, so with two split orders only TargetGrid1 and TargetGrid2 are recalculated.
            If p Is TargetGrid1 AndAlso _sourceOrders.GetUpperBound(0) >= 0 Then
                fila = _sourceOrders(0)
                lblRecargo = SectionFormat29
                lblDto = SectionFormat26
                lblPropina = SectionFormat23
                lblTotal = SectionFormat20
            ElseIf p Is TargetGrid2 AndAlso _sourceOrders.GetUpperBound(0) >= 1 Then
                fila = _sourceOrders(1)
                lblRecargo = SectionFormat61
                lblDto = SectionFormat58
                lblPropina = SectionFormat55
                lblTotal = SectionFormat52
            ElseIf p Is TargetGrid3 AndAlso _sourceOrders.GetUpperBound(0) >= 2 Then
                fila = _sourceOrders(2)
                lblRecargo = SectionFormat91
                lblDto = SectionFormat88
                lblPropina = SectionFormat85
                lblTotal = SectionFormat82
            ElseIf p Is TargetGrid4 AndAlso _sourceOrders.GetUpperBound(0) >= 3 Then
                fila = _sourceOrders(3)
                lblRecargo = SectionFormat76
                lblDto = SectionFormat73
                lblPropina = SectionFormat70
                lblTotal = SectionFormat67
            ElseIf p Is TargetGrid5 AndAlso _sourceOrders.GetUpperBound(0) >= 4 Then
                fila = _sourceOrders(4)
                lblRecargo = LabelFormat8
                lblDto = LabelFormat7
                lblPropina = LabelFormat6
                lblTotal = LabelFormat5
            ElseIf p Is TargetGrid6 AndAlso _sourceOrders.GetUpperBound(0) >= 5 Then
                fila = _sourceOrders(5)
                lblRecargo = LabelFormat4
                lblDto = LabelFormat3
                lblPropina = LabelFormat2
                lblTotal = LabelFormat1
            Else
                Exit Sub
            End If
        End If

        ' With no filtered-in rows, nothing in the header is recalculated. Only the total label
        ' changes, built from the stored surcharge, discount and tip; for example 2 - 5 + 1 shows
        ' -2.
        If p.Rows.FilteredInRowCount = 0 Then
            lblTotal.Value = CapaUtil.zDecimales.FPrecioParaTotal(fila.Cabecera.Recargo_Total - fila.Cabecera.Dto_Total + fila.Cabecera.Propina)
        Else
            Dim Dinero As New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.CalculoPreciso)
            Dim dineroLinea As New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.CalculoPreciso)

            'CALCULO LA BASE DISPONIBLE PARA EL RECARGO Y EL DTO.
            Dim valorRecargo As Decimal
            ' The surcharge input is captured before the header is overwritten further down.
            ' Recargo_De_Pct decides whether the stored percentage or the stored amount is the
            ' source value, and the other field is derived from it.
            If fila.Cabecera.Recargo_De_Pct = True Then valorRecargo = fila.Cabecera.Recargo_Pct Else valorRecargo = fila.Cabecera.Recargo_Total
            Dim valorDto As Decimal
            If fila.Cabecera.Dto_De_Pct = True Then valorDto = fila.Cabecera.Dto_Pct Else valorDto = fila.Cabecera.Dto_Total


            'TOTAL LINEAS
            With p.Rows.GetEnumerator()
                ' Each row's line total feeds two sums: the plain decimal sumaLineas, used as the
                ' surcharge base, and the Dinero accumulator, which also tracks VAT code, rate and
                ' the header's VAT-included flag.
                Do While .MoveNext
                    Dim filaGrid As Infragistics.Win.UltraWinGrid.UltraGridRow
                    filaGrid = .Current

                    Dim _valor As Decimal = CDec(filaGrid.Cells("Total_Linea_Falso").Value)
                    Dim _iva As Decimal = CDec(filaGrid.Cells("IVA").Value)
                    Dim _codigo_iva As Decimal = CDec(filaGrid.Cells("Codigo_IVA").Value)
                    ' A single dineroLinea instance is reused for every row. Asignar reloads it
                    ' before it is added to Dinero.
                    dineroLinea.Asignar(_valor, _codigo_iva, _iva, fila.Cabecera.IVA_Incluido, 0)
                    Dinero += dineroLinea

                    sumaLineas += _valor
                Loop
            End With
            fila.Cabecera.Total_Lineas = CapaUtil.zDecimales.FPrecioParaTotal(sumaLineas)

            'TOTAL RECARGO
            Dim Total_Comanda As Decimal = 0
            Dim pctRecargo As Decimal = 0
            Dim importeRecargo As Decimal = 0
            ' The surcharge base is the stored lines total, not the raw sumaLineas.
            Total_Comanda = fila.Cabecera.Total_Lineas
            If valorRecargo <> 0 Then
                If fila.Cabecera.Recargo_De_Pct = True Then
                    pctRecargo = CapaUtil.zDecimales.FPorcentaje(valorRecargo)
                    ' In percentage mode, a 10% surcharge on a base of 50 gives an amount of 5,
                    ' and Dinero is scaled by (100 + 10) / 100 = 1.1 so that its per-rate amounts
                    ' grow by the same proportion.
                    importeRecargo = Math.Sign(pctRecargo) * CapaUtil.zDecimales.FPrecioParaTotal(Total_Comanda * pctRecargo / 100)
                    Dinero.MultiplicarDinero((100 + Math.Sign(pctRecargo) * pctRecargo) / 100)
                Else
                    importeRecargo = CapaUtil.zDecimales.FPrecioParaTotal(valorRecargo)
                    If Total_Comanda <> 0 Then
                        pctRecargo = Math.Sign(importeRecargo) * CapaUtil.zDecimales.FPorcentaje(importeRecargo * 100 / Total_Comanda)
                    Else
                        pctRecargo = Math.Sign(importeRecargo) * 100
                    End If
                    ' A fixed surcharge is added to Dinero as an amount rather than as a scale
                    ' factor.
                    Dinero.SumarDinero(importeRecargo)
                End If
            End If
            ' These fields are written even when valorRecargo is 0, which resets the percentage
            ' and amount to 0.
            fila.Cabecera.Recargo_Pct = CapaUtil.zDecimales.FPorcentaje(pctRecargo)
            fila.Cabecera.Recargo_Base = CapaUtil.zDecimales.FPrecioParaTotal(Total_Comanda)
            fila.Cabecera.Recargo_Total = CapaUtil.zDecimales.FPrecioParaTotal(importeRecargo)
            fila.Cabecera.Recargo_De_Pct = fila.Cabecera.Recargo_De_Pct

            'TOTAL DTO
            Dim DTO_COMANDA As Decimal = 0
            Dim pctDto As Decimal = 0
            Dim importeDto As Decimal = 0
            DTO_COMANDA = fila.Cabecera.Total_Lineas + fila.Cabecera.Recargo_Total
            If valorDto <> 0 Then
                If fila.Cabecera.Dto_De_Pct = True Then
                    pctDto = CapaUtil.zDecimales.FPorcentaje(valorDto)
                    importeDto = Math.Sign(pctDto) * CapaUtil.zDecimales.FPrecioParaTotal(DTO_COMANDA * pctDto / 100)
                    ' In both modes the discount is subtracted from Dinero as an amount.
                    Dinero.RestarDinero(importeDto)
                Else
                    importeDto = CapaUtil.zDecimales.FPrecioParaTotal(valorDto)
                    If DTO_COMANDA <> 0 Then
                        ' A zero discount base takes the ±100 branch below instead of dividing.
                        pctDto = Math.Sign(importeDto) * CapaUtil.zDecimales.FPorcentaje(importeDto * 100 / DTO_COMANDA)
                    Else
                        pctDto = Math.Sign(importeDto) * 100
                    End If
                    Dinero.RestarDinero(importeDto)

                End If
            End If
            fila.Cabecera.Dto_Pct = CapaUtil.zDecimales.FPorcentaje(pctDto)
            fila.Cabecera.Dto_Base = CapaUtil.zDecimales.FPrecioParaTotal(DTO_COMANDA)
            fila.Cabecera.Dto_Total = CapaUtil.zDecimales.FPrecioParaTotal(importeDto)
            fila.Cabecera.Dto_De_Pct = fila.Cabecera.Dto_De_Pct

            ' The rates are sorted before the slots are filled, so slot 1 to slot 5 follow the
            ' order produced by OrdenarPorIva.
            If Dinero.NumeroIvas > 0 Then Dinero.OrdenarPorIva()

            ' Only five rate slots exist, and any further rates are not stored. Slots beyond
            ' NumeroIvas are cleared to zero.
            If Dinero.NumeroIvas >= 1 Then
                fila.Cabecera.Base1 = Dinero.Desglose(0).ValorBase
                ' The Codigo_IVA slots are always set to 0; only the rate, base and VAT amount are
                ' taken from the breakdown.
                fila.Cabecera.Codigo_IVA1 = 0
                fila.Cabecera.IVA1 = Dinero.Desglose(0).Iva
                fila.Cabecera.Importe_IVA1 = Dinero.Desglose(0).ValorIva
            Else
                fila.Cabecera.Base1 = 0
                fila.Cabecera.Codigo_IVA1 = 0
                fila.Cabecera.IVA1 = 0
                fila.Cabecera.Importe_IVA1 = 0
            End If
            If Dinero.NumeroIvas >= 2 Then
                fila.Cabecera.Base2 = Dinero.Desglose(1).ValorBase
                fila.Cabecera.Codigo_IVA2 = 0
                fila.Cabecera.IVA2 = Dinero.Desglose(1).Iva
                fila.Cabecera.Importe_IVA2 = Dinero.Desglose(1).ValorIva
            Else
                fila.Cabecera.Base2 = 0
                fila.Cabecera.Codigo_IVA2 = 0
                fila.Cabecera.IVA2 = 0
                fila.Cabecera.Importe_IVA2 = 0
            End If
            If Dinero.NumeroIvas >= 3 Then
                fila.Cabecera.Base3 = Dinero.Desglose(2).ValorBase
                fila.Cabecera.Codigo_IVA3 = 0
                fila.Cabecera.IVA3 = Dinero.Desglose(2).Iva
                fila.Cabecera.Importe_IVA3 = Dinero.Desglose(2).ValorIva
            Else
                fila.Cabecera.Base3 = 0
                fila.Cabecera.Codigo_IVA3 = 0
                fila.Cabecera.IVA3 = 0
                fila.Cabecera.Importe_IVA3 = 0
            End If
            If Dinero.NumeroIvas >= 4 Then
                fila.Cabecera.Base4 = Dinero.Desglose(3).ValorBase
                fila.Cabecera.Codigo_IVA4 = 0
                fila.Cabecera.IVA4 = Dinero.Desglose(3).Iva
                fila.Cabecera.Importe_IVA4 = Dinero.Desglose(3).ValorIva
            Else
                fila.Cabecera.Base4 = 0
                fila.Cabecera.Codigo_IVA4 = 0
                fila.Cabecera.IVA4 = 0
                fila.Cabecera.Importe_IVA4 = 0
            End If
            If Dinero.NumeroIvas >= 5 Then
                fila.Cabecera.Base5 = Dinero.Desglose(4).ValorBase
                fila.Cabecera.Codigo_IVA5 = 0
                fila.Cabecera.IVA5 = Dinero.Desglose(4).Iva
                fila.Cabecera.Importe_IVA5 = Dinero.Desglose(4).ValorIva
            Else
                fila.Cabecera.Base5 = 0
                fila.Cabecera.Codigo_IVA5 = 0
                fila.Cabecera.IVA5 = 0
                fila.Cabecera.Importe_IVA5 = 0
            End If

            ' The order total comes from Dinero's VAT-inclusive value rather than from lines +
            ' surcharge - discount, so it reflects how each line's VAT was treated.
            fila.Cabecera.Total_Comanda = CapaUtil.zDecimales.FPrecioParaTotal(Dinero.ValorConIva)
            ' The tip is never derived from the lines. It is only passed through FPrecioParaTotal
            ' and added to the total.
            fila.Cabecera.Propina = CapaUtil.zDecimales.FPrecioParaTotal(fila.Cabecera.Propina)
            fila.Cabecera.Total_Con_Propina = CapaUtil.zDecimales.FPrecioParaTotal(fila.Cabecera.Total_Comanda + fila.Cabecera.Propina)

            'MOSTRAR TOTALES
            lblRecargo.Value = fila.Cabecera.Recargo_Total
            ' The labels read back the header fields just written, so they show the same processed
            ' values that were stored.
            lblDto.Value = fila.Cabecera.Dto_Total
            lblPropina.Value = fila.Cabecera.Propina
            lblTotal.Value = fila.Cabecera.Total_Con_Propina
        End If
    End Sub
End Class
