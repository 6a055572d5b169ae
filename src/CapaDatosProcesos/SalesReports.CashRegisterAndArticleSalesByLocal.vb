' Fills in-memory report tables for three listings: per-terminal daily totals with a VAT
' breakdown, cash totals by payment method, and article unit sales spread over up to five locals.
' Each routine walks rows that are already loaded or fetched through Ta.FillMasivo. It accumulates
' values in fixed 100-slot or 5-slot arrays and writes a report row whenever a grouping key
' changes, plus once more after the loop. Row numbers come from running counters (INum, VIva,
' CaptaDivisas, NumeroLineas) that grow with every row added. GenerarDatos is the only routine
' here that sets report parameters and binds its table; the other two only fill their class's
' tables.
Imports CapaUtil
Imports CapaDatosProcesos.DsInformesDos
Imports CapaDatos.DsCaja

Partial Public Class SalesReports
    Partial Public Class CashRegisterReport
        Inherits ParameterListing
        ''' <summary>
        ''' Receives one summary row per terminal-and-type group from BuildDailySummaryTaxLines,
        ''' numbered by INum.
        ''' </summary>
        Private DtInfGeneral As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' Receives one row per VAT rate within each group, numbered by VIva.
        ''' </summary>
        Private DtIVADinamico As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Neither counter is reset by BuildDailySummaryTaxLines, so repeated calls continue the
        ''' numbering instead of restarting at 1.
        ''' </summary>
        Private INum As Integer
        Private VIva As Integer

        '----------------------------------------------------------------------------
        ' Graba los datos para IVA. Emite Total Global
        '----------------------------------------------------------------------------
        Private Sub BuildDailySummaryTaxLines(Tabla As DtResumenDiarioDataTable, TotalArqueo As Decimal)
            ' Holds the Tipo of the previous row. Together with Terminal it forms the grouping
            ' key, and 0 means no row has been seen yet.
            Dim LineasGrabadas As Integer
            Dim I As Integer
            Dim U As Integer
            Dim FilaNueva As Integer
            ' Running total of Total_Documento for the current group.
            Dim K As Decimal
            'Num. de Tickets
            Dim L As Decimal
            Dim Terminal As Decimal
            ' Parallel slot arrays, one slot per distinct VAT rate in the current group: IVA holds
            ' the rate, and TotalBase and TotalImporteIVA hold the sums. Slots fill from 0 upward
            ' without gaps, so a group can hold at most 100 distinct rates.
            Dim TotalBase(99) As Decimal
            Dim IVA(99) As Decimal
            Dim TotalImporteIVA(99) As Decimal
            Dim PosicionIVA As Integer
            Terminal = 0
            LineasGrabadas = 0
            Dim PrimerDocumento As String
            Dim UltimoDocumento As String
            Dim UltimoNumero As Decimal
            Dim Descripcion As String
            Dim Fila As DtResumenDiarioRow
            PrimerDocumento = ""
            UltimoDocumento = ""
            Descripcion = ""
            ' Rows must arrive ordered by Terminal and then Tipo. A group closes only when either
            ' value differs from the previous row, so one pair split across non-adjacent rows
            ' yields separate summary rows.
            For Each Fila In Tabla
                If PrimerDocumento.Trim = "" Then
                    PrimerDocumento = Fila.NumInicial
                End If
                ' Each side of the break test requires the previous value to be positive, so the
                ' first row never closes a group. For example, rows
                ' (T1,Tipo1),(T1,Tipo1),(T1,Tipo2) close one group on the third row, with K and L
                ' summed over the first two.
                If (Terminal > 0 AndAlso Fila.Terminal <> Terminal) Or (LineasGrabadas > 0 AndAlso Fila.Tipo <> LineasGrabadas) Then
                    INum = INum + 1
                    ' Writes the closed group: K as document total, L as ticket count, the
                    ' caller's TotalArqueo repeated on every row, and the previous Tipo, first and
                    ' last document numbers and description.
                    DtInfGeneral.AddGeneralRow(INum, zSQL.FechaMinima, K, L, Terminal,
                                      TotalArqueo, 0, 0, 0, 0, 0, 0, LineasGrabadas, 0, 0, 0, 0,
                                      PrimerDocumento, UltimoDocumento, Descripcion, "", "", "", "", "", "", "")
                    K = 0
                    L = 0
                    ' The current row opens the new group, so its NumInicial becomes the group's
                    ' first document.
                    PrimerDocumento = Fila.NumInicial
                    UltimoDocumento = ""
                    ' Writes one VAT row per occupied slot, tagged with the group's Tipo and
                    ' Terminal. CInt rounds TotalArqueo to a whole number for this column.
                    For U = 0 To 99
                        If TotalBase(U) <> 0 Then
                            VIva = VIva + 1
                            DtIVADinamico.AddIvaRow(VIva, _
                            zSQL.FechaMinima, IVA(U), _
                            TotalBase(U), TotalImporteIVA(U), _
                            LineasGrabadas, CInt(TotalArqueo), _
                            0, NombreImpuesto, "", "", Terminal)
                        End If
                    Next
                    ' All three arrays must be cleared, because the slot search below treats any
                    ' nonzero base as occupied and matches slots by rate.
                    For FilaNueva = 0 To 99
                        TotalBase(FilaNueva) = 0
                        IVA(FilaNueva) = 0
                        TotalImporteIVA(FilaNueva) = 0
                    Next
                End If
                K = K + Fila.Total_Documento
                L = L + Fila.NumTic
                ' Keeps the NumFinal whose six characters from index 7 form the highest number. If
                ' the kept value has 000120 there and the row has 000095, the kept value stays. A
                ' non-numeric kept value counts as 0, so any row replaces it. The row's own
                ' NumFinal goes straight to CDec, so it must be at least 13 characters with digits
                ' in that span.
                If UltimoDocumento <> "" Then
                    If IsNumeric(UltimoDocumento.Substring(7, 6)) Then
                        UltimoNumero = CDec(UltimoDocumento.Substring(7, 6))
                    Else
                        UltimoNumero = 0
                    End If
                    If CDec(Fila.NumFinal.Substring(7, 6)) > UltimoNumero Then
                        UltimoDocumento = Fila.NumFinal
                    End If
                Else
                    UltimoDocumento = Fila.NumFinal
                End If
                ' Remembers this row's key for the next break test.
                LineasGrabadas = CInt(Fila.Tipo)
                Terminal = Fila.Terminal
                ' The group keeps the description of its last row. It is blank when it has no description.
                If Not Fila.IsDescripcionNull Then
                    Descripcion = Fila.Descripcion
                Else
                    Descripcion = ""
                End If
                ' The scan stops at the slot that already holds this rate; otherwise it ends just
                ' past the last occupied slot. With slots (21, base 100) and (10, base 50), rate 4
                ' gets new position 2 and rate 10 gets 1. A rate of 0 matches the first empty
                ' slot, since empty slots hold rate 0.
                If Fila.Base1 <> 0 Then
                    PosicionIVA = 0
                    For I = 0 To 99
                        If IVA(I) = Fila.IVA1 Then
                            PosicionIVA = I
                            Exit For
                        End If
                        If TotalBase(I) <> 0 Then PosicionIVA = I + 1
                    Next
                    IVA(PosicionIVA) = Fila.IVA1
                    TotalBase(PosicionIVA) = TotalBase(PosicionIVA) + Fila.Base1
                    TotalImporteIVA(PosicionIVA) = TotalImporteIVA(PosicionIVA) + Fila.Importe_IVA1
                End If
                ' Pairs 2 to 5 use the same slot search and accumulation. A pair with zero base is
                ' skipped even if its VAT amount is nonzero.
                If Fila.Base2 <> 0 Then
                    PosicionIVA = 0
                    For I = 0 To 99
                        If IVA(I) = Fila.IVA2 Then
                            PosicionIVA = I
                            Exit For
                        End If
                        If TotalBase(I) <> 0 Then PosicionIVA = I + 1
                    Next
                    IVA(PosicionIVA) = Fila.IVA2
                    TotalBase(PosicionIVA) = TotalBase(PosicionIVA) + Fila.Base2
                    TotalImporteIVA(PosicionIVA) = TotalImporteIVA(PosicionIVA) + Fila.Importe_IVA2
                End If
                If Fila.Base3 <> 0 Then
                    PosicionIVA = 0
                    For I = 0 To 99
                        If IVA(I) = Fila.IVA3 Then
                            PosicionIVA = I
                            Exit For
                        End If
                        If TotalBase(I) <> 0 Then PosicionIVA = I + 1
                    Next
                    IVA(PosicionIVA) = Fila.IVA3
                    TotalBase(PosicionIVA) = TotalBase(PosicionIVA) + Fila.Base3
                    TotalImporteIVA(PosicionIVA) = TotalImporteIVA(PosicionIVA) + Fila.Importe_IVA3
                End If
                If Fila.Base4 <> 0 Then
                    PosicionIVA = 0
                    For I = 0 To 99
                        If IVA(I) = Fila.IVA4 Then
                            PosicionIVA = I
                            Exit For
                        End If
                        If TotalBase(I) <> 0 Then PosicionIVA = I + 1
                    Next
                    IVA(PosicionIVA) = Fila.IVA4
                    TotalBase(PosicionIVA) = TotalBase(PosicionIVA) + Fila.Base4
                    TotalImporteIVA(PosicionIVA) = TotalImporteIVA(PosicionIVA) + Fila.Importe_IVA4
                End If
                If Fila.Base5 <> 0 Then
                    PosicionIVA = 0
                    For I = 0 To 99
                        If IVA(I) = Fila.IVA5 Then
                            PosicionIVA = I
                            Exit For
                        End If
                        If TotalBase(I) <> 0 Then PosicionIVA = I + 1
                    Next
                    IVA(PosicionIVA) = Fila.IVA5
                    TotalBase(PosicionIVA) = TotalBase(PosicionIVA) + Fila.Base5
                    TotalImporteIVA(PosicionIVA) = TotalImporteIVA(PosicionIVA) + Fila.Importe_IVA5
                End If

            Next
            ' Flushes the last group, but only when both its Terminal and Tipo are positive. A
            ' trailing group with either at 0, or an empty table, writes nothing.
            If Terminal > 0 AndAlso LineasGrabadas > 0 Then
                INum = INum + 1
                DtInfGeneral.AddGeneralRow(INum, zSQL.FechaMinima, K, L, Terminal,
                                  TotalArqueo, 0, 0, 0, 0, 0, 0, LineasGrabadas, 0, 0, 0, 0, PrimerDocumento, UltimoDocumento,
                                  Descripcion, "", "", "", "", "", "", "")
                K = 0
                L = 0
                PrimerDocumento = ""
                UltimoDocumento = ""

                For U = 0 To 99
                    If TotalBase(U) <> 0 Then
                        VIva = VIva + 1
                        DtIVADinamico.AddIvaRow(VIva, zSQL.FechaMinima, IVA(U), TotalBase(U), TotalImporteIVA(U), LineasGrabadas, CInt(TotalArqueo), 0, NombreImpuesto, "", "", Terminal)
                    End If
                Next
                For U = 0 To 99
                    TotalBase(U) = 0
                    IVA(U) = 0
                    TotalImporteIVA(U) = 0
                Next
            End If
        End Sub

    End Class

    Partial Public Class CashByPaymentReport
        Inherits ParameterListing
        ''' <summary>
        ''' Rows per payment method and terminal, cleared at the start of each
        ''' BuildCashByPaymentLines call.
        ''' </summary>
        Private DtInfTel As New DsInformes.FpDataTable

        '----------------------------------------------------------------------------
        ' Grabamos Totales por Formas de Pago
        '----------------------------------------------------------------------------
        Private Sub BuildCashByPaymentLines()
            Dim TablaCaja As New DsInformesTres.DtCajaSubFPDataTable
            Dim Fila As DsInformesTres.DtCajaSubFPRow
            Dim TablaI As New Caja_LineasDataTable
            Dim Fila1 As Caja_LineasRow
            ' Arrays are indexed directly by payment method code, so codes must lie in 0 to 99.
            ' Slot 0 is never written out because every flush loop starts at 1, and FormaPago(I) >
            ' 0 marks a used slot.
            Dim FormaPago(99) As Decimal
            Dim Descripcion(99) As String
            Dim Importe(99) As Decimal
            Dim NumOperaciones(99) As Decimal
            Dim ElIndice As Decimal
            Dim FiltroNumLinea As String
            Dim I As Integer
            ' Row number for DtInfTel, running through both passes without reset.
            Dim CaptaDivisas As Decimal
            Dim NumConcepto As Integer
            ElIndice = -1
            CaptaDivisas = 0
            DtInfTel.Clear()

            ' Both queries below use this same date-and-terminal filter.
            FiltroNumLinea = String.Concat("Fecha = ", ParametroSQL("Fecha"), " AND Terminal = ", ParametroSQL("Terminal"))
            Ta.FillMasivo(TablaI, "*", "Caja_Lineas", FiltroNumLinea, "FormaPago", False, True, "")

            ' ElIndice holds the previous row's terminal. A value of 0 means no row has been seen,
            ' so the first line row triggers no flush.
            ElIndice = 0

            For Each Fila1 In TablaI.Select
                ' On a terminal change, writes one row per used payment method for the previous
                ' terminal, then clears the slots.
                If ElIndice <> 0 And Fila1.Terminal <> ElIndice Then
                    For I = 1 To 99
                        If FormaPago(I) > 0 Then
                            CaptaDivisas = CaptaDivisas + 1
                            DtInfTel.AddFpRow(CaptaDivisas, zSQL.FechaMinima,
                                      NumOperaciones(I), Importe(I), FormaPago(I),
                                      0, 0, 0, Descripcion(I), " ", " ", ElIndice)
                        End If
                    Next
                    For I = 1 To 99
                        FormaPago(I) = 0
                        Descripcion(I) = ""
                        Importe(I) = 0
                        NumOperaciones(I) = 0
                    Next
                End If
                Dim Espos As Integer
                Dim NumConceptoCadena As String
                ' For concepts 101 and 106, the operation count is the number before the first
                ' space in Concepto: "3 abc" counts 3. With no space, or a space at index 0, it
                ' counts 0, and a non-numeric prefix makes CInt throw. Every other concept counts
                ' as one operation.
                If Fila1.Num_Concepto = 101 Or Fila1.Num_Concepto = 106 Then
                    Espos = Fila1.Concepto.IndexOf(" "c)
                    If Espos > 0 Then
                        NumConceptoCadena = Fila1.Concepto.Substring(0, Espos)
                    Else
                        NumConceptoCadena = "0"
                    End If
                    NumConcepto = CInt(NumConceptoCadena)
                Else
                    NumConcepto = 1
                End If

                ' Net amount per method is entries minus exits. The description kept is the last
                ' one seen for that code.
                FormaPago(CInt(Fila1.FormaPago)) = Fila1.FormaPago
                Descripcion(CInt(Fila1.FormaPago)) = Fila1.Desc_FormaPago
                Importe(CInt(Fila1.FormaPago)) += Fila1.Importe_Entrada
                Importe(CInt(Fila1.FormaPago)) -= Fila1.Importe_Salida
                NumOperaciones(CInt(Fila1.FormaPago)) += NumConcepto
                ElIndice = Fila1.Terminal
            Next
            ' Flushes the last terminal of the line pass, then clears the slots so the sub-line
            ' pass starts empty.
            For I = 1 To 99
                If FormaPago(I) > 0 Then
                    CaptaDivisas = CaptaDivisas + 1
                    DtInfTel.AddFpRow(CaptaDivisas, zSQL.FechaMinima,
                              NumOperaciones(I), Importe(I), FormaPago(I),
                              0, 0, 0, Descripcion(I), " ", " ", ElIndice)
                End If
            Next
            For I = 1 To 99
                FormaPago(I) = 0
                Descripcion(I) = ""
                Importe(I) = 0
                NumOperaciones(I) = 0
            Next

            ' With -1, the first sub-line row passes the change test and flushes the
            ' already-cleared slots, which writes nothing.
            ElIndice = -1
            ' The second pass reads Caja_SubLineas: each row counts as one operation and adds its
            ' Importe to its method's slot.
            Ta.FillMasivo(TablaCaja, "FormaPago, DescripcionFP, Importe, Terminal", "Caja_SubLineas", FiltroNumLinea, "FormaPago", False, True, "")

            For Each Fila In TablaCaja.Select
                If ElIndice <> 0 And Fila.Terminal <> ElIndice Then
                    For I = 1 To 99
                        If FormaPago(I) > 0 Then
                            CaptaDivisas = CaptaDivisas + 1
                            DtInfTel.AddFpRow(CaptaDivisas, zSQL.FechaMinima,
                                      NumOperaciones(I), Importe(I), FormaPago(I),
                                      0, 0, 0, Descripcion(I), " ", " ", ElIndice)
                        End If
                    Next
                    For I = 1 To 99
                        FormaPago(I) = 0
                        Descripcion(I) = ""
                        Importe(I) = 0
                        NumOperaciones(I) = 0
                    Next
                End If
                FormaPago(CInt(Fila.FormaPago)) = Fila.FormaPago
                Descripcion(CInt(Fila.FormaPago)) = Fila.DescripcionFP
                Importe(CInt(Fila.FormaPago)) += Fila.Importe
                NumOperaciones(CInt(Fila.FormaPago)) += 1
                ElIndice = Fila.Terminal
            Next
            ' Final flush of the sub-line pass. These rows carry 9 in the eighth AddFpRow
            ' argument, while rows flushed on a terminal change inside this pass carry 0.
            For I = 1 To 99
                If FormaPago(I) > 0 Then
                    CaptaDivisas = CaptaDivisas + 1
                    DtInfTel.AddFpRow(CaptaDivisas, zSQL.FechaMinima,
                              NumOperaciones(I), Importe(I), FormaPago(I),
                              0, 0, 9, Descripcion(I), " ", " ", ElIndice)
                End If
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Lists units sold per article, with one quantity column per local for at most five locals.
    ''' Rows for base articles come first, followed by rows for auxiliary combined articles.
    ''' </summary>
    Public Class ArticleSalesByLocalReport
        Inherits ParameterListing

        '----------------------------------------------------------------------------
        ' Genera Datos
        '----------------------------------------------------------------------------
        Protected Overrides Sub GenerarDatos()
            ' Each report row holds five quantity columns (one per local), then department, PLU
            ' and the names.
            Dim tabla As New DsInformes.GeneralDataTable
            Dim Tfiltro, Tfiltro2 As String

            Dim TablaEspecial33 As New CapaDatosProcesos.DsListadosEspeciales.DtEspecial33DataTable
            Dim Columnas As String
            Dim Tablas As String
            Dim Sumas As String

            Dim LocalesSQL As String = ""
            ' An empty local list comes back as "()". It is replaced by a terminal-0 condition so
            ' the filter stays a valid expression.
            LocalesSQL = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("LocalIni"), ParametroDec("LocalFin"), "")
            If LocalesSQL.Trim = "()" Then LocalesSQL = " (Terminal = 0) "
            ' The base-article filter excludes Tipo 4 and restricts by local list, dates, and the
            ' department and PLU ranges.
            Tfiltro = "Tipo <> 4 AND" & LocalesSQL & " AND Fecha >= " & ParametroSQL("FechaIni") & " AND Fecha <= " & ParametroSQL("FechaFin") & " AND Departamento >= " & ParametroSQL("DeparIni") & " AND Departamento <= " & ParametroSQL("DeparFin") & " AND PLU >= " & ParametroSQL("ArtiIni") & " AND PLU <= " & ParametroSQL("ArtiFin")
            Columnas = "dbo.Documentos_Lineas.PLU, dbo.Documentos_Lineas.PLU_Aux_Combinado, dbo.Documentos_Lineas.Tipo_De_Auxiliar, dbo.Documentos_Lineas.Departamento, " & _
              "dbo.Documentos_Lineas.Descripcion_Base, dbo.Documentos_Lineas.Descripcion_Auxiliar, dbo.Documentos_Lineas.Departamento_Aux_Combinado, " & _
              "dbo.Articulos.Descripcion, SUM(dbo.Documentos_Lineas.Unidades) AS Uni, " & _
              "Departamentos_1.Descripcion AS NomDepar, dbo.Departamentos.Descripcion AS NomDeparAux, dbo.Terminales.Codigo_Local"
            Tablas = "dbo.Documentos_Lineas LEFT OUTER JOIN " & _
                            "dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo LEFT OUTER JOIN " & _
                            "dbo.Departamentos ON dbo.Documentos_Lineas.Departamento_Aux_Combinado = dbo.Departamentos.Codigo LEFT OUTER JOIN " & _
                            "dbo.Departamentos AS Departamentos_1 ON dbo.Documentos_Lineas.Departamento = Departamentos_1.Codigo LEFT OUTER JOIN " & _
                            "dbo.Articulos ON dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"
            ' Sumas repeats every non-aggregated column of Columnas, where SUM of Unidades is the
            ' only aggregate. Keep the two lists in step when adding columns.
            Sumas = "dbo.Documentos_Lineas.PLU, dbo.Documentos_Lineas.PLU_Aux_Combinado, dbo.Documentos_Lineas.Tipo_De_Auxiliar, dbo.Documentos_Lineas.Departamento, " & _
              "dbo.Documentos_Lineas.Descripcion_Base, dbo.Documentos_Lineas.Descripcion_Auxiliar, dbo.Documentos_Lineas.Departamento_Aux_Combinado, " & _
              "dbo.Articulos.Descripcion, Departamentos_1.Descripcion, dbo.Departamentos.Descripcion, dbo.Terminales.Codigo_Local"

            Ta.FillMasivo(TablaEspecial33, Columnas, Tablas, Tfiltro, "", False, True, Sumas)
            Dim Fila1 As CapaDatosProcesos.DsListadosEspeciales.DtEspecial33Row
            ' IndiceLocales ends as the index of the last local kept, or -1 when none. It bounds
            ' both output loops.
            Dim IndiceLocales = -1

            Dim Terminal As Decimal = -1
            Dim TerminalCod(4) As Decimal
            Dim TerminalDes(4) As String

            ' Rows sorted by Codigo_Local give distinct locals in ascending order, and the loop
            ' stops once five are kept (index 4), so locals beyond the fifth lowest are not
            ' reported. Terminal holds a local code here and starts at -1, so the first row always
            ' registers.
            For Each Fila1 In TablaEspecial33.Select("", "Codigo_Local")
                If IndiceLocales = 4 Then Exit For
                If Fila1.Codigo_Local <> Terminal Then
                    Terminal = Fila1.Codigo_Local
                    IndiceLocales = IndiceLocales + 1
                    TerminalCod(IndiceLocales) = Terminal
                    TerminalDes(IndiceLocales) = LocalNameResolver.ObtenerDescripcionLocal(Terminal)
                End If
            Next

            Dim NumeroLineas As Decimal
            NumeroLineas = 0
            Dim Linea(4) As Decimal
            Dim NomDepar As String
            Dim Descripcion As String
            Dim lcindex As Integer

            ' Each row puts its units in the column of its local and zeros elsewhere: 7 units at
            ' the third local kept give 0,0,7,0,0. This is why Linea is reset after every row.
            For lcindex = 0 To IndiceLocales
                For Each Fila1 In TablaEspecial33.Select("Codigo_Local = " & TerminalCod(lcindex), "PLU")
                    ' The PLU range is checked again in memory, with ParametroDec reading the same
                    ' ArtiIni and ArtiFin bounds.
                    If Fila1.PLU >= ParametroDec("ArtiIni") And Fila1.PLU <= ParametroDec("ArtiFin") Then

                        NumeroLineas = NumeroLineas + 1
                        If Not Fila1.IsNomDeparNull Then
                            NomDepar = Fila1.NomDepar
                        Else
                            NomDepar = ""
                        End If

                        If Not Fila1.IsDescripcionNull Then
                            Descripcion = Fila1.Descripcion
                        Else
                            Descripcion = ""
                        End If

                        Linea(lcindex) = Fila1.Uni
                        tabla.AddGeneralRow(NumeroLineas, zSQL.FechaMinima,
                                    Linea(0), Linea(1), Linea(2), Linea(3), Linea(4), Fila1.Departamento, Fila1.PLU,
                                    0, 0, 0, 0, 0, 0, 0, 0,
                                    NomDepar, Descripcion, "", "", "", "", "", "", "", "")
                        Linea(0) = 0
                        Linea(1) = 0
                        Linea(2) = 0
                        Linea(3) = 0
                        Linea(4) = 0
                    End If
                Next
            Next

            ' The second query filters on the auxiliary combined department and PLU instead of the
            ' base ones, with the same columns and grouping.
            Tfiltro2 = "Tipo <> 4 AND" & LocalesSQL & " AND Fecha >= " & ParametroSQL("FechaIni") & " AND Fecha <= " & ParametroSQL("FechaFin") & " AND Departamento_Aux_Combinado >= " & ParametroSQL("DeparIni") & " AND Departamento_Aux_Combinado <= " & ParametroSQL("DeparFin") & " AND PLU_Aux_Combinado >= " & ParametroSQL("ArtiIni") & " AND PLU_Aux_Combinado <= " & ParametroSQL("ArtiFin")

            Ta.FillMasivo(TablaEspecial33, Columnas, Tablas, Tfiltro2, "", False, True, Sumas)

            For lcindex = 0 To IndiceLocales

                ' Only rows with an auxiliary PLU are taken, ordered by base PLU. Rows of locals
                ' not kept from the first query are not written.
                For Each Fila1 In TablaEspecial33.Select("Codigo_Local = " & TerminalCod(lcindex) & " AND PLU_Aux_Combinado > 0", "PLU")
                    If Fila1.PLU_Aux_Combinado >= ParametroDec("ArtiIni") And Fila1.PLU_Aux_Combinado <= ParametroDec("ArtiFin") Then

                        NumeroLineas = NumeroLineas + 1
                        If Not Fila1.IsNomDeparAuxNull Then
                            NomDepar = Fila1.NomDeparAux
                        Else
                            NomDepar = ""
                        End If

                        If Not Fila1.IsDescripcion_AuxiliarNull Then
                            Descripcion = Fila1.Descripcion_Auxiliar
                        Else
                            Descripcion = ""
                        End If

                        Linea(lcindex) = Fila1.Uni
                        ' Auxiliary rows use the combined department, combined PLU, auxiliary
                        ' department name and auxiliary description. NumeroLineas continues from
                        ' the first pass.
                        tabla.AddGeneralRow(NumeroLineas, zSQL.FechaMinima,
                                    Linea(0), Linea(1), Linea(2), Linea(3), Linea(4),
                                    Fila1.Departamento_Aux_Combinado, Fila1.PLU_Aux_Combinado, 0, 0, 0, 0, 0, 0, 0, 0, NomDepar, Descripcion,
                                    "", "", "", "", "", "", "", "")

                        Linea(0) = 0
                        Linea(1) = 0
                        Linea(2) = 0
                        Linea(3) = 0
                        Linea(4) = 0
                    End If
                Next

            Next


            AsignarParametro("v1", TituloListado, True)
            AsignarParametro("TerminalInicial", ParametroSQL("LocalIni"), True)
            AsignarParametro("TerminalFinal", ParametroSQL("LocalFin"), True)
            AsignarParametro("FechaInicial", ParametroDate("FechaIni"), True)
            AsignarParametro("FechaFinal", ParametroDate("FechaFin"), True)
            AsignarParametro("ArtiIni", ParametroSQL("ArtiIni"), True)
            AsignarParametro("ArtiFin", ParametroSQL("ArtiFin"), True)
            AsignarParametro("DeparIni", ParametroSQL("DeparIni"), True)
            AsignarParametro("DeparFin", ParametroSQL("DeparFin"), True)

            ' Unused local slots get a single space, so every Local parameter receives a non-null
            ' string.
            If TerminalDes(0) Is Nothing Then TerminalDes(0) = " "
            If TerminalDes(1) Is Nothing Then TerminalDes(1) = " "
            If TerminalDes(2) Is Nothing Then TerminalDes(2) = " "
            If TerminalDes(3) Is Nothing Then TerminalDes(3) = " "
            If TerminalDes(4) Is Nothing Then TerminalDes(4) = " "

            AsignarParametro("Local1", TerminalDes(0), True)
            AsignarParametro("Local2", TerminalDes(1), True)
            AsignarParametro("Local3", TerminalDes(2), True)
            AsignarParametro("Local4", TerminalDes(3), True)
            AsignarParametro("Local5", TerminalDes(4), True)
            EnlazarListado(tabla)
        End Sub

    End Class

End Class
