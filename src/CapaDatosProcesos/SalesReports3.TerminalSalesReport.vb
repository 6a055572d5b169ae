' Builds a per-terminal sales report from sales document headers and their payment lines.
' GenerarDatos builds one filter from the report parameters and uses it for both the headers and
' the payment rows. It stamps each header with its first payment code, then walks the headers in
' terminal order to fill one summary table per tax rate and one per payment code for each
' terminal. ImprimirListado later reads the same three tables to print a text listing, so
' GenerarDatos must fill them first. Both methods rely on the headers being ordered by Terminal,
' then Fecha, then Numero.
Imports System.Data.SqlClient

Imports CapaUtil
Imports CapaDatos


Partial Public Class SalesReports3

    Partial Public Class TerminalSalesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Document headers loaded by GenerarDatos and printed by ImprimirListado; the
        ''' Primera_FormaPago column is set in memory after loading, not read from the query.
        ''' </summary>
        Private TablaCabeceras As New DsInformesPuente.DtDocCabe1DataTable
        ''' <summary>
        ''' Tax summary, one row per terminal and distinct tax rate, filled by the control-break
        ''' loop in GenerarDatos and filtered by Terminal when printing.
        ''' </summary>
        Private TablaResumenIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Payment summary, one row per terminal and payment code (codes 1 to 99), holding the
        ''' number of payment rows and the summed amount.
        ''' </summary>
        Private TablaResumenFp As New DsInformes.FpDataTable

