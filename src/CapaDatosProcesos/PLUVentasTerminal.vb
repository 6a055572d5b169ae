' Builds a per-terminal cash summary of sales documents. Document headers that match the report
' parameters are loaded in terminal order, and each header's Serie is replaced by the list of its
' payment-method codes. A single pass over the headers then adds up VAT bases and amounts by rate.
' Each time the terminal changes, it writes those totals and that terminal's payment-method totals
' into two summary tables, and the last terminal is written after the loop. The headers become the
' main listing, and the two summaries plus the terminal table are bound as sublistings.
Partial Public Class SalesReports

Public Class DocumentSummaryReport
	Inherits ParameterListing

	''' <summary>
	''' Relies on the inherited ParametroInt, ParametroSql, Ta, EnlazarListado and EnlazarSublistado
	''' members to read parameters, load data and bind results.
	''' </summary>
	Protected Overrides Sub GenerarDatos()

		Dim DtDocCabe1 As New DsInformesPuente.DtDocCabe1DataTable
		Dim CsResumenFp As New CapaDatosProcesos.DsInformes.FpDataTable
		Dim CsResumenIva As New CapaDatosProcesos.DsInformes.IvaDataTable
        Dim DrTarjetasColectivas As New DsInformesPuente.DtFormasPagoNuevoDataTable

        Dim DrClientes As DsInformesPuente.DtDocCabe1Row
		Dim DrFP As DsInformesPuente.DtFormasPagoNuevoRow

        Dim CsFormasDePago As New CapaDatos.DsFormasDePago.FormasDePagoDataTable

        Dim CsTerminales As New CapaDatos.DsTerminales.TerminalesDataTable

        Dim Tipo As Integer = ParametroInt("TipoDoc")

        ' Maps the TipoDoc parameter to the stored document type: 1 stays 1, 2 becomes 6, and any
        ' other value becomes 0.
        If Tipo < 1 OrElse Tipo > 2 Then Tipo = 0 Else If Tipo = 2 Then Tipo = 6

        Dim P_Select As String = ""

        ' A Turno value of 'T' selects every shift, so the shift condition is left out; any other
        ' value adds an exact Turno match.
        If ParametroSql("Turno") = "'T'" Then

            P_Select = "Tipo = " & Tipo & " AND Terminal >= " & ParametroSql("TerminalInicial") & " AND Terminal <= " & ParametroSql("TerminalFinal") & " AND Fecha >= " & ParametroSql("FechaInicial") & " AND Fecha <= " & ParametroSql("FechaFinal")
        Else
            P_Select = "Tipo = " & Tipo & " AND Terminal >= " & ParametroSql("TerminalInicial") & " AND Terminal <= " & ParametroSql("TerminalFinal") & " AND Fecha >= " & ParametroSql("FechaInicial") & " AND Fecha <= " & ParametroSql("FechaFinal") & " AND Turno = " & ParametroSql("Turno")
        End If


        ' Ordering by Terminal first is required, because the summary loop below detects a new
        ' terminal only by comparing consecutive rows.
        Ta.FillMasivo(DtDocCabe1, "Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales,Hora_Cierre", "Documentos_Cabecera", P_Select, "Terminal,Fecha,Numero")
        Ta.FillMasivo(CsFormasDePago, "*", "FormasDePago")
        ' Payment rows are fetched with the same filter, so they cover the same documents; they
        ' are later matched per document by Serie and Numero and per terminal by Terminal.
        DrTarjetasColectivas = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(P_Select)


        ' VAT slots are filled contiguously from 0 in order of each rate's first appearance, while
        ' the payment arrays are indexed directly by payment code, so a code outside 0 to 99
        ' raises IndexOutOfRangeException.
        Dim IvaResumen(99) As Decimal
        Dim BaseResumen(99) As Decimal
        Dim ImporteResumen(99) As Decimal
        Dim CodigoFP(99) As Decimal
        Dim DescripcionFP(99) As String
        Dim NumeroFP(99) As Integer
        Dim BaseFP(99) As Decimal

        Dim Descripcion As String = ""
        Dim IvaTemp As Integer = 0

        Dim Terminal As Decimal

        ' Holds the previous row's terminal; 0 means no row has been seen yet, so the first row
        ' never triggers a flush.
        Terminal = 0

        Dim Fp As Boolean
        Dim SerieTarjeta As String
        Dim Condicion As String

        Dim DrFPAux() As DataRow

        For Each DrClientes In DtDocCabe1.Select()

            Fp = False
            SerieTarjeta = ""

            ' Looks up payments with the row's original Serie, before it is overwritten below.
            Condicion = String.Format("(Serie = {0}) AND (Numero = {1})", CapaUtil.zSQL.Cadena(DrClientes.Serie), DrClientes.Numero)
            DrFPAux = DrTarjetasColectivas.Select(Condicion)

            For x As Integer = 0 To DrFPAux.Length - 1

                DrFP = DrFPAux(x)

                ' Builds the code list with a leading dash; for example, payments with codes 1 and
                ' 3 give "-1-3".
                SerieTarjeta = SerieTarjeta & "-" & (DrFP.Forma_Pago.ToString)
                Fp = True

            Next


            ' A document with no payment rows gets an empty Serie.
            If Fp = False Then
                DrClientes.Serie = ""
            Else
                DrClientes.Serie = SerieTarjeta
            End If

        Next

        ' Commits the Serie edits so the table bound to the listing carries no pending changes.
        DtDocCabe1.AcceptChanges()

        For Each DrClientes In DtDocCabe1.Rows

            ' On a terminal change, writes the previous terminal's VAT slots and payment totals,
            ' then clears the arrays before this row is added.
            If Terminal <> 0 And DrClientes.Terminal <> Terminal Then

                For x As Integer = 0 To 99
                    If BaseResumen(x) <> 0 Then
                        CsResumenIva.AddIvaRow(x, CapaUtil.zSQL.FechaMinima, IvaResumen(x), BaseResumen(x), ImporteResumen(x), 0, 0, 0, NombreImpuesto, " ", " ", Terminal)
                    End If
                Next

                For x As Integer = 0 To 99
                    IvaResumen(x) = 0
                    BaseResumen(x) = 0
                    ImporteResumen(x) = 0
                Next

                ' Payment totals come from every payment row of the previous terminal, counted
                ' once per row and summed by Importe_Pago.
                DrFPAux = DrTarjetasColectivas.Select("Terminal = " & Terminal)

                For x As Integer = 0 To DrFPAux.Length - 1

                    DrFP = DrFPAux(x)

                    CodigoFP(Convert.ToInt32(DrFP.Forma_Pago)) = DrFP.Forma_Pago
                    Descripcion = ""
                    ' If several payment methods share the code, the last one's description is
                    ' kept; if none matches, the description stays empty.
                    For Each DrFormaPago As DataRow In CsFormasDePago.Select("Codigo = '" & DrFP.Forma_Pago & "'")
                        Descripcion = DirectCast(DrFormaPago, CapaDatos.DsFormasDePago.FormasDePagoRow).Descripcion
                    Next

                    DescripcionFP(Convert.ToInt32(DrFP.Forma_Pago)) = Descripcion
                    NumeroFP(Convert.ToInt32(DrFP.Forma_Pago)) += 1
                    BaseFP(Convert.ToInt32(DrFP.Forma_Pago)) += DrFP.Importe_Pago

                Next

                ' Only codes 1 to 99 produce rows, and CodigoFP(x) is nonzero only for codes seen
                ' for this terminal; index 0 is neither written out nor cleared.
                For x As Integer = 1 To 99

                    If CodigoFP(x) > 0 Then
                        CsResumenFp.AddFpRow(x, CapaUtil.zSQL.FechaMinima, CodigoFP(x), BaseFP(x), 0, NumeroFP(x), 0, 0, DescripcionFP(x), " ", " ", Terminal)
                    End If

                Next

                For x As Integer = 1 To 99
                    CodigoFP(x) = 0
                    DescripcionFP(x) = ""
                    NumeroFP(x) = 0
                    BaseFP(x) = 0
                Next

            End If

            If DrClientes.Base1 <> 0 Then

                ' Calculamos las diferentes bases imponibles por tipos contra documentos de caja
                ' para cuadrar las bases por IVAS con el listado de facturación ******************

                IvaTemp = 0
                ' Stops at a slot already holding this rate; otherwise it ends on the slot after
                ' the last one with a base. For example, with slot 0 at 21% and slot 1 at 10%, a
                ' 4% rate passes both, so IvaTemp becomes 2 and lands in empty slot 2, while 10%
                ' stops at slot 1.
                For x As Integer = 0 To 99

                    If IvaResumen(x) = DrClientes.IVA1 Then
                        IvaTemp = x
                        Exit For
                    End If

                    If BaseResumen(x) <> 0 Then
                        IvaTemp = x + 1
                    End If


                Next

                IvaResumen(IvaTemp) = DrClientes.IVA1
                BaseResumen(IvaTemp) += DrClientes.Base1
                ImporteResumen(IvaTemp) += DrClientes.Importe_IVA1
            End If


            ' Same slot search for the second rate; the five blocks differ only in which Base, IVA
            ' and Importe_IVA columns they read.
            If DrClientes.Base2 <> 0 Then

                ' Calculamos las diferentes bases imponibles por tipos contra documentos de caja
                ' para cuadrar las bases por IVAS con el listado de facturación *********************
                IvaTemp = 0

                For x As Integer = 0 To 99
                    If IvaResumen(x) = DrClientes.IVA2 Then
                        IvaTemp = x
                        Exit For
                    End If

                    If BaseResumen(x) <> 0 Then
                        IvaTemp = x + 1
                    End If

                Next

                IvaResumen(IvaTemp) = DrClientes.IVA2
                BaseResumen(IvaTemp) += DrClientes.Base2
                ImporteResumen(IvaTemp) += DrClientes.Importe_IVA2
            End If


            If DrClientes.Base3 <> 0 Then

                ' Calculamos las diferentes bases imponibles por tipos contra documentos de caja
                ' para cuadrar las bases por IVAS con el listado de facturación ******************
                IvaTemp = 0

                For x As Integer = 0 To 99

                    If IvaResumen(x) = DrClientes.IVA3 Then
                        IvaTemp = x
                        Exit For
                    End If

                    If BaseResumen(x) <> 0 Then
                        IvaTemp = x + 1
                    End If

                Next

                IvaResumen(IvaTemp) = DrClientes.IVA3
                BaseResumen(IvaTemp) += DrClientes.Base3
                ImporteResumen(IvaTemp) += DrClientes.Importe_IVA3
            End If



            If DrClientes.Base4 <> 0 Then
                ' Calculamos las diferentes bases imponibles por tipos contra documentos de caja
                ' para cuadrar las bases por IVAS con el listado de facturación ******************
                IvaTemp = 0

                For x As Integer = 0 To 99

                    If IvaResumen(x) = DrClientes.IVA4 Then
                        IvaTemp = x
                        Exit For
                    End If

                    If BaseResumen(x) <> 0 Then
                        IvaTemp = x + 1
                    End If

                Next

                IvaResumen(IvaTemp) = DrClientes.IVA4
                BaseResumen(IvaTemp) += DrClientes.Base4
                ImporteResumen(IvaTemp) += DrClientes.Importe_IVA4
            End If

            If DrClientes.Base5 <> 0 Then

                ' Calculamos las diferentes bases imponibles por tipos contra documentos de caja
                ' para cuadrar las bases por IVAS con el listado de facturación ******************
                IvaTemp = 0

                For x As Integer = 0 To 99

                    If IvaResumen(x) = DrClientes.IVA5 Then
                        IvaTemp = x
                        Exit For
                    End If

                    If BaseResumen(x) <> 0 Then
                        IvaTemp = x + 1
                    End If

                Next

                IvaResumen(IvaTemp) = DrClientes.IVA5
                BaseResumen(IvaTemp) += DrClientes.Base5
                ImporteResumen(IvaTemp) += DrClientes.Importe_IVA5
            End If

            ' Updated after the accumulation so the comparison at the top of the next row still
            ' sees the previous terminal.
            Terminal = DrClientes.Terminal

        Next
        'Grabamos los ivas del ultimo Terminal
        For x As Integer = 0 To 99
            ' The loop ends with no terminal change for the last terminal, so its VAT totals are
            ' written here.
            If BaseResumen(x) <> 0 Then
                CsResumenIva.AddIvaRow(x, CapaUtil.zSQL.FechaMinima, IvaResumen(x), BaseResumen(x), ImporteResumen(x), 0, 0, 0, NombreImpuesto, " ", " ", Terminal)
            End If
        Next


        'Grabamos las Formas de pago del ultimo Terminal
        DrFPAux = DrTarjetasColectivas.Select("Terminal = " & Terminal)

        ' Same aggregation as in the flush above; the arrays were cleared at the last terminal
        ' change, so they hold only this terminal's payments.
        For x As Integer = 0 To DrFPAux.Length - 1

            DrFP = DrFPAux(x)

            CodigoFP(Convert.ToInt32(DrFP.Forma_Pago)) = DrFP.Forma_Pago
            Descripcion = ""
            For Each DrFormaPago As DataRow In CsFormasDePago.Select("Codigo = '" & DrFP.Forma_Pago & "'")
                Descripcion = DirectCast(DrFormaPago, CapaDatos.DsFormasDePago.FormasDePagoRow).Descripcion
            Next

            DescripcionFP(Convert.ToInt32(DrFP.Forma_Pago)) = Descripcion

            NumeroFP(Convert.ToInt32(DrFP.Forma_Pago)) += 1
            BaseFP(Convert.ToInt32(DrFP.Forma_Pago)) += DrFP.Importe_Pago

        Next

        For x As Integer = 1 To 99
            If CodigoFP(x) > 0 Then
                CsResumenFp.AddFpRow(x, CapaUtil.zSQL.FechaMinima, CodigoFP(x), BaseFP(x), 0, NumeroFP(x), 0, 0, DescripcionFP(x), " ", " ", Terminal)
            End If
        Next

        'Rellenamos tabla de terminales
        Ta.FillMasivo(CsTerminales, "*", "Terminales")

        ' The headers, with their rewritten Serie, form the main listing, and each summary table
        ' is bound under its own sublisting name.
        EnlazarListado(DtDocCabe1)
        EnlazarSublistado("ResumenIva", CsResumenIva)
        EnlazarSublistado("ResumenFp", CsResumenFp)
        EnlazarSublistado("sTerminal", CsTerminales)

    End Sub

End Class

End Class
