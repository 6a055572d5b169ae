' Exports the purchase invoices and the invoice payments of the series in SeriesEditor, over a
' date range, as accounting text. Journal lines build up in PARASYSTEM and account records in
' NOMBREFICHEROPAGO, and both buffers are written as UTF-8 bytes to BWFACTURAS and BWPAGOS and
' then emptied after every invoice or payment. NFAC picks the output. When it is True,
' PASOFACTURAS adds the long fixed-width lines of EscXOpcionParaPGC6 and EscribirDatPGC7, and
' PASOPAGOS adds the EntryLine and EntrySummary records. When it is False, the short
' EscribirDatPGC4 and EscribirDatPGC5 lines are written, with report text in PARAWORD. Per-invoice
' VAT totals are held in arrays indexed by VAT percentage, which PasarAContaplusCOMPRAS fills,
' RepartoTotalesCuentaArticulo reads and LimpiarArraysTotalpasoCuentasArticulo resets. The
' writers, the encoding and those arrays must already exist before a transfer runs, and each
' transfer ends by marking every distinct date it used as exported.
Partial Public Class PurchaseTransferForm2

    Private WithEvents FocoCampos As CapaUtil.zClsFoco

    ''' <summary>
    ''' The per-article split of one invoice, filled by RepartoTotalesCuentaArticulo: ctasArticulo,
    ''' ivasCtasArticulo and importesCtasArticulo are parallel arrays holding purchase account, VAT
    ''' percentage and summed amount for each slot.
    ''' </summary>
    Private ctasArticulo() As String
    ''' <summary>
    ''' Index of the last used slot of the split arrays; -1 means the split is empty, so loops "0 To
    ''' indiceCtasArticulo" do not run.
    ''' </summary>
    Private indiceCtasArticulo As Integer
    Private importesCtasArticulo(), ivasCtasArticulo() As Decimal
    ''' <summary>
    ''' Per-invoice totals indexed by VAT percentage in slots 0 to 99. D22 holds the rate, F22 the
    ''' summed base, AR2 the summed VAT amount, EE2 the RE_Por rate and II2 the summed RE amount. A
    ''' rate outside 0 to 99 raises an index error.
    ''' </summary>
    Private D22(), EE2(), F22(), AR2(), II2(), CI2() As Decimal
    ''' <summary>
    ''' PARASYSTEM gathers journal text for BWFACTURAS, NOMBREFICHEROPAGO gathers account records
    ''' for BWPAGOS, and PARAWORD gathers the report text.
    ''' </summary>
    Dim PARASYSTEM, NOMBREFICHEROPAGO, NOMBREFICHERO, PARADIARIO, PARAWORD, fecmi, NumFraProveedor As String

    'Ficheros Destino
    Dim ESCFACTURAS As IO.FileStream
    ''' <summary>
    ''' Each writer receives the bytes of its buffer once per invoice or payment, and once more at
    ''' the end of each transfer.
    ''' </summary>
    Dim BWFACTURAS As IO.BinaryWriter
    Dim ESCPAGOS As IO.FileStream
    Dim BWPAGOS As IO.BinaryWriter
    ''' <summary>
    ''' True writes the fixed-width and record formats, chosen by the two flags below. False writes
    ''' the short journal lines and the report text instead.
    ''' </summary>
    Dim NFAC As Boolean
    ''' <summary>
    ''' Both flags are read only inside the NFAC True branches, so they have no effect when NFAC is
    ''' False.
    ''' </summary>
    Dim PASOFACTURAS, PASOPAGOS As Boolean ' Facturas de Compras y Pagos de Facturas, si es TRUE se Pasa
    ''' <summary>
    ''' Every write goes through this encoding, so it must be assigned before either transfer runs.
    ''' </summary>
    Dim encodingUTF8 As System.Text.Encoding


    ''' <summary>
    ''' Exports each paid FacturasC_Vtos row of the series whose Fecha_Pago falls between FI and FF
    ''' as a two-line entry. The supplier account is debited and the account configured for the
    ''' payment method is credited with the same Importe, and the supplier and payment accounts are
    ''' written as account records.
    ''' </summary>
    Private Sub PasarFacturasAContaplusCOMPRAS(FI As DateTime, FF As DateTime, ByVal DatosCab As ConfigurationSource)

        Dim filtro As String
        Dim DatosFra As New CapaDatos_Stocks.DsFacturasC.FacturasC_VtosDataTable
        Dim FilaFra As CapaDatos_Stocks.DsFacturasC.FacturasC_VtosRow
        Dim DaFrasC As New CapaUtil.zTableAdapter
        Dim N21 As Decimal
        Dim C3, II, CADCC, situacion, NC As String
        Dim TPC As CapaDatos.DsConfigPGCCompras.Config_PGC_FormaPagos_ComprasRow
        Dim TARGS(5) As String
        Dim buf As String
        Dim Cdpto As String = ""
        Dim Obra As String = ""
        Dim ArrayFechasControl As Date() = Nothing
        Dim I As Integer = 0
        Dim indiceControl As Integer = 0

        ' Slot 0 holds FechaMinima as a placeholder, so the date search always has an element. The
        ' final marking loop starts at 1 and never marks it.
        ReDim ArrayFechasControl(0)
        ArrayFechasControl(0) = CapaUtil.zSQL.FechaMinima
        indiceControl = 0

        ' These day/month/year strings have no leading zeros and only feed the report header line.
        Dim FechaDesde As String = FI.Day & "/" & FI.Month & "/" & FI.Year
        Dim FechaHasta As String = FF.Day & "/" & FF.Month & "/" & FF.Year

        ' Payment entries are numbered from 20001 and invoice entries from 40001, so the two
        ' ranges stay apart while a run has fewer than 20000 payments.
        N21 = 20000
        If NFAC = False Then
            buf = Traducs.Traducs.Traduc(5691) & FechaDesde & Traducs.Traducs.Traduc(5672) & FechaHasta & "**"
            EscribirAxquivoInforme(buf)
        End If

        Cdpto = DatosCab.Configuracion.Cod_Departametno.Trim
        Obra = DatosCab.Configuracion.Proyecto

        Dim mantParaLeerEmpresa As New SupplierReader
        ' Apostrophes in the series are doubled before being placed in the SQL text. Only rows
        ' flagged Pagado with Fecha_Pago in the range are read.
        filtro = "Serie = '" & SeriesEditor.Text.Trim.Replace("'", "''") & "' AND Pagado = 'True' AND " & CapaUtil.zSQL.FechaEntre("Fecha_Pago", FI, FF)
        DaFrasC.Fill(DatosFra, "*", "FacturasC_Vtos", filtro, "Fecha_Pago", False, True, "")
        For Each FilaFra In DatosFra.Rows
            N21 = N21 + 1

            ' CADCC is the entry number as text: N21 has no fractional part, so 20001 gives
            ' "20001". PadLeft only adds zeros below five digits and never truncates.
            CADCC = N21.ToString.Trim.PadLeft(5, "0"c)

            Dim ClienteAux As String

            ' An unknown supplier leaves the account empty, names it "Proveedores Varios" and
            ' blanks the tax id and address fields, so the lines are still written.
            If mantParaLeerEmpresa.Leer(FilaFra.Cod_Proveedor) Then
                buf = mantParaLeerEmpresa.Cabecera.Cuenta_PGC
                situacion = mantParaLeerEmpresa.Cabecera.Nombre
                TARGS(1) = mantParaLeerEmpresa.Cabecera.Nif.Trim
                TARGS(2) = mantParaLeerEmpresa.Cabecera.Direccion.Trim
                TARGS(3) = mantParaLeerEmpresa.Cabecera.Poblacion.Trim
                TARGS(4) = mantParaLeerEmpresa.Cabecera.Provincia.Trim
                TARGS(5) = mantParaLeerEmpresa.Cabecera.Codigo_Postal
            Else
                buf = ""
                situacion = "Proveedores Varios"
                For I2 = 1 To 5
                    TARGS(I2) = ""
                Next
            End If

            ' Right-aligns the account in 12 characters, for example "4000001" becomes five spaces
            ' followed by "4000001". The fixed-width writers trim it again.
            buf = buf.Trim.PadLeft(12, " "c)

            ' C3 is the concept of the debit line, for example "PAGO FRA.A-157". The writers cut
            ' it to 25 characters.
            C3 = "PAGO FRA." & FilaFra.Serie & "-" & FilaFra.N_FRA.ToString
            ClienteAux = "FRA. [" + DatosCab.Configuracion.Serie_Compras.Trim.PadRight(2, " "c) + FilaFra.N_FRA.ToString.Trim.PadLeft(8, " "c) + "]"
            ClienteAux = "PAGO FRA. [" + FilaFra.Serie + "-" + FilaFra.N_FRA.ToString + "]"

            ' The rounded amount is padded to 11 characters for the text writers. The record lines
            ' below take the unrounded FilaFra.Importe.
            II = CapaUtil.zDecimales.bDecPrecioParaTotal(FilaFra.Importe).ToString()
            II = II.Trim.PadLeft(11, " "c)

            If NFAC = True Then

                If PASOFACTURAS = True Then
                    ' Debit side of the payment on the supplier account: importeDebe is II and
                    ' importeHaber is "0". The supplier's tax id and name are passed but are
                    ' written only when PasoCuentaPorArticulo is True, which it is not here.
                    EscXOpcionParaPGC6(Cdpto, Obra, CADCC, FilaFra.Fecha_Pago.ToString, buf, C3, II, "0", "", "", "", "", "", " ", False, " ", TARGS(1), situacion)
                    EscribirDatPGC7(buf, situacion, TARGS(1), TARGS(2), TARGS(3), TARGS(4), TARGS(5), "", "", "", False, True)
                End If

                If PASOPAGOS = True Then

                    ' TipoRegistro "0" marks payment lines; the invoice export uses "1". This line
                    ' debits the supplier with the payment amount.
                    Dim lineaD_NP As New EntryLine()
                    lineaD_NP.TipoRegistro = "0"
                    lineaD_NP.Departamento = Cdpto
                    lineaD_NP.Proyecto = Obra
                    lineaD_NP.NumeroAsiento = CADCC
                    lineaD_NP.Fecha = FilaFra.Fecha_Pago
                    lineaD_NP.FechaDocumento = FilaFra.Fecha_Pago
                    lineaD_NP.FechaOperacion = FilaFra.Fecha_Pago
                    lineaD_NP.Cuenta = buf
                    lineaD_NP.Concepto = C3
                    lineaD_NP.ImporteDebe = FilaFra.Importe
                    lineaD_NP.Nif = TARGS(1)
                    lineaD_NP.NombreFactura = situacion
                    GrabarLineaAsiento(lineaD_NP)

                    ' Account record for the supplier, with address data and the supplier flag
                    ' set.
                    Dim lineaAS_PR As New EntrySummary()
                    lineaAS_PR.Cuenta = buf
                    lineaAS_PR.Nombre = situacion
                    lineaAS_PR.CodigoPostal = TARGS(5)
                    lineaAS_PR.Direccion = TARGS(2)
                    lineaAS_PR.Nif = TARGS(1)
                    lineaAS_PR.Poblacion = TARGS(3)
                    lineaAS_PR.Provincia = TARGS(4)
                    lineaAS_PR.EsProveedor = True
                    GrabarCuenta(lineaAS_PR)
                End If
            Else
                ' The short layout writes "D" for debit, followed by the supplier account record.
                EscribirDatPGC4(FilaFra.Fecha_Pago.ToString, buf, C3, "D", II)
                EscribirDatPGC5(buf, situacion, TARGS(2), TARGS(5), TARGS(3), TARGS(4), TARGS(1))
            End If


            ' When the payment method has no configuration or a blank account, the credit line
            ' gets a blank account and an empty name.
            TPC = ConfigurationSource.LeerFormaPagoCompras(FilaFra.Serie, FilaFra.Medio_De_Pago.ToString)
            If TPC Is Nothing Then
                NC = "          "
                situacion = ""
            Else
                NC = TPC.Cuenta_PGC
                If NC.Trim <> "" Then
                    situacion = CapaDatosProcesos.PaymentFormNames.FindPaymentMethod(TPC.Forma_Pago)
                Else
                    NC = "          "
                    situacion = ""
                End If
            End If

            ' Whatever the source, the counter account ends up right-aligned in 12 characters, so
            ' a missing account becomes 12 spaces.
            NC = NC.Trim.PadLeft(12, " "c)
            ' The credit concept names the invoice and the supplier code, for example "F.A-157
            ' PR.42".
            C3 = "F." & FilaFra.Serie & "-" & FilaFra.N_FRA.ToString & " PR." & FilaFra.Cod_Proveedor.ToString


            If NFAC = True Then

                If PASOFACTURAS = True Then
                    ' Credit side: the same II amount goes in importeHaber, and importeDebe is
                    ' "0".
                    EscXOpcionParaPGC6(Cdpto, Obra, CADCC, FilaFra.Fecha_Pago.ToString, NC, C3, "0", II, "", "", "", "", "", "", False, " ", "", "")
                    EscribirDatPGC7(NC, situacion, "", "", "", "", "", "", "", "", False, False)
                End If

                If PASOPAGOS = True Then

                    Dim lineaD_NP As New EntryLine()
                    lineaD_NP.TipoRegistro = "0"
                    lineaD_NP.Departamento = Cdpto
                    lineaD_NP.Proyecto = Obra
                    lineaD_NP.NumeroAsiento = CADCC
                    lineaD_NP.Fecha = FilaFra.Fecha_Pago
                    lineaD_NP.FechaDocumento = FilaFra.Fecha_Pago
                    lineaD_NP.FechaOperacion = FilaFra.Fecha_Pago
                    lineaD_NP.Cuenta = NC
                    lineaD_NP.Concepto = C3
                    ' Credits the payment-method account with the same unrounded Importe that was
                    ' debited to the supplier, so the entry balances.
                    lineaD_NP.ImporteHaber = FilaFra.Importe
                    GrabarLineaAsiento(lineaD_NP)

                    Dim lineaPG As New EntrySummary()
                    lineaPG.Cuenta = NC
                    lineaPG.Nombre = situacion
                    GrabarCuenta(lineaPG)

                End If


            Else
                ' The short layout's credit line is marked "H".
                EscribirDatPGC4(FilaFra.Fecha_Pago.ToString, NC, C3, "H", II)
            End If

            ' Cambia Fecha Asiento?
            Dim EstaFecha As Boolean = False
            ' Linear search of the dates already seen. A new Fecha_Pago is appended with ReDim
            ' Preserve, so each distinct date is kept once. For example, payments dated D1, D1, D2
            ' leave the placeholder, D1 and D2, with indiceControl at 2.
            For I = 0 To indiceControl
                If FilaFra.Fecha_Pago = ArrayFechasControl(I) Then
                    EstaFecha = True
                    Exit For
                End If
            Next
            If EstaFecha = False Then
                indiceControl = indiceControl + 1
                ReDim Preserve ArrayFechasControl(indiceControl)
                ArrayFechasControl(indiceControl) = FilaFra.Fecha_Pago
            End If

            'Escribe
            BWFACTURAS.Write(encodingUTF8.GetBytes(PARASYSTEM))
            BWPAGOS.Write(encodingUTF8.GetBytes(NOMBREFICHEROPAGO))

            ' Emptying the buffers right after writing them means each payment's text reaches the
            ' files exactly once.
            PARASYSTEM = ""
            NOMBREFICHEROPAGO = ""

        Next

        'FINAL FACTURAS COMPRA 
        If NFAC = False Then
            ' Closing report line, written only in the short layout, where the opening line was
            ' also written.
            buf = Traducs.Traducs.Traduc(5741)
            EscribirAxquivoInforme(buf)
        End If

        'ESCRIBE DEFINITIVAMENTE EL ARCHIVO DE LA CONTABILIDAD 30-8-95
        BWFACTURAS.Write(encodingUTF8.GetBytes(PARASYSTEM))
        ' Writes whatever the buffers still hold. Because the loop empties them after every row,
        ' this is normally nothing.
        BWPAGOS.Write(encodingUTF8.GetBytes(NOMBREFICHEROPAGO))

        PARASYSTEM = ""
        NOMBREFICHEROPAGO = ""

        ' Marks each distinct payment date as exported under "Pagos" for the current series.
        ' Starting at 1 skips the FechaMinima placeholder.
        For I = 1 To indiceControl
            JournalEntryMaintenance.MarcarExportado(0, ArrayFechasControl(I), "Pagos", SeriesEditor.Text.Trim)
        Next

    End Sub

    ''' <summary>
    ''' Exports each FacturasC_Cabecera invoice of the series with Fecha_Recepcion in the range. The
    ''' supplier is credited with Total_Factura. The debit side is a single line for the whole total
    ''' when Tipo_Traspaso is set or any RE amount exists. Otherwise it is one debit per VAT rate
    ''' base, or per article account and rate, plus one VAT line per rate that carries the base and
    ''' the supplier data.
    ''' </summary>
    Private Sub PasarAContaplusCOMPRAS(FI As DateTime, FF As DateTime, ByVal rowCambios As ConfigurationSource)

        Dim filtro As String
        Dim DatosFra As New CapaDatos_Stocks.DsFacturasC.FacturasC_CabeceraDataTable
        Dim DatosCompras As New CapaUtil.zTableAdapter
        Dim FilaFra As CapaDatos_Stocks.DsFacturasC.FacturasC_CabeceraRow
        Dim N21 As Decimal
        Dim CADCC, buf, CUENTAGASTO As String

        'COMPRAS
        Dim Proveedor As New SupplierReader
        Dim situacion, ImportedeTotal, C3, CT2, Buf2, ncta, CT3, CC1, ImportedeBase As String
        Dim SerieCompras As String = ""
        Dim BuffIVas As String
        Dim rowPGC As CapaDatos.DsConfigPGCCompras.Config_PGC_Ivas_CompraRow
        Dim TARGS(5) As String
        Dim bufInforme As String
        ' FPM is the date currently open in the report. FechaMinima means no date has been opened
        ' yet.
        Dim FPM As Date = CapaUtil.zSQL.FechaMinima
        Dim NPROV As String = ""
        Dim Cuenta_Proveedor As String = ""
        Dim NombreParaProveedor As String = ""
        Dim hayAlgunaRetencion As Boolean = False
        Dim Cdpto2 As String = ""
        Dim Obra2 As String = ""
        Dim ArrayFechasControl As Date() = Nothing
        Dim I As Integer = 0
        Dim indiceControl As Integer = 0
        Dim PARACOMPRAS As String = ""

        ReDim ArrayFechasControl(0)
        ArrayFechasControl(0) = CapaUtil.zSQL.FechaMinima
        indiceControl = 0

        Cdpto2 = rowCambios.Configuracion.Cod_Departametno.Trim
        Obra2 = rowCambios.Configuracion.Proyecto.Trim

        Dim limpiarInfo As Boolean
        Dim SerieCompras2 As String = rowCambios.Configuracion.Serie_Compras

        ' Invoice entries are numbered from 40001, apart from the payment range that starts at
        ' 20001.
        N21 = 40000
        'SACAMOS LAS FACTURAS EN COMPRAS
        filtro = "Serie = '" & SeriesEditor.Text.Trim.Replace("'", "''") & "' AND " & CapaUtil.zSQL.FechaEntre("Fecha_Recepcion", FI, FF)
        DatosCompras.Fill(DatosFra, "*", "FacturasC_Cabecera", filtro, "Fecha_Recepcion", False, True, "")

        For Each FilaFra In DatosFra.Rows

            limpiarInfo = False

            If NFAC = False Then
                ' A report date group opens at the first invoice and closes and reopens whenever
                ' Fecha_Recepcion changes. For dates A, A, B the report gets: open A, then close A
                ' and open B, and the closing line after the loop closes B.
                If FPM = FilaFra.Fecha_Recepcion Or FPM = CapaUtil.zSQL.FechaMinima Then
                Else
                    bufInforme = Traducs.Traducs.Traduc(5693)
                    bufInforme = bufInforme & FPM.ToString("dd/MM/yyyy") & "**"
                    EscribirAxquivoInforme(bufInforme)
                    bufInforme = Traducs.Traducs.Traduc(5694)
                    bufInforme = bufInforme & FilaFra.Fecha_Recepcion.ToString("dd/MM/yyyy") & "**"
                    EscribirAxquivoInforme(bufInforme)
                    FPM = FilaFra.Fecha_Recepcion
                End If

                If FPM = CapaUtil.zSQL.FechaMinima Then
                    bufInforme = Traducs.Traducs.Traduc(5694)
                    bufInforme = bufInforme & FilaFra.Fecha_Recepcion.ToString("dd/MM/yyyy") & "**"
                    EscribirAxquivoInforme(bufInforme)
                    FPM = FilaFra.Fecha_Recepcion
                End If
            End If

            ' Any non-zero RE amount on this invoice switches it to the single-debit branch below.
            ' The flag is reset once the invoice has been written.
            If FilaFra.RE_1 <> 0 Then hayAlgunaRetencion = True
            If FilaFra.RE_2 <> 0 Then hayAlgunaRetencion = True
            If FilaFra.RE_3 <> 0 Then hayAlgunaRetencion = True
            If FilaFra.RE_4 <> 0 Then hayAlgunaRetencion = True
            If FilaFra.RE_5 <> 0 Then hayAlgunaRetencion = True

            ' Each of the five base lines is added to the slot of its VAT percentage, and lines
            ' with both base and rate at zero are skipped. For example, bases 100 and 50 at 21
            ' both go to slot 21, so F22(21) is 150 and AR2(21) is the sum of the two quotas. The
            ' rates D22 and EE2 are overwritten rather than summed.
            If FilaFra.Base_1 <> 0 OrElse FilaFra.IVA_Por_1 <> 0 Then
                D22(FilaFra.IVA_Por_1) = FilaFra.IVA_Por_1
                F22(FilaFra.IVA_Por_1) += FilaFra.Base_1
                AR2(FilaFra.IVA_Por_1) += FilaFra.Cuota_1
                EE2(FilaFra.IVA_Por_1) = FilaFra.RE_Por_1
                II2(FilaFra.IVA_Por_1) += FilaFra.RE_1
            End If

            If FilaFra.Base_2 <> 0 OrElse FilaFra.IVA_Por_2 <> 0 Then
                D22(FilaFra.IVA_Por_2) = FilaFra.IVA_Por_2
                F22(FilaFra.IVA_Por_2) += FilaFra.Base_2
                AR2(FilaFra.IVA_Por_2) += FilaFra.Cuota_2
                EE2(FilaFra.IVA_Por_2) = FilaFra.RE_Por_2
                II2(FilaFra.IVA_Por_2) += FilaFra.RE_2
            End If

            If FilaFra.Base_3 <> 0 OrElse FilaFra.IVA_Por_3 <> 0 Then
                D22(FilaFra.IVA_Por_3) = FilaFra.IVA_Por_3
                F22(FilaFra.IVA_Por_3) += FilaFra.Base_3
                AR2(FilaFra.IVA_Por_3) += FilaFra.Cuota_3
                EE2(FilaFra.IVA_Por_3) = FilaFra.RE_Por_3
                II2(FilaFra.IVA_Por_3) += FilaFra.RE_3
            End If

            If FilaFra.Base_4 <> 0 OrElse FilaFra.IVA_Por_4 <> 0 Then
                D22(FilaFra.IVA_Por_4) = FilaFra.IVA_Por_4
                F22(FilaFra.IVA_Por_4) += FilaFra.Base_4
                AR2(FilaFra.IVA_Por_4) += FilaFra.Cuota_4
                EE2(FilaFra.IVA_Por_4) = FilaFra.RE_Por_4
                II2(FilaFra.IVA_Por_4) += FilaFra.RE_4
            End If

            If FilaFra.Base_5 <> 0 OrElse FilaFra.IVA_Por_5 <> 0 Then
                D22(FilaFra.IVA_Por_5) = FilaFra.IVA_Por_5
                F22(FilaFra.IVA_Por_5) += FilaFra.Base_5
                AR2(FilaFra.IVA_Por_5) += FilaFra.Cuota_5
                EE2(FilaFra.IVA_Por_5) = FilaFra.RE_Por_5
                II2(FilaFra.IVA_Por_5) += FilaFra.RE_5
            End If


            ' PASO FACTURAS CON CUENTA DE COMPRA POR ARTICULO
            If rowCambios.Configuracion.AplicarCtaPorArticulo = True Then
                ' Must run after the slots above are filled, because the split is scaled to the
                ' F22 base of each rate.
                RepartoTotalesCuentaArticulo(FilaFra.Serie, FilaFra.Fecha_Recepcion, FilaFra.N_FRA, rowCambios)
            End If

            N21 = N21 + 1

            CADCC = N21.ToString.Trim.PadLeft(5, "0"c)
            NumFraProveedor = FilaFra.N_FRA_Proveedor.Trim
            NumFraProveedor = NumFraProveedor.PadLeft(15, " "c)
            ' Keeps the last 10 characters of the supplier's invoice number, padded to 15 first.
            ' For example, "ABC123" becomes four spaces followed by "ABC123". A 20-character value
            ' keeps only characters 6 to 15.
            NumFraProveedor = NumFraProveedor.Substring(5, 10)

            ' Lee Datos del Proveedor
            If Proveedor.Leer(FilaFra.Cod_Proveedor) Then
                buf = Proveedor.Cabecera.Cuenta_PGC
                CUENTAGASTO = Proveedor.Cabecera.Cuenta_PGC_Gastos
                situacion = Proveedor.Cabecera.Nombre
                TARGS(1) = Proveedor.Cabecera.Nif.Trim
                TARGS(2) = Proveedor.Cabecera.Direccion.Trim
                TARGS(3) = Proveedor.Cabecera.Poblacion.Trim
                TARGS(4) = Proveedor.Cabecera.Provincia.Trim
                TARGS(5) = Proveedor.Cabecera.Codigo_Postal.Trim
            Else
                buf = ""
                CUENTAGASTO = ""
                situacion = ""
                For I2 = 1 To 5
                    TARGS(I2) = ""
                Next
            End If

            ' Saves the supplier name and tax id here, because situacion is reused later for VAT
            ' account names. The VAT lines still need the supplier's own data.
            NombreParaProveedor = situacion
            Cuenta_Proveedor = TARGS(1)
            buf = buf.Trim.PadLeft(12, " "c)
            CUENTAGASTO = CUENTAGASTO.Trim.PadLeft(12, " "c)

            ImportedeTotal = CapaUtil.zDecimales.bDecPrecioParaTotal(FilaFra.Total_Factura).ToString()
            ImportedeTotal = ImportedeTotal.Trim.PadLeft(11, " "c)
            C3 = "PR." & FilaFra.Cod_Proveedor.ToString.Trim & " Fr." & NumFraProveedor

            If NFAC = True Then

                If PASOFACTURAS = True Then
                    ' Credit of the full invoice total to the supplier account. NumFraProveedor
                    ' travels in the s14 field, and the empty invoice-number argument is turned
                    ' into "0".
                    EscXOpcionParaPGC6(Cdpto2, Obra2, CADCC, FilaFra.Fecha_Recepcion.ToString, buf, C3, "0", ImportedeTotal, "", "", "", "", NumFraProveedor, " ", False, " ", TARGS(1), situacion)
                    EscribirDatPGC7(buf, situacion, TARGS(1), TARGS(2), TARGS(3), TARGS(4), TARGS(5), "", "", "", False, True)
                End If

                If PASOPAGOS = True Then
                    Dim lineaD_NP As New EntryLine()
                    ' TipoRegistro "1" marks invoice lines. The supplier is credited with the
                    ' unrounded Total_Factura.
                    lineaD_NP.TipoRegistro = "1"
                    lineaD_NP.Departamento = Cdpto2
                    lineaD_NP.Proyecto = Obra2
                    lineaD_NP.NumeroAsiento = CADCC
                    lineaD_NP.Fecha = FilaFra.Fecha_Recepcion
                    lineaD_NP.FechaDocumento = FilaFra.Fecha_Recepcion
                    lineaD_NP.FechaOperacion = FilaFra.Fecha_Recepcion
                    lineaD_NP.Cuenta = buf
                    lineaD_NP.Concepto = C3
                    lineaD_NP.ImporteHaber = FilaFra.Total_Factura
                    lineaD_NP.SerieCompras = SerieCompras2
                    GrabarLineaAsiento(lineaD_NP)

                    Dim lineaAS_PR As New EntrySummary()
                    lineaAS_PR.Cuenta = buf
                    lineaAS_PR.Nombre = situacion
                    lineaAS_PR.CodigoPostal = TARGS(5)
                    lineaAS_PR.Direccion = TARGS(2)
                    lineaAS_PR.Nif = TARGS(1)
                    lineaAS_PR.Poblacion = TARGS(3)
                    lineaAS_PR.Provincia = TARGS(4)
                    lineaAS_PR.EsProveedor = True
                    GrabarCuenta(lineaAS_PR)
                End If
            Else
                ' The short layout credits the supplier ("H") and then writes the supplier account
                ' record.
                EscribirDatPGC4(FilaFra.Fecha_Recepcion.ToString, buf, C3, "H", ImportedeTotal)
                EscribirDatPGC5(buf, situacion, TARGS(2), TARGS(5), TARGS(3), TARGS(4), TARGS(1))
            End If

            ' In this branch the whole total, VAT included, is debited in one line, and no VAT
            ' lines are written for the invoice.
            If rowCambios.Configuracion.Tipo_Traspaso = True Or hayAlgunaRetencion = True Then
                ' PASO FRA. CON LA CUENTA DE GASTO DEL PROVEEDOR
                ImportedeTotal = CapaUtil.zDecimales.bDecPrecioParaTotal(FilaFra.Total_Factura).ToString()
                ImportedeTotal = ImportedeTotal.Trim.PadLeft(11, " "c)
                C3 = "PR." & FilaFra.Cod_Proveedor.ToString.Trim & " Fr." & NumFraProveedor
                CT2 = ""
                PARACOMPRAS = ""
                ' The supplier's own expense account wins. If it is blank, the configured
                ' Cta_Compras is used, and the account record is named "Compras" instead of
                ' "Compras/Gastos".
                If CUENTAGASTO.Trim = "" Then
                    CT2 = rowCambios.Configuracion.Cta_Compras.PadLeft(12, " "c)
                    PARACOMPRAS = "Compras"
                Else
                    CT2 = CUENTAGASTO
                    PARACOMPRAS = "Compras/Gastos"
                End If

                If NFAC = True Then
                    If PASOFACTURAS = True Then
                        EscXOpcionParaPGC6(Cdpto2, Obra2, CADCC, FilaFra.Fecha_Recepcion.ToString, CT2, C3, ImportedeTotal, "0", "", "", "", "", "", NumFraProveedor, False, " ", "", "")
                        EscribirDatPGC7(CT2, PARACOMPRAS, "", "", "", "", "", "", "", "", False, False)
                    End If

                    If PASOPAGOS = True Then

                        Dim lineaD_NP As New EntryLine()
                        lineaD_NP.TipoRegistro = "1"
                        lineaD_NP.Departamento = Cdpto2
                        lineaD_NP.Proyecto = Obra2
                        lineaD_NP.NumeroAsiento = CADCC
                        lineaD_NP.Fecha = FilaFra.Fecha_Recepcion
                        lineaD_NP.FechaDocumento = FilaFra.Fecha_Recepcion
                        lineaD_NP.FechaOperacion = FilaFra.Fecha_Recepcion
                        lineaD_NP.Cuenta = CT2
                        lineaD_NP.Concepto = C3
                        lineaD_NP.ImporteDebe = FilaFra.Total_Factura
                        lineaD_NP.SerieCompras = SerieCompras2
                        GrabarLineaAsiento(lineaD_NP)

                        Dim lineaPG As New EntrySummary()
                        lineaPG.Cuenta = CT2
                        lineaPG.Nombre = PARACOMPRAS
                        GrabarCuenta(lineaPG)
                    End If
                Else
                    EscribirDatPGC4(FilaFra.Fecha_Recepcion.ToString, CT2, C3, "D", ImportedeTotal)
                End If
            Else
                ' limpiarInfo is True only when per-article accounts are enabled and the supplier
                ' has no expense account of its own. In that case the debits follow the article
                ' split, and otherwise they follow the per-rate bases.
                If rowCambios.Configuracion.AplicarCtaPorArticulo = False Then
                    limpiarInfo = False
                ElseIf CUENTAGASTO.Trim <> "" Then
                    limpiarInfo = False
                Else
                    limpiarInfo = True
                End If


                If limpiarInfo = False Then
                    ' One debit per VAT slot in use, each carrying that rate's base. For example,
                    ' bases of 100 at 21 and 50 at 10 give two debits, 100 and 50, to the same
                    ' account.
                    For J = 0 To 99
                        If F22(J) <> 0 OrElse D22(J) <> 0 Then
                            ImportedeTotal = CapaUtil.zDecimales.bDecPrecioParaTotal(F22(J)).ToString()
                            ImportedeTotal = ImportedeTotal.Trim.PadLeft(11, " "c)
                            C3 = "PR." & FilaFra.Cod_Proveedor.ToString.Trim & " Fr." & NumFraProveedor
                            CT2 = ""
                            If CUENTAGASTO.Trim = "" Then
                                CT2 = rowCambios.Configuracion.Cta_Compras.PadLeft(12, " "c)
                                PARACOMPRAS = "Compras"
                            Else
                                CT2 = CUENTAGASTO
                                PARACOMPRAS = "Compras/Gastos"
                            End If

                            If NFAC = True Then
                                If PASOFACTURAS = True Then
                                    EscXOpcionParaPGC6(Cdpto2, Obra2, CADCC, FilaFra.Fecha_Recepcion.ToString, CT2, C3, ImportedeTotal, "0", "", "", "", "", "", NumFraProveedor, False, " ", "", "")
                                    EscribirDatPGC7(CT2, PARACOMPRAS, "", "", "", "", "", "", "", "", False, False)
                                End If

                                If PASOPAGOS = True Then
                                    Dim lineaD_NP As New EntryLine()
                                    lineaD_NP.TipoRegistro = "1"
                                    lineaD_NP.Departamento = Cdpto2
                                    lineaD_NP.Proyecto = Obra2
                                    lineaD_NP.NumeroAsiento = CADCC
                                    lineaD_NP.Fecha = FilaFra.Fecha_Recepcion
                                    lineaD_NP.FechaDocumento = FilaFra.Fecha_Recepcion
                                    lineaD_NP.FechaOperacion = FilaFra.Fecha_Recepcion
                                    lineaD_NP.Cuenta = CT2
                                    lineaD_NP.Concepto = C3
                                    lineaD_NP.ImporteDebe = F22(J)
                                    lineaD_NP.SerieCompras = SerieCompras2
                                    GrabarLineaAsiento(lineaD_NP)

                                    Dim lineaPG As New EntrySummary()
                                    lineaPG.Cuenta = CT2
                                    lineaPG.Nombre = PARACOMPRAS
                                    GrabarCuenta(lineaPG)
                                End If
                            Else
                                EscribirDatPGC4(FilaFra.Fecha_Recepcion.ToString, CT2, C3, "D", ImportedeTotal)
                            End If

                        End If
                    Next
                Else

                    ' One debit per account and rate slot of the article split, already scaled to
                    ' the invoice bases. The amount is left unpadded because the writers pad it.
                    For J = 0 To indiceCtasArticulo
                        If importesCtasArticulo(J) <> 0 OrElse ivasCtasArticulo(J) <> 0 Then
                            ImportedeTotal = CapaUtil.zDecimales.bDecPrecioParaTotal(importesCtasArticulo(J)).ToString()
                            ImportedeTotal = ImportedeTotal.Trim
                            C3 = "PR." & FilaFra.Cod_Proveedor.ToString.Trim & " Fr." & NumFraProveedor
                            CT2 = ""
                            CT2 = ctasArticulo(J).PadLeft(12, " "c)
                            PARACOMPRAS = "Compras"
                            If NFAC = True Then
                                If PASOFACTURAS = True Then
                                    EscXOpcionParaPGC6(Cdpto2, Obra2, CADCC, FilaFra.Fecha_Recepcion.ToString, CT2, C3, ImportedeTotal, "0", "", "", "", "", "", NumFraProveedor, False, " ", "", "")
                                    EscribirDatPGC7(CT2, PARACOMPRAS, "", "", "", "", "", "", "", "", False, False)
                                End If

                                If PASOPAGOS = True Then

                                    Dim lineaD_NP As New EntryLine()
                                    lineaD_NP.TipoRegistro = "1"
                                    lineaD_NP.Departamento = Cdpto2
                                    lineaD_NP.Proyecto = Obra2
                                    lineaD_NP.NumeroAsiento = CADCC
                                    lineaD_NP.Fecha = FilaFra.Fecha_Recepcion
                                    lineaD_NP.FechaDocumento = FilaFra.Fecha_Recepcion
                                    lineaD_NP.FechaOperacion = FilaFra.Fecha_Recepcion
                                    lineaD_NP.Cuenta = CT2
                                    lineaD_NP.Concepto = C3
                                    lineaD_NP.ImporteDebe = importesCtasArticulo(J)
                                    lineaD_NP.SerieCompras = SerieCompras2
                                    GrabarLineaAsiento(lineaD_NP)

                                    Dim lineaPG As New EntrySummary()
                                    lineaPG.Cuenta = CT2
                                    lineaPG.Nombre = PARACOMPRAS
                                    GrabarCuenta(lineaPG)
                                End If
                            Else
                                EscribirDatPGC4(FilaFra.Fecha_Recepcion.ToString, CT2, C3, "D", ImportedeTotal)
                            End If

                        End If
                    Next
                End If


                ' GRABO LAS CUENTAS PUENTE!

                Dim cerouno As Integer = 0
                ' Counts the VAT rates in use. More than one gives NPROV "C", otherwise a space,
                ' and NPROV is passed on as the invoice type of the VAT lines.
                For K = 0 To 99
                    If F22(K) <> 0 OrElse D22(K) <> 0 Then cerouno += 1
                Next

                If cerouno > 1 Then
                    NPROV = "C"
                Else
                    NPROV = " "
                End If

                For K = 0 To 99
                    If F22(K) <> 0 OrElse D22(K) <> 0 Then
                        ' Looks up the VAT account for the series and rate. If it is missing or
                        ' blank, the account name is "IVA AL 0.00 %", and otherwise it is built
                        ' from the rate, for example "IVA AL 21%".
                        rowPGC = ConfigurationSource.LeerIvaCompra(SeriesEditor.Text.Trim, D22(K))
                        If rowPGC Is Nothing Then
                            ncta = " "
                            CT3 = " "
                            CC1 = " "
                            situacion = "IVA AL 0.00 %"
                        Else
                            ncta = rowPGC.Cuenta_PGC_Compras
                            CT3 = ""
                            CC1 = ""
                            If ncta.Trim = "" Then
                                situacion = "IVA AL 0.00 %"
                            Else
                                situacion = "IVA AL " & D22(K) & "%"
                            End If
                        End If
                        ' Buf2 carries the RE_Por rate into the second rate field of the VAT
                        ' account record, or "0.00" when there is none.
                        If EE2(K) <> 0 Then
                            ncta = CC1
                            Buf2 = EE2(K).ToString
                        Else
                            Buf2 = "0.00"
                        End If
                        ' The VAT amount and the base of this rate are both rounded and
                        ' right-aligned in 11 characters before the fixed-width line takes them.
                        ImportedeTotal = CapaUtil.zDecimales.bDecPrecioParaTotal(AR2(K)).ToString()
                        ImportedeTotal = ImportedeTotal.Trim.PadLeft(11, " "c)
                        ImportedeBase = CapaUtil.zDecimales.bDecPrecioParaTotal(F22(K)).ToString()
                        ImportedeBase = ImportedeBase.Trim.PadLeft(11, " "c)
                        ' PadLeft(1) makes sure SerieCompras is at least one character, so a blank
                        ' series becomes a single space.
                        SerieCompras = rowCambios.Configuracion.Serie_Compras.Trim.PadLeft(1, " "c)
                        BuffIVas = FilaFra.N_FRA.ToString
                        C3 = "PR." & FilaFra.Cod_Proveedor.ToString.Trim & " Fr." & NumFraProveedor
                        ncta = ncta.Trim.PadLeft(12, " "c)
                        CT3 = CT3.Trim.PadLeft(12, " "c)
                        CC1 = CC1.Trim.PadLeft(12, " "c)
                        If NFAC = True Then
                            If PASOFACTURAS = True Then
                                ' The VAT line debits the quota, with the supplier account as
                                ' counterpart and the base, rate and internal invoice number
                                ' filled in. This is the only call that passes
                                ' PasoCuentaPorArticulo as True, which writes the tax id, the
                                ' name, the date and the "1", "R" and "O" markers.
                                EscXOpcionParaPGC6(Cdpto2, Obra2, CADCC, FilaFra.Fecha_Recepcion.ToString, ncta, C3, ImportedeTotal, "0", buf, ImportedeBase, D22(K).ToString, BuffIVas, NumFraProveedor, SerieCompras, True, NPROV, Cuenta_Proveedor, NombreParaProveedor)
                                EscribirDatPGC7(ncta, situacion, "", "", "", "", "", D22(K).ToString, Buf2, "", True, False)
                            End If

                            If PASOPAGOS = True Then
                                ' The VAT line in the record layout carries the same data and is
                                ' flagged as a VAT line of a received invoice.
                                Dim lineaD_NP As New EntryLine()
                                lineaD_NP.TipoRegistro = "1"
                                lineaD_NP.Departamento = Cdpto2
                                lineaD_NP.Proyecto = Obra2
                                lineaD_NP.NumeroAsiento = CADCC
                                lineaD_NP.Fecha = FilaFra.Fecha_Recepcion
                                lineaD_NP.FechaDocumento = FilaFra.Fecha_Recepcion
                                lineaD_NP.FechaOperacion = FilaFra.Fecha_Recepcion
                                lineaD_NP.Cuenta = ncta
                                lineaD_NP.Concepto = C3
                                lineaD_NP.ImporteDebe = AR2(K)
                                lineaD_NP.Contrapartida = buf
                                lineaD_NP.BaseImponible = F22(K)
                                lineaD_NP.PorcentajeIva = D22(K)
                                lineaD_NP.NumeroFactura = BuffIVas
                                lineaD_NP.SerieCompras = SerieCompras2
                                lineaD_NP.EsApunteIva = True
                                lineaD_NP.TipoFactura = NPROV
                                lineaD_NP.Nif = Cuenta_Proveedor
                                lineaD_NP.NombreFactura = NombreParaProveedor
                                lineaD_NP.SerieFactura = SerieCompras
                                lineaD_NP.EsFacturaRecibida = True
                                GrabarLineaAsiento(lineaD_NP)

                                Dim lineaPG As New EntrySummary()
                                lineaPG.Cuenta = ncta
                                lineaPG.Nombre = situacion
                                lineaPG.PorcentajeIva = D22(K)
                                lineaPG.EsIva = True
                                lineaPG.EsIvaSoportado = True
                                GrabarCuenta(lineaPG)
                            End If
                        Else
                            ' The short layout writes only the VAT amount, with no base or rate.
                            EscribirDatPGC4(FilaFra.Fecha_Recepcion.ToString, ncta, C3, "D", ImportedeTotal)
                        End If
                    End If
                Next
            End If


            ' Cambia Fecha Asiento?
            Dim EstaFecha As Boolean = False
            ' Same distinct-date bookkeeping as in the payment export, keyed here on
            ' Fecha_Recepcion.
            For I = 0 To indiceControl
                If FilaFra.Fecha_Recepcion = ArrayFechasControl(I) Then
                    EstaFecha = True
                    Exit For
                End If
            Next
            If EstaFecha = False Then
                indiceControl = indiceControl + 1
                ReDim Preserve ArrayFechasControl(indiceControl)
                ArrayFechasControl(indiceControl) = FilaFra.Fecha_Recepcion
            End If

            'Escribe
            BWFACTURAS.Write(encodingUTF8.GetBytes(PARASYSTEM))
            BWPAGOS.Write(encodingUTF8.GetBytes(NOMBREFICHEROPAGO))

            PARASYSTEM = ""
            NOMBREFICHEROPAGO = ""
            ' Zeroes the VAT slots and the article split, so the next invoice accumulates from
            ' nothing.
            LimpiarArraysTotalpasoCuentasArticulo()

            hayAlgunaRetencion = False

        Next

        'FINAL FACTURAS COMPRA 
        If NFAC = False AndAlso FPM <> CapaUtil.zSQL.FechaMinima Then
            ' The closing report line is written only if at least one invoice opened a date group.
            bufInforme = Traducs.Traducs.Traduc(5695)
            bufInforme = bufInforme & FPM.ToString("dd/MM/yyyy") & "**"
            EscribirAxquivoInforme(bufInforme)
        End If

        'ESCRIBE DEFINITIVAMENTE EL ARCHIVO DE LA CONTABILIDAD 30-8-95
        BWFACTURAS.Write(encodingUTF8.GetBytes(PARASYSTEM))
        BWPAGOS.Write(encodingUTF8.GetBytes(NOMBREFICHEROPAGO))

        For I = 1 To indiceControl
            ' Marks each distinct reception date as exported under "FC" for the current series,
            ' skipping the placeholder in slot 0.
            JournalEntryMaintenance.MarcarExportado(0, ArrayFechasControl(I), "FC", SeriesEditor.Text.Trim)
        Next

        PARASYSTEM = ""
        NOMBREFICHEROPAGO = ""

    End Sub

    ''' <summary>
    ''' Builds one fixed-width journal line and appends it with CRLF to PARASYSTEM. Every variable
    ''' field is trimmed, padded and then cut with Substring to its exact width, so the line length
    ''' does not depend on the input. The constant literals fill every other column.
    ''' </summary>
    Private Sub EscXOpcionParaPGC6(ByVal cdepar As String, ByVal cobra As String, ByVal cangno As String, ByVal fecha As String, ByVal s11 As String, _
                                  ByVal concepto As String, ByVal importeDebe As String, ByVal importeHaber As String, ByVal contrapartida As String, _
                                  ByVal baseImponible As String, ByVal porcentajeIva As String, ByVal numFactura As String, ByVal s14 As String, _
                                  Optional ByVal serie As String = " ", Optional ByVal PasoCuentaPorArticulo As Boolean = False, _
                                  Optional ByVal tipoFactura As String = " ", Optional ByVal nif As String = "", Optional ByVal nombre As String = "")
        Dim buf As String = ""

        'cangno Es el ANGNO YA CON "0" A LA izquierda
        cangno = CDec(cangno).ToString
        ' CDec drops leading zeros and the value is right-aligned in 6 characters, so "00042"
        ' becomes four spaces followed by "42". A non-numeric value makes CDec throw.
        cangno = cangno.Trim.PadLeft(6, " "c)
        cangno = cangno.Substring(0, 6)

        buf = cangno
        ' The date text must parse with CDate. From here on fecha holds the yyyyMMdd form, which
        ' is reused at the end of the line and in the optional date field.
        Dim fechaAsiento As Date = CDate(fecha)
        fecha = fechaAsiento.ToString("yyyyMMdd")
        buf += fecha
        ' Accounts are left-aligned here, even though callers pass them right-aligned. "
        ' 4000001" becomes "4000001" followed by five spaces.
        s11 = s11.Trim.PadRight(12, " "c)
        s11 = s11.Substring(0, 12)
        buf += s11
        contrapartida = contrapartida.Trim.PadRight(12, " "c)
        contrapartida = contrapartida.Substring(0, 12)
        buf += contrapartida
        buf += "            0.00"
        concepto = concepto.Trim.PadRight(25, " "c)
        concepto = concepto.Substring(0, 25)
        buf += concepto
        buf += "            0.00"

        ' A non-numeric or zero invoice number becomes "0". The value is right-aligned in 8, so
        ' "157" becomes five spaces followed by "157".
        If IsNumeric(numFactura) = True Then
            If CDec(numFactura) = 0 Then
                numFactura = "0"
            End If
        Else
            numFactura = "0"
        End If
        numFactura = numFactura.Trim.PadLeft(8, " "c)
        numFactura = numFactura.Substring(0, 8)
        buf += numFactura
        buf += "            0.00"

        ' A zero or non-numeric rate becomes "0.00". Otherwise it is right-aligned in 5 and any
        ' comma becomes a dot, for example "10,5" becomes " 10.5". The replace keeps the length,
        ' so the cut to 5 stays exact.
        If IsNumeric(porcentajeIva) = True Then
            If CDec(porcentajeIva) = 0 Then
                porcentajeIva = "0.00"
            End If
        Else
            porcentajeIva = "0.00"
        End If
        porcentajeIva = porcentajeIva.Trim.PadLeft(5, " "c)
        porcentajeIva = porcentajeIva.Replace(",", ".")
        porcentajeIva = porcentajeIva.Substring(0, 5)
        buf += porcentajeIva
        buf += " 0.00"

        s14 = s14.Trim.PadRight(10, " "c)
        s14 = s14.Substring(0, 10)
        buf += s14
        cdepar = cdepar.Trim.PadRight(3, " "c)
        cdepar = cdepar.Substring(0, 3)
        buf += cdepar
        cobra = cobra.Trim.PadRight(6, " "c)
        cobra = cobra.Substring(0, 6)
        buf += cobra
        buf += " "
        buf += "     0"
        buf += "0"
        buf += "     0"
        buf += "        0.000000"
        buf += "            0.00"
        buf += "            0.00"
        buf += " "
        buf += " "
        buf += "    "
        buf += "     "
        buf += "            0.00"
        buf += "2"

        ' Amounts follow the same rule in 16 characters. Zero or non-numeric values become "0.00",
        ' and "1234,56" becomes 9 spaces followed by "1234.56". The padded inputs from callers are
        ' trimmed first.
        If IsNumeric(importeDebe) = True Then
            If CDec(importeDebe) = 0 Then
                importeDebe = "0.00            "
            End If
        Else
            importeDebe = "0.00 "
        End If
        importeDebe = importeDebe.Trim.PadLeft(16, " "c)
        importeDebe = importeDebe.Replace(",", ".")
        importeDebe = importeDebe.Substring(0, 16)
        buf += importeDebe

        If IsNumeric(importeHaber) = True Then
            If CDec(importeHaber) = 0 Then
                importeHaber = "0.00            "
            End If
        Else
            importeHaber = "0.00            "
        End If
        importeHaber = importeHaber.Trim.PadLeft(16, " "c)
        importeHaber = importeHaber.Replace(",", ".")
        importeHaber = importeHaber.Substring(0, 16)
        buf += importeHaber
        ' The base gets the same treatment, so lines without VAT data carry "0.00" right-aligned
        ' in 16.
        If IsNumeric(baseImponible) = True Then
            If CDec(baseImponible) = 0 Then
                baseImponible = "0.00"
            End If
        Else
            baseImponible = "0.00"
        End If
        baseImponible = baseImponible.Trim.PadLeft(16, " "c)
        baseImponible = baseImponible.Replace(",", ".")
        baseImponible = baseImponible.Substring(0, 16)
        buf += baseImponible
        buf += "F"
        buf += "          "
        buf += " "
        buf += "       0"
        buf += "            0.00"
        buf += "            0.00"
        buf += "F"
        buf += "        "
        buf += "E"
        buf += "F"
        buf += "     0"
        buf += "F"
        buf += "      "
        buf += "      "
        buf += "F"
        buf += "        "
        ' The reception date, the "1" flag, the tax id, the name and the "R" and "O" markers are
        ' written only when PasoCuentaPorArticulo is True. All other lines get spaces of the same
        ' width.
        If PasoCuentaPorArticulo = True Then
            buf += fecha
        Else
            buf += "        "
        End If
        buf += "     "
        buf += "          "
        buf += " 0.00"
        buf += " 0.00"
        buf += "     0"
        buf += "            0.00"
        buf += Space(200)
        ' tipoFactura is appended without padding. Callers pass a single character (" " or "C"),
        ' which keeps the later columns in place.
        buf += tipoFactura
        buf += "        "
        buf += Space(40)
        buf += Space(40)
        If PasoCuentaPorArticulo = True Then
            buf += "1"
        Else
            buf += "0"
        End If

        If PasoCuentaPorArticulo = True Then
            nif = nif.Trim.PadRight(15, " "c)
            nif = nif.Substring(0, 15)
            buf += nif
        Else
            buf += "               "
        End If

        If PasoCuentaPorArticulo = True Then
            nombre = nombre.Trim.PadRight(40, " "c)
            nombre = nombre.Substring(0, 40)
            buf += nombre
        Else
            buf += Space(40)
        End If

        buf += "         "
        buf += "F"
        buf += "          "
        buf += "F"
        buf += "F"
        buf += "            0.00"
        buf += "            "
        buf += "0"
        buf += Space(40)
        If PasoCuentaPorArticulo = True Then
            buf += "R"
        Else
            buf += " "
        End If
        If PasoCuentaPorArticulo = True Then
            buf += "O"
        Else
            buf += " "
        End If
        buf += Space(40)
        buf += "F"
        buf += Space(4)
        buf += Space(15)
        buf += Space(12)
        buf += Space(8)
        buf += "            0.00"
        buf += Space(40)
        buf += Space(12)
        buf += Space(8)
        buf += "            0.00"
        buf += Space(40)
        buf += "  "
        buf += "F"
        buf += "0"
        buf += Space(25)
        buf += "0"
        buf += " 0"
        buf += " 0"
        buf += "F"
        buf += Space(8)
        buf += "            0.00"
        buf += Space(32)
        buf += "            0.00"
        buf += Space(88)
        buf += "F"
        buf += Space(40)
        buf += " 0"
        buf += " 0"
        buf += Space(8)
        buf += " 0"
        buf += Space(11)
        buf += "            0.00"
        buf += "F"
        buf += "F"
        buf += " 0"
        buf += Space(40)
        buf += "0"
        buf += " 1"
        buf += " 1"
        buf += " 1"
        buf += " 1"
        buf += Space(40)
        buf += Space(40)
        buf += " 1"
        buf += "            0.00"
        buf += "F"
        buf += "1"
        buf += fecha
        buf += Space(40)
        ' Each call adds exactly one CRLF-terminated line to the buffer that is flushed to
        ' BWFACTURAS.
        PARASYSTEM += buf + Chr(13) + Chr(10)
    End Sub

    ''' <summary>
    ''' One journal line of the simple layout (NFAC False) in PARASYSTEM: date yyyyMMdd, account
    ''' 12, concept 25, D (debit) or H (credit) and the amount right-aligned in 16 with a dot.
    ''' </summary>
    Private Sub EscribirDatPGC4(ByVal fecha As String, ByVal cuenta As String, ByVal concepto As String, ByVal debeHaber As String, ByVal importe As String)
        ' A non-numeric amount is written as 0.00. The invariant culture forces a dot, so 1234.5
        ' becomes "1234.50" right-aligned in 16. Longer amounts are not cut.
        If Not IsNumeric(importe) Then importe = "0"
        PARASYSTEM += CDate(fecha).ToString("yyyyMMdd") & Campo(cuenta, 12) & Campo(concepto, 25) & Campo(debeHaber, 1) &
            CDec(importe).ToString("0.00", Globalization.CultureInfo.InvariantCulture).PadLeft(16, " "c) & vbCrLf
    End Sub

    ''' <summary>
    ''' The supplier account of the simple layout: the same record as EscribirDatPGC7, without rates.
    ''' </summary>
    Private Sub EscribirDatPGC5(ByVal cuenta As String, ByVal nombre As String, ByVal direccion As String, ByVal codigoPostal As String,
                                ByVal poblacion As String, ByVal provincia As String, ByVal nif As String)
        ' Takes its arguments in the order address, postal code, town, province, tax id, and
        ' passes them to EscribirDatPGC7 in that method's order.
        EscribirDatPGC7(cuenta, nombre, nif, direccion, poblacion, provincia, codigoPostal, "", "", "", False, True)
    End Sub

    ''' <summary>
    ''' One account record in NOMBREFICHEROPAGO, fixed width: account 12, name 40, tax id 15,
    ''' address 40, town 30, province 30, postal code 5, VAT and surcharge rates 5 each, reserved
    ''' 10, then the flags VAT account and supplier (T/F).
    ''' </summary>
    Private Sub EscribirDatPGC7(ByVal cuenta As String, ByVal nombre As String, ByVal nif As String, ByVal direccion As String, ByVal poblacion As String,
                                ByVal provincia As String, ByVal codigoPostal As String, ByVal porcentajeIva As String, ByVal porcentajeRecargo As String,
                                ByVal reservado As String, ByVal esIva As Boolean, ByVal esProveedor As Boolean)
        ' A non-numeric rate is written as zero. Each rate is formatted with two decimals in 5
        ' characters, so 21 becomes "21.00" and 100 is cut to "100.0".
        If Not IsNumeric(porcentajeIva) Then porcentajeIva = "0"
        If Not IsNumeric(porcentajeRecargo) Then porcentajeRecargo = "0"
        NOMBREFICHEROPAGO += Campo(cuenta, 12) & Campo(nombre, 40) & Campo(nif, 15) & Campo(direccion, 40) & Campo(poblacion, 30) &
            Campo(provincia, 30) & Campo(codigoPostal, 5) &
            CDec(porcentajeIva).ToString("0.00", Globalization.CultureInfo.InvariantCulture).PadLeft(5, " "c).Substring(0, 5) &
            CDec(porcentajeRecargo).ToString("0.00", Globalization.CultureInfo.InvariantCulture).PadLeft(5, " "c).Substring(0, 5) &
            Campo(reservado, 10) & If(esIva, "T", "F") & If(esProveedor, "T", "F") & vbCrLf
    End Sub

    ''' <summary>
    ''' A null value counts as empty. The result is trimmed, left-aligned and cut to exactly ancho
    ''' characters, so "  4000001" at 12 gives "4000001" plus five spaces, and "ABCDEFGH" at 5 gives
    ''' "ABCDE".
    ''' </summary>
    Private Shared Function Campo(ByVal valor As String, ByVal ancho As Integer) As String
        If valor Is Nothing Then valor = ""
        Return valor.Trim.PadRight(ancho, " "c).Substring(0, ancho)
    End Function

    ''' <summary>
    ''' A journal line in the records layout, with the entries.
    ''' </summary>
    Private Sub GrabarLineaAsiento(ByVal linea As EntryLine)
        ' Shares PARASYSTEM with EscXOpcionParaPGC6, so when PASOFACTURAS and PASOPAGOS are both
        ' True, both formats reach BWFACTURAS for the same invoice.
        PARASYSTEM += linea.ToRecord()
    End Sub

    ''' <summary>
    ''' An account in the records layout, with the accounts.
    ''' </summary>
    Private Sub GrabarCuenta(ByVal cuenta As EntrySummary)
        ' Shares NOMBREFICHEROPAGO with EscribirDatPGC7, so both account formats end up in
        ' BWPAGOS.
        NOMBREFICHEROPAGO += cuenta.ToRecord()
    End Sub

    ''' <summary>
    ''' One line of the text report (NFAC False), kept in PARAWORD.
    ''' </summary>
    Private Sub EscribirAxquivoInforme(ByVal texto As String)
        PARAWORD += texto & vbCrLf
    End Sub

    ''' <summary>
    ''' Empties the per-invoice totals by VAT percentage (0 to 99) and the per-article split, so
    ''' the next invoice starts from zero.
    ''' </summary>
    Private Sub LimpiarArraysTotalpasoCuentasArticulo()
        ' ReDim creates 100 zeroed slots (0 to 99) in each array. indiceCtasArticulo at -1 marks
        ' the split as empty.
        ReDim D22(99), EE2(99), F22(99), AR2(99), II2(99), CI2(99)
        ctasArticulo = Nothing
        importesCtasArticulo = Nothing
        ivasCtasArticulo = Nothing
        indiceCtasArticulo = -1
    End Sub

    ''' <summary>
    ''' Builds the article split for one invoice. The delivery-note lines joined to the invoice are
    ''' grouped by the article's purchase account and by VAT rate, with Total summed in each group.
    ''' Each rate's group is then scaled to the invoice base in F22, and any remaining cents go to
    ''' that rate's last group. D22 and F22 must already hold this invoice's totals.
    ''' </summary>
    Private Sub RepartoTotalesCuentaArticulo(ByVal xSerie As String, ByVal xfecha As Date, ByVal xnfra As Decimal, ByVal objetoMov As ConfigurationSource)
        Dim cadFiltro As String
        Dim dt As New CapaDatos.DsConfigPGCCompras.DtLineasArticulosDataTable
        Dim dr As CapaDatos.DsConfigPGCCompras.DtLineasArticulosRow
        Dim daSQL As New CapaUtil.zTableAdapter
        Dim arrCuentasDecompras As String() = Nothing
        Dim indexArray As Integer = -1
        Dim cadCampos, cadTablas As String
        Dim ambito As Decimal = -1
        Dim ctacompra As Decimal = -1

        ' Starts from an empty split, so a call that finds no lines leaves indiceCtasArticulo at
        ' -1.
        ctasArticulo = Nothing
        ivasCtasArticulo = Nothing
        importesCtasArticulo = Nothing
        indiceCtasArticulo = -1


        cadCampos = "dbo.FacturasC_Cabecera.Serie, dbo.FacturasC_Cabecera.N_FRA, dbo.FacturasC_Cabecera.Fecha_Recepcion, dbo.AlbaranesC_Lineas.Linea, dbo.AlbaranesC_Lineas.Cod_Articulo, dbo.AlbaranesC_Lineas.Por_IVA, dbo.AlbaranesC_Lineas.Total, dbo.Articulos.Cuenta_PGC_Compras"
        cadTablas = "dbo.AlbaranesC_Lineas INNER JOIN dbo.FacturasC_Lineas INNER JOIN dbo.FacturasC_Cabecera ON dbo.FacturasC_Lineas.Serie = dbo.FacturasC_Cabecera.Serie AND dbo.FacturasC_Lineas.N_FRA = dbo.FacturasC_Cabecera.N_FRA ON dbo.AlbaranesC_Lineas.Serie_Albaran = dbo.FacturasC_Lineas.Serie AND dbo.AlbaranesC_Lineas.Codigo = dbo.FacturasC_Lineas.Cod_Albaran LEFT OUTER JOIN dbo.Articulos ON dbo.AlbaranesC_Lineas.Cod_Articulo = dbo.Articulos.Codigo"
        ' Selects the one invoice by series, by a reception date range that starts and ends on the
        ' same day, and by N_FRA.
        cadFiltro = "dbo.FacturasC_Cabecera.Serie = '" & xSerie.Replace("'", "''") & "' AND " & CapaUtil.zSQL.FechaEntre("dbo.FacturasC_Cabecera.Fecha_Recepcion", xfecha, xfecha) & " AND dbo.FacturasC_Cabecera.N_FRA = " & xnfra

        daSQL.Fill(dt, cadCampos, cadTablas, cadFiltro, "", False, True, "")

        Dim CtaCompras As String
        Dim creado As Boolean
        Dim totalFraLocal, totbase, pctAplicar As Decimal
        Dim ImportedeBaseConIVA As String
        Dim aplicarDiferencia As Integer
        Dim diferencia As Decimal

        ' First pass over the rows, sorted by account, so equal accounts are adjacent. It collects
        ' each distinct numeric account once, in order, and sets creado when any account is
        ' non-numeric. For example, "6000001", "6000001", "6000002" gives two entries.
        For Each dr In dt.Select("", "Cuenta_PGC_Compras")
            CtaCompras = dr.Cuenta_PGC_Compras.Trim
            If Not IsNumeric(CtaCompras) Then
                creado = True
            Else
                If CDec(CtaCompras) <> ctacompra Then
                    ctacompra = CDec(CtaCompras)
                    indexArray = indexArray + 1
                    If indexArray = 0 Then
                        ReDim arrCuentasDecompras(0)
                    Else
                        ReDim Preserve arrCuentasDecompras(indexArray)
                    End If
                    arrCuentasDecompras(indexArray) = CtaCompras
                End If
            End If
        Next

        For j = 0 To indexArray
            For Each dr In dt.Select("Cuenta_PGC_Compras = '" & arrCuentasDecompras(j) & "'", "Por_IVA")
                If dr.Por_IVA <> ambito Then
                    ambito = dr.Por_IVA
                    indiceCtasArticulo += 1
                    If indiceCtasArticulo = 0 Then
                        ReDim ctasArticulo(0)
                        ReDim importesCtasArticulo(0)
                        ReDim ivasCtasArticulo(0)
                    Else
                        ReDim Preserve ctasArticulo(indiceCtasArticulo), importesCtasArticulo(indiceCtasArticulo), ivasCtasArticulo(indiceCtasArticulo)
                    End If

                    CtaCompras = dr.Cuenta_PGC_Compras.Trim
                    ' A blank article account falls back to the configured Cta_Compras.
                    If CtaCompras = "" Then
                        CtaCompras = objetoMov.Configuracion.Cta_Compras.Trim
                    End If

                    ctasArticulo(indiceCtasArticulo) = CtaCompras
                    ivasCtasArticulo(indiceCtasArticulo) = dr.Por_IVA
                    importesCtasArticulo(indiceCtasArticulo) = dr.Total
                Else
                    importesCtasArticulo(indiceCtasArticulo) += dr.Total
                End If
            Next
            ambito = -1
        Next
        ambito = -1
        If creado = True Then
            ' Rows picked by the blank-account filter are grouped by rate in the same way and
            ' posted to the configured Cta_Compras.
            For Each dr In dt.Select("Cuenta_PGC_Compras = ' '", "Por_IVA")

                If dr.Por_IVA <> ambito Then
                    ambito = dr.Por_IVA
                    indiceCtasArticulo += 1
                    If indiceCtasArticulo = 0 Then
                        ReDim ctasArticulo(0)
                        ReDim importesCtasArticulo(0)
                        ReDim ivasCtasArticulo(0)
                    Else
                        ReDim Preserve ctasArticulo(indiceCtasArticulo), importesCtasArticulo(indiceCtasArticulo), ivasCtasArticulo(indiceCtasArticulo)
                    End If

                    CtaCompras = dr.Cuenta_PGC_Compras.Trim
                    If CtaCompras = "" Then
                        CtaCompras = objetoMov.Configuracion.Cta_Compras.Trim
                    End If

                    ctasArticulo(indiceCtasArticulo) = CtaCompras
                    ivasCtasArticulo(indiceCtasArticulo) = dr.Por_IVA
                    importesCtasArticulo(indiceCtasArticulo) = dr.Total
                Else
                    importesCtasArticulo(indiceCtasArticulo) += dr.Total
                End If
            Next
        End If

        'COMPROBACION SI BASES ERRONEAS FRA.
        For i = 0 To 99
            ' Sums the split amounts that carry this rate and compares the sum with the rounded
            ' invoice base of the slot. totbase is reset at the end of each slot.
            If F22(i) <> 0 OrElse D22(i) <> 0 Then
                totalFraLocal = F22(i)
                totalFraLocal = CDec(CapaUtil.zDecimales.bDecPrecioParaTotal(totalFraLocal))
                For x = 0 To indiceCtasArticulo
                    If ivasCtasArticulo(x) = D22(i) Then
                        totbase += importesCtasArticulo(x)
                    End If
                Next
                If totbase <> totalFraLocal AndAlso totbase <> 0 Then
                    ' Lines are scaled in proportion when their sum differs from the invoice base.
                    ' Example: base 90 with lines of 60 and 40 gives a ratio of 0.9, so pctAplicar
                    ' is 10 and the lines become 54 and 36. A rate whose lines sum to zero is not
                    ' scaled.
                    pctAplicar = totalFraLocal / totbase
                    ' The ratio is rounded to 4 decimals, so the scaled lines can still miss the
                    ' base by a few cents. The next pass corrects that.
                    pctAplicar = CDec(CapaUtil.zDecimales.bDec(pctAplicar, 4))
                    pctAplicar = (1 - pctAplicar) * 100
                    For y = 0 To indiceCtasArticulo
                        If ivasCtasArticulo(y) = D22(i) Then
                            ' Each matching line is cut by pctAplicar percent and rounded. A ratio
                            ' above 1 gives a negative pctAplicar, and the lines grow instead.
                            totbase = (importesCtasArticulo(y) * pctAplicar) / 100
                            totbase = importesCtasArticulo(y) - totbase
                            ImportedeBaseConIVA = CapaUtil.zDecimales.bDecPrecioParaTotal(totbase)
                            importesCtasArticulo(y) = CDec(ImportedeBaseConIVA)
                        End If
                    Next
                End If
            End If
            totbase = 0
            totalFraLocal = 0
        Next


        'DIFERENCIAS DE BASES
        totbase = 0
        ' After scaling, the leftover difference of each rate goes to that rate's last split
        ' entry. For example, a base of 100.00 with scaled lines summing to 99.99 gives diferencia
        ' -0.01, and the last line rises by one cent.
        For i = 0 To 99
            If F22(i) <> 0 OrElse D22(i) <> 0 Then
                totalFraLocal = F22(i)
                totalFraLocal = CDec(CapaUtil.zDecimales.bDecPrecioParaTotal(totalFraLocal))
                For x = 0 To indiceCtasArticulo
                    If ivasCtasArticulo(x) = D22(i) Then
                        totbase += importesCtasArticulo(x)
                    End If
                Next
                If totbase <> totalFraLocal AndAlso totbase <> 0 Then
                    diferencia = 0
                    diferencia = totbase - totalFraLocal
                    For x = 0 To indiceCtasArticulo
                        If ivasCtasArticulo(x) = D22(i) Then
                            ' When this loop finishes, aplicarDiferencia is the highest index
                            ' whose rate matches the slot.
                            aplicarDiferencia = x
                        End If
                    Next
                    importesCtasArticulo(aplicarDiferencia) -= diferencia

                End If
            End If
            totbase = 0
            totalFraLocal = 0
        Next

    End Sub

End Class