#Region "General"

        ''' <summary>
        ''' Fills TablaCabeceras with the filtered documents, TablaResumenIva with per-terminal tax-rate summaries and
        ''' TablaResumenFp with per-terminal payment summaries. It then binds them as the report and its
        ''' ResumenIva and ResumenFP subreports.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim Terminales As New DsTerminales.TerminalesDataTable
            Dim Documentos As DsInformesPuente.DtDocCabe1Row

            ' Stays empty if OpcionListar is none of 'T', 'L' or 'G'.
            Dim ClausulaWhere As String = ""

            ' ParametroSQL returns values already formatted as SQL literals, which is why they are
            ' compared with quoted strings such as "'T'".
            If ParametroSQL("OpcionListar") = "'T'" Then   ' T por Terminal, L por Línea.


                ' A Turno value of 'T' leaves the shift unfiltered; any other value adds a "Turno
                ' = value" condition.
                If ParametroSQL("Turno") = "'T'" Then
                    ClausulaWhere = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Comanda_Weblink > 1 AND " &
                                    "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                                    "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                    "Fecha <= " & ParametroSQL("FechaFinal")

                Else
                    ClausulaWhere = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Comanda_Weblink > 1 AND " &
                                    "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                                    "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                    "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                                    "Turno = " & ParametroSQL("Turno")

                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ' The terminal bounds are passed as decimals to get a parenthesised condition for
                ' the selected lines. It is joined with "AND " with no space before it, so the
                ' clause must end with a space, as the replacement below does.
                Dim ClauseLines As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Terminales")
                ' An empty list "()" would make the WHERE invalid SQL, so it is replaced by a
                ' condition that matches only terminal 0.
                If ClauseLines.Trim = "()" Then
                    ClauseLines = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    ClausulaWhere = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Comanda_Weblink > 1 AND " & ClauseLines & "AND " &
                                                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                                    "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ClausulaWhere = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Comanda_Weblink > 1 AND " & ClauseLines & "AND " &
                                                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                                    "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                                                    "Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Same pattern as the 'L' branch, but the terminal condition comes from
                ' GroupFilterBuilder, with the same "()" fallback.
                Dim ClauseLines As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Terminales")
                If ClauseLines.Trim = "()" Then
                    ClauseLines = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    ClausulaWhere = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Comanda_Weblink > 1 AND " & ClauseLines & "AND " &
                                                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                                    "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ClausulaWhere = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Comanda_Weblink > 1 AND " & ClauseLines & "AND " &
                                                    "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                                    "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                                                    "Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' The ordering Terminal, Fecha, Numero is required: the summary loop below detects a
            ' new terminal only when the value changes between consecutive rows, and printing
            ' groups dates the same way.
            Ta.FillMasivo(TablaCabeceras, "Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales", "Documentos_Cabecera", ClausulaWhere, "Terminal,Fecha,Numero", False, True)
            Dim FormasDePago As New DsFormasDePago.FormasDePagoDataTable
            Dim Pagos As New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim PagoRow As DsInformesPuente.DtFormasPagoNuevoRow
            Dim Forma As Decimal()
            Dim ForDes As String()
            Dim NumForma As Integer()
            Dim ImpForma As Decimal()

            Dim DesFPago As String = ""

            ' All payment methods are loaded once so that each payment code can be given its
            ' description by a Codigo lookup.
            Ta.FillMasivo(FormasDePago, "*", "FormasDePago", "", "", False, True)
            ' Payment rows are fetched with the same filter as the headers, so they cover the same
            ' set of documents.
            Pagos = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(ClausulaWhere)
            ' These four arrays are indexed directly by payment code, so codes must lie between 0
            ' and 99; only slots 1 to 99 are ever emitted or reset.
            Forma = New Decimal(99) {}
            ForDes = New String(99) {}
            NumForma = New Integer(99) {}
            ImpForma = New Decimal(99) {}
            DesFPago = ""
            Dim Expr As String
            Dim Existe As Boolean
            Dim ClauseWherePago As String
            Dim term, term1 As Integer
            ' For each header, the payment row with the same Serie and Numero and Linea = 1 gives
            ' Primera_FormaPago. If several rows match, the last one wins; if none matches, the
            ' value is 0.
            For Each Documentos In TablaCabeceras.Select
                Existe = False
                ClauseWherePago = String.Format("(Serie = {0}) AND (Numero = {1} AND (Linea=1))", zSQL.Cadena(Documentos.Serie), Documentos.Numero)
                Expr = String.Format("{0}", ClauseWherePago)
                For Each PagoRow In Pagos.Select(Expr)
                    Documentos.Primera_FormaPago = PagoRow.Forma_Pago
                    Existe = True
                Next

                If Existe = False Then
                    Documentos.Primera_FormaPago = 0
                End If
            Next

            ' Clears the Modified row state left by the Primera_FormaPago assignments, so the
            ' table holds only unchanged rows when it is bound.
            TablaCabeceras.AcceptChanges()

            ' These are parallel slot arrays: the tax rate, the summed base and the summed tax. A
            ' slot counts as used while its summed base is nonzero, and they are reset whenever
            ' the terminal changes.
            Dim iva_impIva_base(99) As Decimal
            Dim iva_base(99) As Decimal
            Dim iva_impIva(99) As Decimal
            Dim posicion1 As Integer = 0
            Dim terminal As Decimal
            terminal = 0
            For Each Documentos In TablaCabeceras.Rows
                ' This is a control break: the accumulated terminal is flushed when the next row
                ' belongs to a different terminal. Because terminal starts at 0, nothing is
                ' flushed before the first nonzero terminal has been seen.
                If terminal <> 0 And Documentos.Terminal <> terminal Then
                    For term1 = 0 To 99
                        ' Slots whose summed base is zero, including ones where amounts cancelled
                        ' out, produce no summary row.
                        If iva_base(term1) <> 0 Then
                            TablaResumenIva.AddIvaRow((term1), zSQL.FechaMinima, iva_impIva_base(term1), iva_base(term1), iva_impIva(term1), 0, 0, 0, NombreImpuesto, " ", " ", terminal)
                        End If
                    Next

                    For term1 = 0 To 99
                        iva_impIva_base(term1) = 0
                        iva_base(term1) = 0
                        iva_impIva(term1) = 0
                    Next


                    ' Payments are totalled from Pagos by the Terminal column of the terminal just
                    ' finished, independently of the header rows. Forma marks a code as used,
                    ' NumForma counts rows and ImpForma sums Importe_Pago.
                    Dim Buscapagoterm = Pagos.Select("Terminal =" & terminal)
                    For Each PagoRow In Buscapagoterm
                        Forma(PagoRow.Forma_Pago) = PagoRow.Forma_Pago
                        DesFPago = ""

                        ' Leaves the description empty when the code is not in FormasDePago.
                        For Each FpDes As DsFormasDePago.FormasDePagoRow In FormasDePago.Select("Codigo = '" & PagoRow.Forma_Pago & "'")
                            DesFPago = FpDes.Descripcion
                        Next

                        ForDes(PagoRow.Forma_Pago) = DesFPago
                        NumForma(PagoRow.Forma_Pago) += 1
                        ImpForma(PagoRow.Forma_Pago) += PagoRow.Importe_Pago
                    Next

                    ' Starts at 1, so payment code 0 never produces a summary row.
                    For term1 = 1 To 99
                        If Forma(term1) > 0 Then
                            TablaResumenFp.AddFpRow((term1), zSQL.FechaMinima, Forma(term1), ImpForma(term1), 0, NumForma(term1), 0, 0, ForDes(term1), " ", " ", terminal)
                        End If
                    Next
                    For term1 = 1 To 99
                        Forma(term1) = 0
                        ForDes(term1) = ""
                        NumForma(term1) = 0
                        ImpForma(term1) = 0
                    Next
                End If

                ' Finds a slot for this rate: it uses the first slot whose rate matches, otherwise
                ' the slot just after the last used one. For example, with empty arrays, rate 21
                ' and base 100 go to slot 0. Rate 10 and base 50 then skip slot 0 (base 100) and
                ' land in slot 1. A second rate of 21 matches slot 0 again.
                If Documentos.Base1 <> 0 Then
                    posicion1 = 0
                    For term = 0 To 99
                        If iva_impIva_base(term) = Documentos.IVA1 Then
                            posicion1 = term
                            Exit For
                        End If
                        If iva_base(term) <> 0 Then
                            posicion1 = term + 1
                        End If
                    Next
                    iva_impIva_base(posicion1) = Documentos.IVA1
                    iva_base(posicion1) += Documentos.Base1
                    iva_impIva(posicion1) += Documentos.Importe_IVA1
                End If

                ' Same slot search for the second base and rate pair.
                If Documentos.Base2 <> 0 Then
                    posicion1 = 0
                    For term = 0 To 99
                        If iva_impIva_base(term) = Documentos.IVA2 Then
                            posicion1 = term
                            Exit For
                        End If
                        If iva_base(term) <> 0 Then
                            posicion1 = term + 1
                        End If
                    Next

                    iva_impIva_base(posicion1) = Documentos.IVA2
                    iva_base(posicion1) += Documentos.Base2
                    iva_impIva(posicion1) += Documentos.Importe_IVA2
                End If

                ' Same slot search for the third base and rate pair.
                If Documentos.Base3 <> 0 Then
                    posicion1 = 0
                    For term = 0 To 99
                        If iva_impIva_base(term) = Documentos.IVA3 Then
                            posicion1 = term
                            Exit For
                        End If
                        If iva_base(term) <> 0 Then
                            posicion1 = term + 1
                        End If
                    Next
                    iva_impIva_base(posicion1) = Documentos.IVA3
                    iva_base(posicion1) += Documentos.Base3
                    iva_impIva(posicion1) += Documentos.Importe_IVA3
                End If
                ' Same slot search for the fourth base and rate pair.
                If Documentos.Base4 <> 0 Then
                    posicion1 = 0
                    For term = 0 To 99
                        If iva_impIva_base(term) = Documentos.IVA4 Then
                            posicion1 = term
                            Exit For
                        End If
                        If iva_base(term) <> 0 Then
                            posicion1 = term + 1
                        End If
                    Next
                    iva_impIva_base(posicion1) = Documentos.IVA4
                    iva_base(posicion1) += Documentos.Base4
                    iva_impIva(posicion1) += Documentos.Importe_IVA4
                End If
                ' Same slot search for the fifth base and rate pair.
                If Documentos.Base5 <> 0 Then
                    posicion1 = 0
                    For term = 0 To 99
                        If iva_impIva_base(term) = Documentos.IVA5 Then
                            posicion1 = term
                            Exit For
                        End If
                        If iva_base(term) <> 0 Then
                            posicion1 = term + 1
                        End If
                    Next
                    iva_impIva_base(posicion1) = Documentos.IVA5
                    iva_base(posicion1) += Documentos.Base5
                    iva_impIva(posicion1) += Documentos.Importe_IVA5
                End If

                ' Remembers the current terminal for the change test at the top of the loop.
                terminal = Documentos.Terminal
            Next

            ' Final flush for the last terminal, which the in-loop break never reaches. With no
            ' headers, terminal is still 0 and every slot is empty, so no tax rows are added.
            For term1 = 0 To 99
                If iva_base(term1) <> 0 Then
                    TablaResumenIva.AddIvaRow((term1), zSQL.FechaMinima, iva_impIva_base(term1), iva_base(term1), iva_impIva(term1), 0, 0, 0, NombreImpuesto, " ", " ", terminal)
                End If
            Next


            ' Final payment summary for the last terminal, mirroring the in-loop version. With no
            ' headers, this looks up payments for terminal 0.
            Dim Buscapago = Pagos.Select("Terminal =" & terminal)
            For Each PagoRow In Buscapago
                Forma(PagoRow.Forma_Pago) = PagoRow.Forma_Pago
                DesFPago = ""
                For Each FpDes As DsFormasDePago.FormasDePagoRow In FormasDePago.Select("Codigo = '" & PagoRow.Forma_Pago & "'")
                    DesFPago = FpDes.Descripcion
                Next
                ForDes(PagoRow.Forma_Pago) = DesFPago
                NumForma(PagoRow.Forma_Pago) += 1
                ImpForma(PagoRow.Forma_Pago) += PagoRow.Importe_Pago
            Next
            For term1 = 1 To 99
                If Forma(term1) > 0 Then
                    TablaResumenFp.AddFpRow((term1), zSQL.FechaMinima, Forma(term1), ImpForma(term1), 0, NumForma(term1), 0, 0, ForDes(term1), " ", " ", terminal)
                End If
            Next

            Dim Descr1 As String

            ' The descriptions of the two range bounds are passed as report parameters whichever
            ' OpcionListar was chosen.
            Descr1 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            AsignarParametro("DescTermIni", Descr1)

            Descr1 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            AsignarParametro("DescTermFin", Descr1)

            ' The header table is bound as the main listing, and the two summaries as the
            ' ResumenIva and ResumenFP subreports.
            EnlazarListado(TablaCabeceras)
            EnlazarSublistado("ResumenIva", TablaResumenIva)
            EnlazarSublistado("ResumenFP", TablaResumenFp)

        End Sub

