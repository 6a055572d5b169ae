' Two nested listing classes handle a per-terminal sales report, one building the data and one
' printing it as fixed-width text. The loader selects type 5 document headers by terminal range,
' list or group and by date range. It fills each document's first payment method and accumulates,
' terminal by terminal, one tax row per distinct rate and one payment row per payment code, plus a
' balancing row when payments differ from document totals. It then binds these tables to the
' listing. The printer reads tables of the same shapes: each terminal gets a header, one line per
' document, a totals line, then that terminal's tax and payment summaries. Both halves need
' document rows grouped by terminal, because each detects a new terminal only when the value
' changes from the previous row.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Partial Public Class ListingDataSource
        Inherits ParameterListing
        ''' <summary>
        ''' Document headers to print, one row per document. Rows of the same terminal must be
        ''' contiguous, and ideally sorted by date within it, or terminals and date headers get
        ''' printed more than once.
        ''' </summary>
        Private TablaCabeceras As New DsInformesPuente.DtDocCabe1DataTable
        ''' <summary>
        ''' Tax summary rows, matched to each terminal's section through their Terminal column.
        ''' </summary>
        Private TablaResumenIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Payment-method summary rows, also filtered per terminal when printed.
        ''' </summary>
        Private TablaResumenFp As New DsInformes.FpDataTable


        ''' <summary>
        ''' Writes the whole listing through zClsImp line by line: the company header once, then one
        ''' block per distinct terminal found in TablaCabeceras, then a closing centred line. With
        ''' no header rows, IMax stays -1, the terminal loop never runs, ArrayTerm is never indexed,
        ''' and only the company header and closing line print.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(VarTrabajo As CapaUtil.zClsListado.VarTrabajo, Configuracion As PrintSettings, zClsImp As CapaUtil.zClsImpresionGeneral)
            Dim Texto As String

            Dim FechaListado As Date

            Dim DtLinea As DsInformesPuente.DtDocCabe1Row

            Dim sCampo2 As String
            Dim sCampo3 As String
            Dim sCampo4 As String
            Dim sCampo5 As String
            Dim sCampo6 As String
            Dim sCampo7 As String

            Dim dBase As Decimal
            Dim dIVA As Decimal
            Dim dTotal As Decimal

            Dim sBase As String
            Dim dTotBase As Decimal

            Dim sIVA As String
            Dim dTotIVA As Decimal

            Dim sTotal As String
            Dim dTotTotal As Decimal

            Dim sTotBase As String

            'Array de terminales
            Dim IMax As Integer
            Dim TerminalFiscal As Integer
            Dim TerminalActual As Decimal
            Dim ArrayTerm() As Decimal

            'HayQueNumerar
            Dim HayQueNumerar As Boolean = False
            Dim CodTerminal As String = ""
            ' When set, each terminal block also prints the listing number obtained for that
            ' terminal.
            If ParametroSQL("HayQueNumerar") Then HayQueNumerar = True

            'Fijamos Ancho Lista
            '----------------------------------
            VarTrabajo.Ancho = Convert.ToInt32(Configuracion.Impresora.Ancho_Caracteres)
            ' Floor of 56 characters. A detail line needs 18+1+7+1+6+1+9+1+1+1+2 = 48 characters,
            ' so the fixed columns always fit even on a narrower printer setting.
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56
            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            'Impresion de datos de la empresa
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                'Impresion del Nombre de la Empresa
                Texto = zFormatStr.sString(Parametro("ParamNombreEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zClsImp.EscribirTexto(Texto)

                'ParamDireccionEmp
                Texto = zFormatStr.sString(Parametro("ParamDireccionEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zClsImp.EscribirTexto(Texto)

                'ParamPoblacionEmp
                Texto = zFormatStr.sString(Parametro("ParamPoblacionEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zClsImp.EscribirTexto(Texto)

                'ParamNifEmp
                Texto = zFormatStr.sString(Parametro("ParamNifEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zClsImp.EscribirTexto(Texto)

                zClsImp.EscribirTexto(" ")
            End If


            'Impresion Orden de Impresion 1
            'Obtenemos Array de Terminales
            '---------------------------------------------------
            IMax = -1
            ' -1 is a sentinel, so the first row always starts a new terminal as long as no
            ' terminal is numbered -1.
            TerminalActual = -1

            For Each DtLinea In TablaCabeceras

                ' Only a change from the previous row adds an entry, so terminals A,A,B,B give
                ' ArrayTerm = {A,B}, but A,B,A would give {A,B,A} and print A's block twice.
                If DtLinea.Terminal <> TerminalActual Then
                    TerminalActual = DtLinea.Terminal
                    IMax = IMax + 1

                    If IMax = 0 Then
                        ' The first entry uses a plain ReDim; later ones use Preserve to keep
                        ' earlier terminals while growing by one.
                        ReDim ArrayTerm(IMax)
                    Else
                        ReDim Preserve ArrayTerm(IMax)
                    End If

                    ArrayTerm(IMax) = TerminalActual
                End If
            Next

            'Mostramos Por terminales
            '-------------------------------------
            Dim IndiceTerm As Integer
            For IndiceTerm = 0 To IMax

                dTotBase = 0
                dTotIVA = 0
                dTotTotal = 0
                ' Resetting to Nothing (the minimum Date) makes the first document of each
                ' terminal always print a date header.
                FechaListado = Nothing

                zClsImp.EscribirTexto(TituloListado)
                zClsImp.EscribirTexto(Traduc(6511) & " : " & CType(Parametro("FechaInicial"), Date))
                zClsImp.EscribirTexto(Traduc(5890) & "   : " & CType(Parametro("FechaFinal"), Date))
                zClsImp.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

                zClsImp.EscribirTexto(Traduc(4270) & ArrayTerm(IndiceTerm))
                ' Holds the terminal description returned for this terminal, printed on the next
                ' line.
                CodTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ArrayTerm(IndiceTerm))

                zClsImp.EscribirTexto(CodTerminal)
                If MostrarHoraImpresion Then
                    zClsImp.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString) 'Hora
                End If

                'Forzamos Numeración por Cada Terminal
                If HayQueNumerar Then
                    ' Obtained once per terminal block, so every terminal in the listing shows its
                    ' own number.
                    TerminalFiscal = TerminalMaintenanceValidator.ObtenerNumeroListado(ArrayTerm(IndiceTerm))
                    zClsImp.EscribirTexto(Traduc(5897) & TerminalFiscal) 'Cod. Fiscal
                End If
                zClsImp.EscribirTexto(VarTrabajo.Ralla)

                ' Column header line. Its fixed spacing is meant to sit over the detail columns
                ' built below, so changing a column width means re-spacing this text too.
                Texto = Traduc(5032) & "                "
                Texto = Texto & Traduc(4068) & "   " & NombreImpuesto & "     " & Traduc(3777) & " R " & Traduc(4189)
                zClsImp.EscribirTexto(Texto)
                zClsImp.EscribirTexto(VarTrabajo.Ralla)

                For Each DtLinea In TablaCabeceras
                    ' Rows are scanned in full for every terminal, and only those belonging to the
                    ' current one are printed.
                    If DtLinea.Terminal = ArrayTerm(IndiceTerm) Then

                        'Ponemos Cabecera Fecha
                        If DtLinea.Fecha <> FechaListado Then
                            ' A header is written only when the date differs from the previous
                            ' printed row, so it appears once per run of equal dates.
                            zClsImp.EscribirTexto(Traduc(6068) & CType(DtLinea.Fecha, Date))
                            FechaListado = DtLinea.Fecha
                        End If

                        'Calculo de totales
                        '--------------------------------------------------
                        'Base
                        dBase = DtLinea.Base1 + DtLinea.Base2 + DtLinea.Base3 + DtLinea.Base4 + DtLinea.Base5
                        'IVA
                        dIVA = DtLinea.Importe_IVA1 + DtLinea.Importe_IVA2 + DtLinea.Importe_IVA3 + DtLinea.Importe_IVA4 + DtLinea.Importe_IVA5
                        'Total
                        dTotal = dBase + dIVA

                        'Creamos cada Fila
                        '--------------------
                        'Numero de documento
                        'Cadena
                        sCampo2 = zFormatStr.sString(DtLinea.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)

                        'Base
                        'Cadena
                        sCampo3 = zFormatStr.sDecimal(dBase, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)

                        'IVA
                        'Cadena
                        sCampo4 = zFormatStr.sDecimal(dIVA, zFormatStr.TipoDecimales.Basico, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)

                        'Total
                        'Cadena
                        sCampo5 = zFormatStr.sDecimal(dTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)

                        'Num. Impre
                        'Cadena
                        sCampo6 = zFormatStr.sDecimal(DtLinea.Num_Impresiones, zFormatStr.TipoDecimales.Basico, 0, True, False, 1, zFormatStr.TipoAlineado.Derecha)

                        'Primera Forma Pago
                        'Cadena
                        sCampo7 = zFormatStr.sDecimal(DtLinea.Primera_FormaPago, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Derecha)

                        'Montamos la linea a mostrar
                        '-------------------------------
                        Texto = sCampo2 & " " & sCampo3 & " " & sCampo4
                        Texto = Texto & " " & sCampo5 & " " & sCampo6 & " " & sCampo7
                        zClsImp.EscribirTexto(Texto)

                        ' Running terminal totals, reset at the start of each terminal block and
                        ' printed on the totals line below.
                        dTotBase = dTotBase + dBase
                        dTotIVA = dTotIVA + dIVA
                        dTotTotal = dTotTotal + dTotal

                    End If
                Next

                'Totalización y Resumen
                '----------------------------------------
                zClsImp.EscribirTexto(VarTrabajo.Ralla)
                ' Totals use wider fields (10, 8 and 10) than the detail columns, leaving room for
                ' larger sums after the label.
                sBase = zFormatStr.sDecimal(dTotBase, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                sIVA = zFormatStr.sDecimal(dTotIVA, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                sTotal = zFormatStr.sDecimal(dTotTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                zClsImp.EscribirTexto(Traduc(3777) & sBase & " " & sIVA & " " & sTotal)

                'Tipos de IVA
                'Impresion Titulo de listado
                zClsImp.EscribirTexto(VarTrabajo.Ralla)
                ' sBase and sIVA are reused here as plain text holders for the title and header
                ' lines of the tax summary.
                sBase = zFormatStr.sString(Traduc(6121) & NombreImpuesto, VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zClsImp.EscribirTexto(sBase)
                zClsImp.EscribirTexto(" ")
                sIVA = "% " & NombreImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto
                zClsImp.EscribirTexto(sIVA)

                For Each DtlTipoIva As DsInformes.IvaRow In TablaResumenIva
                    ' Only tax rows tagged with the current terminal are printed, in the order
                    ' they appear in TablaResumenIva.
                    If DtlTipoIva.Terminal = ArrayTerm(IndiceTerm) Then
                        ' Numerico1 is printed left-aligned under the percentage heading, and
                        ' Numerico2 and Numerico3 right-aligned in the next two columns.
                        sBase = zFormatStr.sDecimal(DtlTipoIva.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        sIVA = zFormatStr.sDecimal(DtlTipoIva.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        sTotal = zFormatStr.sDecimal(DtlTipoIva.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        zClsImp.EscribirTexto(sBase & "    " & sIVA & "     " & sTotal)
                    End If
                Next

                'Formas de Pago
                'Impresion Titulo de listado de Formas de Pago
                zClsImp.EscribirTexto(VarTrabajo.Ralla)
                sBase = zFormatStr.sString(Traduc(6125), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zClsImp.EscribirTexto(sBase)
                zClsImp.EscribirTexto(" ")
                sIVA = Traduc(5251) & "           " & Traduc(6126) & "    " & Traduc(3370)
                zClsImp.EscribirTexto(sIVA)
                ' From here dTotBase counts payments and dTotIVA sums payment amounts; both are
                ' reused after the document totals were already printed.
                dTotBase = 0
                dTotIVA = 0

                For Each TotalPago As DsInformes.FpRow In TablaResumenFp
                    If TotalPago.Terminal = ArrayTerm(IndiceTerm) Then
                        sBase = zFormatStr.sDecimal(TotalPago.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        sIVA = zFormatStr.sString(TotalPago.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                        ' A zero count prints as four blanks instead of 0. This also covers the
                        ' balancing row, which carries no count.
                        If TotalPago.NumericoInt1 = 0 Then
                            sTotal = "    "
                        Else
                            sTotal = zFormatStr.sDecimal(TotalPago.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                        End If

                        sTotBase = zFormatStr.sDecimal(TotalPago.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        zClsImp.EscribirTexto(sBase & " " & sIVA & " " & sTotal & " " & sTotBase)
                        ' NumericoInt1 is summed as a count of payments, so the balancing row adds
                        ' nothing to the count but its amount does enter dTotIVA.
                        dTotBase = dTotBase + TotalPago.NumericoInt1
                        dTotIVA = dTotIVA + TotalPago.Numerico2
                    End If
                Next

                zClsImp.EscribirTexto(" ")
                'Total
                If dTotBase = 0 Then
                    ' As with the detail rows, a zero total count prints as blanks to keep the
                    ' column aligned.
                    sBase = "    "
                Else
                    sBase = zFormatStr.sDecimal(dTotBase, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                End If
                sTotBase = zFormatStr.sDecimal(dTotIVA, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                ' The 17 spaces plus one separator stand in for the code and description columns,
                ' so the count and amount fall under the same columns as the rows above.
                zClsImp.EscribirTexto(Traduc(3777) & Space(17) & " " & sBase & " " & sTotBase)
                zClsImp.EscribirTexto(VarTrabajo.Ralla)
                zClsImp.EscribirTexto(" ")

            Next
            'Total
            sCampo2 = zFormatStr.sString(Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ' Written once after all terminal blocks.
            zClsImp.EscribirTexto(sCampo2)
        End Sub

    End Class

    Partial Public Class ListingDataLoader
        Inherits ParameterListing
        ''' <summary>
        ''' Document headers loaded for the listing. Primera_FormaPago is filled in afterwards,
        ''' because it is not one of the loaded columns.
        ''' </summary>
        Private DtDocumentos As New DsInformesPuente.DtDocCabe1DataTable
        ''' <summary>
        ''' Tax summary rows built per terminal, one per distinct rate with a non-zero base.
        ''' </summary>
        Private DtResumenIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Payment summary rows built per terminal, including an optional code-100 balancing row.
        ''' </summary>
        Private DtResumenFp As New DsInformes.FpDataTable

        ''' <summary>
        ''' Loads the document headers and their payment rows with one filter. It tags each document
        ''' with its first payment method, then walks the documents in order to build the tax and
        ''' payment summaries per terminal. Finally it binds the document table and three sub-tables
        ''' to the listing. The summaries rely on rows arriving grouped by terminal, since totals
        ''' are flushed only when the terminal value changes and once more after the loop.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim DtLinea As DsInformesPuente.DtDocCabe1Row
            Dim tFormasDePago As New CapaDatos.DsFormasDePago.FormasDePagoDataTable
            Dim DtTerminal As New CapaDatos.DsTerminales.TerminalesDataTable
            Dim DtFP As New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim RowFp As DsInformesPuente.DtFormasPagoNuevoRow

            Dim Orden As String
            Dim OrdenTerminales As String = ""
            Dim OrdenGrupo As String = ""
            Dim TotalesIva() As Decimal
            Dim TotalesFp() As Decimal
            Dim TotalesImporte() As Decimal
            Dim IBase1 As Integer
            Dim DatosTerminal() As Decimal
            Dim IvaP As Integer
            Dim CodigoFp() As String
            Dim Numerico() As Integer
            Dim TotFp() As Decimal
            Dim sTotalT As Decimal
            Dim sTerminalTotales As Decimal
            Dim sDiferenciaTotales As Decimal
            Dim TerminalActual As Decimal

            Dim sDescripcion As String = ""
            Dim TiEnc As Boolean
            Dim CadenasFp As String

            'Seleccion TOTALES...
            '-----------------------------------------------------------
            Orden = ""
            'Seleccionamos terminales que nos han pedido...

            If ParametroSQL("OpcionListar") = "'T'" Then
                ' ParametroSQL returns values already formatted for SQL, which is why the option
                ' is compared against the quoted 'T' and the bounds are concatenated directly. If
                ' no option matches, Orden stays empty.
                Orden = "Tipo = 5 AND " &
                        "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal")


            End If

            'Seleccion por Lista...
            'Seleccionamos terminales que nos han pedido...
            If ParametroSQL("OpcionListar") = "'L'" Then

                OrdenTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(CType(ParametroDec("TerminalInicial"), Decimal), CType(ParametroDec("TerminalFinal"), Decimal), "")

                If OrdenTerminales.Trim = "()" Then
                    ' An empty list "()" would leave the expression invalid, so it is replaced
                    ' with a filter that selects only terminal 0.
                    OrdenTerminales = " (Terminal = 0) "
                End If

                ' No spaces surround OrdenTerminales here, so the filter text must carry its own
                ' leading and trailing spaces, as the " (Terminal = 0) " replacement does.
                Orden = "Tipo = 5 AND" & OrdenTerminales & "AND " &
                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                    "Fecha <= " & ParametroSQL("FechaFinal")
            End If

            'Seleccion por Grupo de Terminales...
            If ParametroSQL("OpcionListar") = "'G'" Then

                ' Same pattern as the list option, but the terminal set comes from a group filter,
                ' with the same empty-list replacement and spacing rule.
                OrdenGrupo = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                If OrdenGrupo.Trim = "()" Then
                    OrdenGrupo = " (Terminal = 0) "
                End If

                Orden = "Tipo = 5 AND" & OrdenGrupo & "AND " &
                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                    "Fecha <= " & ParametroSQL("FechaFinal")
            End If

            ' Loads the selected columns of matching document headers with Terminal,Fecha,Numero
            ' as the ordering argument. The terminal-break logic below and the printing both
            ' depend on that grouping by terminal.
            Ta.FillMasivo(DtDocumentos, "Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3," _
                        & "IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales",
                      "Documentos_Cabecera", Orden, "Terminal,Fecha,Numero", False, True, "")

            Ta.FillMasivo(tFormasDePago, "*", "FormasDePago", "", "", False, True, "")
            ' Payment rows are fetched with the same Orden filter, so they cover the same
            ' terminals and dates as the documents.
            DtFP = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(Orden)
            ' Every working array has slots 0..99. Payment codes are used directly as indexes, so
            ' a code above 99 would fall outside them.
            ReDim TotalesIva(99)
            ReDim TotalesFp(99)
            ReDim TotalesImporte(99)
            IBase1 = 0
            ReDim DatosTerminal(99)
            ReDim CodigoFp(99)
            ReDim Numerico(99)
            ReDim TotFp(99)
            sTerminalTotales = 0
            sTotalT = 0
            sDiferenciaTotales = 0
            sDescripcion = ""
            'Primer bucle para sacar una sola FP
            For Each DtLinea In DtDocumentos.Select()
                TiEnc = False
                'Modo de pago
                CadenasFp = String.Format("(Serie = {0}) AND (Numero = {1} AND (Linea=1))", zSQL.Cadena(DtLinea.Serie), DtLinea.Numero)

                For Each RowFp In DtFP.Select(CadenasFp)
                    DtLinea.Primera_FormaPago = RowFp.Forma_Pago
                    TiEnc = True
                Next

                If Not TiEnc Then DtLinea.Primera_FormaPago = 0

            Next

            ' Commits the Primera_FormaPago assignments so that the table no longer holds them as
            ' pending changes before it is bound.
            DtDocumentos.AcceptChanges()
            'bucle para iva y forma de pago

            'Bucle por cada Iva
            '------------------------------------------------------------------

            TerminalActual = 0

            ' Per-document pass. TotalesIva, TotalesFp and TotalesImporte are parallel slots
            ' holding rate, base and tax amount. sTerminalTotales sums Total_Documento for the
            ' current terminal.
            For Each DtLinea In DtDocumentos.Rows

                ' A terminal break is taken only after a non-zero terminal has been seen and the
                ' current row belongs to a different one. It flushes the previous terminal's
                ' totals before this row is added.
                If TerminalActual <> 0 And DtLinea.Terminal <> TerminalActual Then
                    For IvaP = 0 To 99
                        ' Only slots with a non-zero base produce a tax row, tagged with the
                        ' terminal that just ended.
                        If TotalesFp(IvaP) <> 0 Then DtResumenIva.AddIvaRow(IvaP, zSQL.FechaMinima(), TotalesIva(IvaP), TotalesFp(IvaP), TotalesImporte(IvaP), 0, 0, 0, NombreImpuesto, " ", " ", TerminalActual)
                    Next
                    For IvaP = 0 To 99
                        TotalesIva(IvaP) = 0
                        TotalesFp(IvaP) = 0
                        TotalesImporte(IvaP) = 0
                    Next
                    ' Builds the payment summary for the ending terminal from its payment rows.
                    ' Each code slot stores the code itself, its description, a count and an
                    ' amount, and sTotalT adds up everything paid.
                    For Each RowFp In DtFP.Select("Terminal =" & TerminalActual)
                        DatosTerminal(CType(RowFp.Forma_Pago, Integer)) = RowFp.Forma_Pago
                        sDescripcion = String.Empty
                        ' The description is the last FormasDePago row whose Codigo matches; it
                        ' stays empty when none does.
                        For Each dtLineFp As CapaDatos.DsFormasDePago.FormasDePagoRow In tFormasDePago.Select("Codigo = '" & RowFp.Forma_Pago & "'")
                            sDescripcion = dtLineFp.Descripcion
                        Next
                        CodigoFp(CType(RowFp.Forma_Pago, Integer)) = sDescripcion
                        Numerico(CType(RowFp.Forma_Pago, Integer)) += 1
                        TotFp(CType(RowFp.Forma_Pago, Integer)) += RowFp.Importe_Pago
                        sTotalT += RowFp.Importe_Pago
                    Next
                    ' Slot 0 is skipped, so payments with code 0 never get their own row, although
                    ' their amounts are already in sTotalT.
                    For IvaP = 1 To 99
                        If DatosTerminal(IvaP) > 0 Then
                            DtResumenFp.AddFpRow(IvaP, zSQL.FechaMinima(), DatosTerminal(IvaP), TotFp(IvaP), 0, Numerico(IvaP), 0, 0, CodigoFp(IvaP), " ", " ", TerminalActual)
                        End If
                    Next
                    ' When payments and document totals disagree, a row with code 100 records
                    ' documents minus payments. Example: documents 120.00 and payments 115.00 give
                    ' a balancing amount of 5.00.
                    If sTotalT <> sTerminalTotales Then
                        sDiferenciaTotales = sTerminalTotales - sTotalT
                        DtResumenFp.AddFpRow(100, zSQL.FechaMinima(), 0, sDiferenciaTotales, 0, 0, 0, 0, Traduc(5889), " ", " ", TerminalActual)
                    End If
                    sTerminalTotales = 0
                    sTotalT = 0
                    ' Clears slots 1..99 for the next terminal. Slot 0 is left as it was, which is
                    ' harmless because slot 0 is never emitted.
                    For IvaP = 1 To 99
                        DatosTerminal(IvaP) = 0
                        CodigoFp(IvaP) = String.Empty
                        Numerico(IvaP) = 0
                        TotFp(IvaP) = 0
                    Next

                End If

                If DtLinea.Base1 <> 0 Then
                    'Calculamos el Numero Iva que corresponde
                    '---------------------------------------------------------
                    IBase1 = 0
                    ' Finds the slot for this rate. The loop stops at the first slot already
                    ' holding the same rate; otherwise IBase1 ends one past the last slot with a
                    ' non-zero base. Example: slot 0 has rate 10 and slot 1 has rate 21; a line at
                    ' rate 4 matches neither, so IBase1=2 and a new slot opens. A later line at
                    ' rate 21 stops at slot 1.
                    For IvaP = 0 To 99
                        If TotalesIva(IvaP) = DtLinea.IVA1 Then
                            IBase1 = IvaP
                            Exit For
                        Else
                            If TotalesFp(IvaP) <> 0 Then
                                IBase1 = IvaP + 1
                            End If
                        End If
                    Next
                    ' The rate is written to the chosen slot, and the base and tax amount are
                    ' added to it. The same lookup is repeated below for slots 2 to 5 of the
                    ' document.
                    TotalesIva(IBase1) = DtLinea.IVA1
                    TotalesFp(IBase1) += DtLinea.Base1
                    TotalesImporte(IBase1) += DtLinea.Importe_IVA1
                End If

                If DtLinea.Base2 <> 0 Then
                    'Calculamos el Numero Iva que corresponde
                    '---------------------------------------------------------
                    IBase1 = 0
                    For IvaP = 0 To 99
                        If TotalesIva(IvaP) = DtLinea.IVA2 Then
                            IBase1 = IvaP
                            Exit For
                        Else
                            If TotalesFp(IvaP) <> 0 Then
                                IBase1 = IvaP + 1
                            End If
                        End If
                    Next
                    TotalesIva(IBase1) = DtLinea.IVA2
                    TotalesFp(IBase1) += DtLinea.Base2
                    TotalesImporte(IBase1) += DtLinea.Importe_IVA2
                End If

                If DtLinea.Base3 <> 0 Then
                    'Calculamos el Numero Iva que corresponde
                    '---------------------------------------------------------
                    IBase1 = 0
                    For IvaP = 0 To 99
                        If TotalesIva(IvaP) = DtLinea.IVA3 Then
                            IBase1 = IvaP
                            Exit For
                        Else
                            If TotalesFp(IvaP) <> 0 Then
                                IBase1 = IvaP + 1
                            End If
                        End If
                    Next
                    TotalesIva(IBase1) = DtLinea.IVA3
                    TotalesFp(IBase1) += DtLinea.Base3
                    TotalesImporte(IBase1) += DtLinea.Importe_IVA3
                End If

                If DtLinea.Base4 <> 0 Then
                    'Calculamos el Numero Iva que corresponde
                    '---------------------------------------------------------
                    IBase1 = 0
                    For IvaP = 0 To 99
                        If TotalesIva(IvaP) = DtLinea.IVA4 Then
                            IBase1 = IvaP
                            Exit For
                        Else
                            If TotalesFp(IvaP) <> 0 Then
                                IBase1 = IvaP + 1
                            End If
                        End If
                    Next
                    TotalesIva(IBase1) = DtLinea.IVA4
                    TotalesFp(IBase1) += DtLinea.Base4
                    TotalesImporte(IBase1) += DtLinea.Importe_IVA4
                End If

                If DtLinea.Base5 <> 0 Then
                    'Calculamos el Numero Iva que corresponde
                    '---------------------------------------------------------
                    IBase1 = 0
                    For IvaP = 0 To 99
                        If TotalesIva(IvaP) = DtLinea.IVA5 Then
                            IBase1 = IvaP
                            Exit For
                        Else
                            If TotalesFp(IvaP) <> 0 Then
                                IBase1 = IvaP + 1
                            End If
                        End If
                    Next
                    TotalesIva(IBase1) = DtLinea.IVA5
                    TotalesFp(IBase1) += DtLinea.Base5
                    TotalesImporte(IBase1) += DtLinea.Importe_IVA5
                End If

                ' Updated after the break check, so the next row's comparison sees this row's
                ' terminal.
                sTerminalTotales += DtLinea.Total_Documento
                TerminalActual = DtLinea.Terminal

            Next
            'De salida
            For IvaP = 0 To 99
                If TotalesFp(IvaP) <> 0 Then
                    DtResumenIva.AddIvaRow(IvaP, zSQL.FechaMinima(), TotalesIva(IvaP), TotalesFp(IvaP), TotalesImporte(IvaP), 0, 0, 0, NombreImpuesto, " ", " ", TerminalActual)
                End If
            Next
            ' Repeats the per-terminal payment aggregation for the last terminal. It uses the same
            ' rules as the break block: last description wins and code 0 gets no row.
            For Each RowFp In DtFP.Select("Terminal =" & TerminalActual)
                DatosTerminal(CType(RowFp.Forma_Pago, Integer)) = RowFp.Forma_Pago
                sDescripcion = String.Empty
                For Each dtLineFp As CapaDatos.DsFormasDePago.FormasDePagoRow In tFormasDePago.Select("Codigo = '" & RowFp.Forma_Pago & "'")
                    sDescripcion = dtLineFp.Descripcion
                Next
                CodigoFp(CType(RowFp.Forma_Pago, Integer)) = sDescripcion
                Numerico(CType(RowFp.Forma_Pago, Integer)) += 1
                TotFp(CType(RowFp.Forma_Pago, Integer)) += RowFp.Importe_Pago
                sTotalT += RowFp.Importe_Pago
            Next
            'Creacion de linea de datos de tabla Forma de pago
            '----------------------------------------------------------
            For IvaP = 1 To 99
                If DatosTerminal(IvaP) > 0 Then
                    DtResumenFp.AddFpRow(IvaP, zSQL.FechaMinima(), DatosTerminal(IvaP), TotFp(IvaP), 0, Numerico(IvaP), 0, 0, CodigoFp(IvaP), " ", " ", TerminalActual)
                End If
            Next
            'De cuadre de cierre
            If sTotalT <> sTerminalTotales Then
                sDiferenciaTotales = sTerminalTotales - sTotalT
                DtResumenFp.AddFpRow(100, zSQL.FechaMinima(), 0, sDiferenciaTotales, 0, 0, 0, 0, Traduc(5889), " ", " ", TerminalActual)
            End If


            'Montamos la información de Cierre
            '-------------------------------------------------------
            Ta.FillMasivo(DtTerminal, "*", "Terminales", "", "", False, True, "")

            'Enlazamos con Listado
            EnlazarListado(DtDocumentos)
            ' The sub-table names are the keys the listing uses to find the tax summary, the
            ' payment summary and the terminal data.
            EnlazarSublistado("ResumenIva", DtResumenIva)  'Datos cierre 1
            EnlazarSublistado("ResumenFp", DtResumenFp)  'Datos cierre 2
            EnlazarSublistado("sTerminal", DtTerminal) 'Terminales

        End Sub

    End Class

End Class
