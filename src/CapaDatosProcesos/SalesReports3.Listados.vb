' Builds the data for a shift cash-closing report of one terminal, date and shift. It reads the
' cash record, then gathers document totals and number ranges, payment-method sums and movement
' totals into one summary row. Three detail tables follow: the declared breakdown per slot, the
' recorded count per payment form, and the mismatch between the two. The mismatch step compares
' them by the same index from 1 to 99, so the breakdown and count loops must run first to fill the
' arrays it reads. The main table and the three subreports are then bound under fixed names.
Partial Public Class SalesReports3

    Partial Public Class CashCountReport : Inherits ParameterListing
        ''' <summary>
        ''' Each table is filled only by GenerarDatos and then bound to the listing.
        ''' </summary>
        Private TablaCierreTurno As New DsInformes.General1DataTable
        Private TablaDesgloseCaja As New DsInformes.FpDataTable
        Private TablaArqueo As New DsInformes.IvaDataTable
        Private TablaDescuadre As New DsInformes.DeparPlusDataTable

#Region "Listados"
        'Cierre de turno
        Protected Overrides Sub GenerarDatos()

            Dim Caja As New CashClosing(True, True, False, True)
            ' Slots are used by position in the AddGeneral1Row call. Slot 0 and the unlisted slots
            ' stay zero.
            Dim prmRst(20) As Decimal
            Dim ImpDes As Decimal = 0
            Dim prmRstInt(8) As Integer
            Dim prmDepRedInt(4) As Decimal
            Dim fechaSel As Date = Parametro("FECHA")
            ' Quotes are stripped from the SQL-formatted parameter before the value is converted
            ' to a number.
            Dim TermSel As Decimal = ParametroSQL("TERMINAL").Replace("'", "")
            Dim TurnoSel As Integer = ParametroSQL("TURNO").Replace("'", "")
            Dim tipoTra() As CashClosing.CashConcept
            Dim imp As Decimal

            ' If Leer finds no cash record for the terminal and date, no table is bound at all.
            If Caja.Leer(TermSel, fechaSel) Then
                'TRANSACCIONES
                prmRst(1) = DocumentoVenta.ImportePorTipo(1, fechaSel, TermSel, TurnoSel)
                ' Document types 1, 6, 2 and 5 each give an amount plus a first and last document
                ' number, stored as consecutive pairs in prmRstInt.
                prmRstInt(1) = Convert.ToInt32(DocumentoVenta.NumeroInicial(1, fechaSel, TermSel, TurnoSel))
                prmRstInt(2) = Convert.ToInt32(DocumentoVenta.NumeroFinal(1, fechaSel, TermSel, TurnoSel))
                prmRst(4) = DocumentoVenta.ImportePorTipo(6, fechaSel, TermSel, TurnoSel)
                prmRstInt(3) = Convert.ToInt32(DocumentoVenta.NumeroInicial(6, fechaSel, TermSel, TurnoSel))
                prmRstInt(4) = Convert.ToInt32(DocumentoVenta.NumeroFinal(6, fechaSel, TermSel, TurnoSel))
                prmRst(7) = DocumentoVenta.ImportePorTipo(2, fechaSel, TermSel, TurnoSel)
                prmRstInt(5) = Convert.ToInt32(DocumentoVenta.NumeroInicial(2, fechaSel, TermSel, TurnoSel))
                prmRstInt(6) = Convert.ToInt32(DocumentoVenta.NumeroFinal(2, fechaSel, TermSel, TurnoSel))
                prmRst(19) = DocumentoVenta.ImportePorTipo(5, fechaSel, TermSel, TurnoSel)
                prmRstInt(7) = Convert.ToInt32(DocumentoVenta.NumeroInicial(5, fechaSel, TermSel, TurnoSel))
                prmRstInt(8) = Convert.ToInt32(DocumentoVenta.NumeroFinal(5, fechaSel, TermSel, TurnoSel))

                ' In detailed mode every concept gets its own slot, and slot 12 holds PRE.
                ' Otherwise slot 12 holds Vale, slots 13 and 20 stay zero, and slot 11 is filled
                ' only when card counting is enabled.
                If AppConfiguration.ArqueoDetallado() Then
                    ' The sum for the listed concepts is written into the last argument, here a
                    ' slot of prmRst.
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.EFC, CashClosing.CashConcept.EFD}, True, 0, prmRst(10))
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.TEF}, True, 0, prmRst(11))
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.DEU}, True, 0, prmRst(18))
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.PRE}, True, 0, prmRst(12))
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.CHE}, True, 0, prmRst(13))
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.DEP}, True, 0, prmRst(20))
                Else
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.EFC, CashClosing.CashConcept.EFD}, True, 0, prmRst(10))
                    If AppConfiguration.ArqueoConTarjeta() Then
                        Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.TEF}, True, 0, prmRst(11))
                    End If
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.Vale}, True, 0, prmRst(12))
                    Caja.SumarFormasPago(TurnoSel, {CashClosing.CashConcept.DEU}, True, 0, prmRst(18))
                End If
                tipoTra = {CashClosing.CashConcept.EFC, CashClosing.CashConcept.TEF, CashClosing.CashConcept.CHE, CashClosing.CashConcept.DEU, CashClosing.CashConcept.EFD, CashClosing.CashConcept.PRE, CashClosing.CashConcept.DEP}
                ' Sums the seven concepts again, this time with the flag False, into slot 14.
                Caja.SumarFormasPago(TurnoSel, tipoTra, False, 0, prmRst(14))

                ' Slot 15 combines the full movement range with code 1 and three extra ranges. imp
                ' is cleared after each addition so that one range's amount is not carried into
                ' the next.
                Caja.SumarRangoFormasPago(TurnoSel, CashClosing.CashConcept.PrimerMovimiento, CashClosing.CashConcept.UltimoMovimiento, True, 1, prmRst(15))
                Caja.SumarRangoFormasPago(TurnoSel, CashClosing.CashConcept.IngDepeRedondeo1, CashClosing.CashConcept.IngDepeRedondeo2, True, 1, imp)
                prmRst(15) += imp
                imp = 0
                Caja.SumarRangoFormasPago(TurnoSel, CashClosing.CashConcept.ImpresoraTickets, CashClosing.CashConcept.ImpresoraTickets, True, 1, imp)
                prmRst(15) += imp
                imp = 0
                Caja.SumarRangoFormasPago(TurnoSel, CashClosing.CashConcept.CambioMoneda, CashClosing.CashConcept.CambioMoneda, True, 1, imp)
                prmRst(15) += imp
                imp = 0
                ' Slot 16 uses code 2 plus the rounding-withdrawal range, and its sign is then
                ' flipped, so a total of -50 is shown as 50.
                Caja.SumarRangoFormasPago(TurnoSel, CashClosing.CashConcept.PrimerMovimiento, CashClosing.CashConcept.UltimoMovimiento, True, 2, prmRst(16))
                Caja.SumarRangoFormasPago(TurnoSel, CashClosing.CashConcept.RetDepeRedondeo1, CashClosing.CashConcept.RetDepeRedondeo2, True, 2, imp)
                prmRst(16) += imp
                prmRst(16) *= -1
                prmRst(17) = ParametroDec("DEPOSITO")
                ' Four values for the rounding lines. The first is negated, like slot 16.
                Caja.LeerLineaDepeRedon(TurnoSel, CashClosing.CashConcept.DepRed1, True, 3, prmDepRedInt(1))
                prmDepRedInt(1) *= -1
                Caja.LeerLineaDepeRedon(TurnoSel, CashClosing.CashConcept.DepRedMixto, True, 1, prmDepRedInt(2))
                Caja.LeerLineaDepeRedon(TurnoSel, CashClosing.CashConcept.DepRedMixto, True, 2, prmDepRedInt(3))
                Caja.LeerLineaDepeRedon(TurnoSel, CashClosing.CashConcept.DepRed2, True, 3, prmDepRedInt(4))

                ' The argument order fixes which column each slot lands in. The empty strings fill
                ' unused text columns.
                TablaCierreTurno.AddGeneral1Row(1, CapaUtil.zSQL.FechaMinima, prmRst(1), prmRst(4), prmRst(7), prmRst(10), prmRst(11), prmRst(12), prmRst(13), prmRst(14), prmRst(15), prmRst(16), prmRstInt(1), prmRstInt(2), prmRstInt(3), prmRstInt(4), prmRstInt(5), prmRstInt(6), prmRst(17), prmRstInt(7), prmRstInt(8), prmRst(19), prmRst(18), "", "", "", "", "", "", "", "", "", prmRst(20), prmDepRedInt(1), prmDepRedInt(2), prmDepRedInt(3), prmDepRedInt(4))

                'Desglose de caja
                Dim vTipoDesglose() As Decimal = Nothing
                Dim vDescrDesglose() As String = Nothing
                Dim vImpDesglose() As Decimal = Nothing
                Dim IntDes As Integer = 0
                ' The three arrays are read by index from 1 to 99, and only entries whose type is
                ' above zero count.
                Caja.LeerDesgloseCaja(TurnoSel, vTipoDesglose, vDescrDesglose, vImpDesglose)
                ImpDes = 0
                Dim HayDeposito As Boolean = False
                For IntDes = 1 To 99
                    If vTipoDesglose(IntDes) > 0 Then
                        ' A type-1 entry receives the deposit amount. For example, 100 declared
                        ' plus a 30 deposit gives 130.
                        If vTipoDesglose(IntDes) = 1 Then
                            HayDeposito = True
                            vImpDesglose(IntDes) += prmRst(17)
                        End If
                        ImpDes += vImpDesglose(IntDes)
                        TablaDesgloseCaja.AddFpRow(IntDes, CapaUtil.zSQL.FechaMinima, vImpDesglose(IntDes), Nothing, Nothing, 0, 0, 0, vDescrDesglose(IntDes), "", "", Nothing)
                    End If
                Next
                ' When no type-1 entry exists, slot 1 is created with the deposit alone, so the
                ' mismatch loop below still compares it.
                If Not HayDeposito Then
                    vTipoDesglose(1) = 1
                    vDescrDesglose(1) = Traducs.Traducs.Traduc(6762)
                    vImpDesglose(1) = prmRst(17)
                    ImpDes += vImpDesglose(1)
                    TablaDesgloseCaja.AddFpRow(IntDes, CapaUtil.zSQL.FechaMinima, vImpDesglose(1), Nothing, Nothing, 0, 0, 0, vDescrDesglose(1), "", "", Nothing)
                End If

                'Arqueo de caja
                Dim vTipo(99) As Decimal
                Dim vDescr(99) As String
                Dim vOrden(99) As Decimal
                Dim indice As Integer = 0
                ' Count lines are taken in Linea order and kept only for this shift and a non-zero
                ' payment form. The payment-form code is used as the array index, so a form seen
                ' twice keeps its last amount in vOrden while both rows go into TablaArqueo.
                For Each drAR As CapaDatos.DsCaja.Caja_LineasArqueoRow In Caja.Lin(4).Select("", "Linea")
                    If drAR.Turno = TurnoSel AndAlso drAR.FormaPago <> 0 Then
                        vTipo(drAR.FormaPago) = drAR.FormaPago
                        vOrden(drAR.FormaPago) = drAR.Importe
                        Dim DescFpago As String = PaymentFormNames.FindPaymentMethod(drAR.FormaPago)
                        vDescr(drAR.FormaPago) = DescFpago
                        indice = indice + 1
                        ' indice numbers the count rows consecutively from 1.
                        TablaArqueo.AddIvaRow(indice, CapaUtil.zSQL.FechaMinima, drAR.Importe, Nothing, Nothing, drAR.FormaPago, 0, 0, DescFpago, "", "", Nothing)
                    End If
                Next

                'Descuadre
                Dim Tipodes As Boolean = False
                Dim IndicadesDescr As String = ""

                ' Every index present in either the breakdown or the count gets one mismatch row.
                ' ImpDes is reused here, overwriting the breakdown total.
                For IntDes = 1 To 99
                    Tipodes = False
                    If vTipoDesglose(IntDes) > 0 Or vTipo(IntDes) > 0 Then
                        Tipodes = True

                    End If

                    If Tipodes = True Then
                        ' The breakdown description wins when both sides have the index.
                        If vTipoDesglose(IntDes) > 0 Then
                            IndicadesDescr = vDescrDesglose(IntDes)
                        Else
                            IndicadesDescr = vDescr(IntDes)
                        End If

                        ' The mismatch is the count minus the breakdown. For example, a count of
                        ' 500 and a breakdown of 480 give 20. An index found only in the count
                        ' gives its full amount, and one found only in the breakdown gives a
                        ' negative amount.
                        ImpDes = vOrden(IntDes) - vImpDesglose(IntDes)
                        TablaDescuadre.AddDeparPlusRow(IntDes, CapaUtil.zSQL.FechaMinima, ImpDes, Nothing, Nothing, 0, 0, 0, IndicadesDescr, "", "", Nothing)


                    End If
                Next

                ' The numbering is assigned only when the flag is set and the returned number is
                ' above zero.
                If CBool(ParametroSQL("HayQueNumerarDos")) Then
                    Dim pSigNumeracion As Decimal = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ArqueoCaja, ParametroDec("TERMINAL"), ParametroDate("FECHA"), ParametroDec("TURNO"))
                    If pSigNumeracion > 0 Then
                        AsignarParametro("Numeracion", pSigNumeracion, True)
                        AsignarParametro("DescNumeracion", Traducs.Traducs.Traduc(10797))
                    End If
                End If
                ' The main table and the three subreports are bound under these names.
                EnlazarListado(TablaCierreTurno)
                EnlazarSublistado("DesgloseCaja", TablaDesgloseCaja)
                EnlazarSublistado("Arqueo", TablaArqueo)
                EnlazarSublistado("Descuadre", TablaDescuadre)

            End If

        End Sub
#End Region


    End Class


End Class