#End Region

#Region "Impresión"

        ''' <summary>
        ''' Prints the report as plain text. It writes a company header, then for each terminal
        ''' found in TablaCabeceras the document lines with totals, its tax summary and its payment
        ''' summary, and finally a closing line.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal vt As zClsListado.VarTrabajo,
                                                ByVal Impresora As PrintSettings,
                                                ByVal Imp As zClsImpresionGeneral)


            Dim Fecha As Date
            Dim Documentos As DsInformesPuente.DtDocCabe1Row
            Dim Num_Document As String
            Dim Base1 As String
            Dim IVA1 As String
            Dim Total1 As String
            Dim Num_Print As String
            Dim Primera_vez As String
            Dim DesFPago As String
            Dim Base_IV As Decimal
            Dim Importe_IVA As Decimal
            Dim Total_Document As Decimal
            Dim Ctbase As Decimal
            Dim CtImporte As Decimal
            Dim CtTotal As Decimal
            Dim Comensales As Integer
            Dim Comensales1 As String
            Dim Propina As Decimal
            Dim Propina1 As String
            Dim TerminalInicial As Integer
            Dim TxtTerminal As String
            Dim Serie As String
            Dim Numero As Decimal
            Dim Num_Imp As Boolean = False
            Dim NumeroDocumentoControlFiscal As Decimal = 0

            Dim LineasCabe As String = ""

            ' When set, the listing number for each terminal is printed in its header.
            If CType(ParametroSQL("HayQueNumerar"), Boolean) Then
                Num_Imp = True
            End If

            ' The line width comes from the printer's character width, with a floor of 56
            ' characters; Ralla is a dash rule of that width.
            vt.Ancho = CType(Impresora.Impresora.Ancho_Caracteres, Integer)

            If vt.Ancho < 56 Then
                vt.Ancho = 56
            End If
            vt.Ralla = New String("-", vt.Ancho)

            ' Cabeceras
            If CType(Parametro("ParamNombreEmp"), String) <> "" Then

                ' The company block (name, address, town, tax id), centred, is printed only when a
                ' company name is supplied.
                vt.Linea = zFormatStr.sString(CType(Parametro("ParamNombreEmp"), String), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(vt.Linea)

                vt.Linea = zFormatStr.sString(CType(Parametro("ParamDireccionEmp"), String), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(vt.Linea)

                vt.Linea = zFormatStr.sString(CType(Parametro("ParamPoblacionEmp"), String), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(vt.Linea)

                vt.Linea = zFormatStr.sString(CType(Parametro("ParamNifEmp"), String), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(vt.Linea)

                Imp.EscribirTexto(" ")

            End If

            ' Collects the distinct terminals in order of first appearance, with TerminalInicial
            ' as the last index. For rows with terminals 3, 3, 5, 7 this gives {3, 5, 7} and index
            ' 2. With no rows the index stays -1, and the print loop runs zero times.
            TerminalInicial = -1
            Dim PrimeraTerminal As Decimal = -1
            Dim TerminalesFichero() As Decimal
            For Each Documentos In TablaCabeceras.Rows
                If Documentos.Terminal <> PrimeraTerminal Then
                    PrimeraTerminal = Documentos.Terminal
                    TerminalInicial = TerminalInicial + 1
                    If TerminalInicial = 0 Then
                        ReDim TerminalesFichero(0)
                    Else
                        ReDim Preserve TerminalesFichero(TerminalInicial)
                    End If
                    TerminalesFichero(TerminalInicial) = PrimeraTerminal
                End If
            Next

            ' A For upper bound is evaluated once, so reassigning TerminalInicial inside the loop
            ' to the listing number does not change how many terminals are printed.
            For term = 0 To TerminalInicial

                Dim iva_impIva As DsInformes.IvaRow
                Dim formasPago As DsInformes.FpRow
                ' Starts at Date's default value, so the first document of each terminal always
                ' prints a date heading.
                Dim FActual As Date = Nothing
                Ctbase = 0
                CtImporte = 0
                CtTotal = 0
                Imp.EscribirTexto(TituloListado)
                Imp.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CType(Parametro("FechaInicial"), Date))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CType(Parametro("FechaFinal"), Date))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5891) & CType(Parametro("Turno"), Object).ToString)
                Imp.EscribirTexto(Traducs.Traducs.Traduc(4270) & CType(TerminalesFichero(term), String))

                TxtTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TerminalesFichero(term))
                Imp.EscribirTexto(TxtTerminal)
                If MostrarHoraImpresion Then
                    Imp.EscribirTexto(Traducs.Traducs.Traduc(5896) & CType(DateTime.Now, Date).ToLongTimeString)
                End If


                If Num_Imp = True Then

                    ' Reuses TerminalInicial to hold the listing number for this terminal.
                    TerminalInicial = TerminalMaintenanceValidator.ObtenerNumeroListado(TerminalesFichero(term))


                    Imp.EscribirTexto(Traducs.Traducs.Traduc(5897) & CType(TerminalInicial, String))

                End If

                Imp.EscribirTexto(vt.Ralla)
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5032) & "                " & Traducs.Traducs.Traduc(4068) & "   " & NombreImpuesto & "     " & Traducs.Traducs.Traduc(3777) & " R FP")
                Imp.EscribirTexto(vt.Ralla)

                ' Scans all headers and keeps those of the current terminal. Within a terminal,
                ' rows are ordered by date, so each date heading appears once.
                For Each Documentos In TablaCabeceras.Rows
                    If Documentos.Terminal = TerminalesFichero(term) Then

                        If Documentos.Fecha <> FActual Then
                            Imp.EscribirTexto(Traducs.Traducs.Traduc(6068) & CType(Documentos.Fecha, String))
                            FActual = Documentos.Fecha
                        End If

                        ' Totals are rebuilt from the five bases and tax amounts rather than read
                        ' from Total_Documento, and Propina is not included. For example, bases
                        ' 100 and 50 with taxes 21 and 5 give 150, 26 and 176.
                        Base_IV = Documentos.Base1 + Documentos.Base2 + Documentos.Base3 + Documentos.Base4 + Documentos.Base5
                        Importe_IVA = Documentos.Importe_IVA1 + Documentos.Importe_IVA2 + Documentos.Importe_IVA3 + Documentos.Importe_IVA4 + Documentos.Importe_IVA5
                        Total_Document = Base_IV + Importe_IVA
                        Num_Document = zFormatStr.sString(Documentos.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        Base1 = zFormatStr.sDecimal(Base_IV, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        IVA1 = zFormatStr.sDecimal(Importe_IVA, zFormatStr.TipoDecimales.Basico, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        Total1 = zFormatStr.sDecimal(Total_Document, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                        Num_Print = zFormatStr.sDecimal(Documentos.Num_Impresiones, zFormatStr.TipoDecimales.Basico, 0, True, False, 1, zFormatStr.TipoAlineado.Derecha)
                        ' The last column shows the Primera_FormaPago that GenerarDatos set, or 0
                        ' when no first payment line was found.
                        Primera_vez = zFormatStr.sDecimal(Documentos.Primera_FormaPago, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Derecha)

                        Imp.EscribirTexto(Num_Document & " " & Base1 & " " & IVA1 & " " & Total1 & " " & Num_Print & " " & Primera_vez)

                        ' Terminal totals are reset at the start of each terminal iteration.
                        Ctbase = Ctbase + Base_IV
                        CtImporte = CtImporte + Importe_IVA
                        CtTotal = CtTotal + Total_Document
                    End If
                Next

                Imp.EscribirTexto(vt.Ralla)
                ' The totals line uses wider fields (10, 8, 10) than the document lines (7, 6, 9).
                Base1 = zFormatStr.sDecimal(Ctbase, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                IVA1 = zFormatStr.sDecimal(CtImporte, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Total1 = zFormatStr.sDecimal(CtTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(Traducs.Traducs.Traduc(3777) & Base1 & " " & IVA1 & " " & Total1)
                Imp.EscribirTexto(vt.Ralla)

                'Resumen de IVa equivalentes

                Imp.EscribirTexto(zFormatStr.sString(Traducs.Traducs.Traduc(6121) & NombreImpuesto, vt.Ancho, zFormatStr.TipoAlineado.Centro))
                Imp.EscribirTexto(" ")
                Imp.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traducs.Traducs.Traduc(4068) & "      " & Traducs.Traducs.Traduc(6122) & " " & NombreImpuesto)
                ' Prints only the tax summary rows whose Terminal matches the current one.
                For Each iva_impIva In TablaResumenIva.Select()
                    If iva_impIva.Terminal = TerminalesFichero(term) Then
                        Base1 = zFormatStr.sDecimal(iva_impIva.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        IVA1 = zFormatStr.sDecimal(iva_impIva.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Total1 = zFormatStr.sDecimal(iva_impIva.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Imp.EscribirTexto(Base1 & "    " & IVA1 & "     " & Total1)
                    End If
                Next

                Imp.EscribirTexto((vt.Ralla))
                Imp.EscribirTexto((zFormatStr.sString(Traducs.Traducs.Traduc(6125), vt.Ancho, zFormatStr.TipoAlineado.Centro)))
                Imp.EscribirTexto((" "))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5251) & "           " & Traducs.Traducs.Traduc(6126) & "    " & Traducs.Traducs.Traduc(3370))

                'Resumen de formas de pago
                Base_IV = 0
                Importe_IVA = 0

                ' Base_IV and Importe_IVA are reused here as the running payment count and amount
                ' for this terminal's TOTAL line.
                For Each formasPago In TablaResumenFp.Select()
                    If formasPago.Terminal = TerminalesFichero(term) Then
                        Num_Print = zFormatStr.sDecimal(formasPago.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        DesFPago = zFormatStr.sString(formasPago.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                        Num_Document = zFormatStr.sDecimal(formasPago.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                        Base1 = zFormatStr.sDecimal(formasPago.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)

                        Imp.EscribirTexto(Num_Print & " " & DesFPago & " " & Num_Document & " " & Base1)

                        Base_IV += formasPago.NumericoInt1
                        Importe_IVA += formasPago.Numerico2


                    End If
                Next


                Imp.EscribirTexto(" ")
                Num_Print = zFormatStr.sDecimal(Base_IV, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                Base1 = zFormatStr.sDecimal(Importe_IVA, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                ' Space(17) pads the label so that the count and amount line up under the payment
                ' columns.
                Imp.EscribirTexto("TOTAL " & Space(17) & " " & Num_Print & " " & Base1)
                Imp.EscribirTexto(vt.Ralla)
                Imp.EscribirTexto(" ")


            Next

            ' The closing line is printed once, after every terminal has been listed.
            vt.Linea = zFormatStr.sString(Traducs.Traducs.Traduc(5900), vt.Ancho, zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(vt.Linea)
        End Sub


#End Region

    End Class

End Class
