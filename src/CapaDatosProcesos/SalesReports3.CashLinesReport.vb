' Builds the data for a cash summary report over a range of terminals, a date range and optionally
' one shift, then binds four tables to the report and its sub-reports. GenerarDatos first reads
' document headers grouped by terminal, type and VAT rates. It folds them into one total row per
' document type in DsInf1 and per-rate VAT rows in DsIVA. It then rebuilds the filter for cash
' lines, loads DsCajaLineas, and turns selected cash lines and Caja_SubLineas rows into
' payment-method rows in DsInf3. The four class fields are filled only here and bound at the end,
' so binding must come after every fill.
Imports CapaDatos
Imports CapaUtil
Imports Traducs.Traducs

Public Class SalesReports3

    Partial Public Class CashLinesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Main report table. Each row carries a register number, a document type, the summed total
        ''' and ticket count for that type, and the terminal description of the last grouped row of
        ''' that type.
        ''' </summary>
        Private DsInf1 As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' VAT sub-report rows: one per distinct rate with a non-zero base within each document
        ''' type, numbered by their own counter.
        ''' </summary>
        Private DsIVA As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Cash lines that are bound unchanged to the xResumenCaja sub-report.
        ''' </summary>
        Private DsCajaLineas As New CapaDatos.DsCaja.Caja_LineasDataTable
        ''' <summary>
        ''' Payment-method sub-report rows built from cash lines and from Caja_SubLineas rows.
        ''' </summary>
        Private DsInf3 As New DsInformes.FpDataTable

        ''' <summary>
        ''' Fills DsInf1 with one total row per document type, DsIVA with the VAT rates of each type,
        ''' DsCajaLineas with cash lines and DsInf3 with payment-method rows, then binds them. OpcionListar
        ''' picks the terminal filter: 'T' uses the terminal range directly, while 'L' and 'G' build
        ''' a list from that range.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' Receives header subtotals. Each row is one combination of terminal, type, terminal
            ' description and the five VAT rates.
            Dim xResumenDiario As New DsInformesDos.DtResumenDiarioDataTable
            Dim oCabecera As DsInformesDos.DtResumenDiarioRow
            Dim DescTerminal As String = ""
            Dim xSelect As String = ""
            Dim xFrom As String = ""
            Dim xWhere As String = ""
            Dim xGroupBy As String = ""

            ' ParametroSQL values come back SQL-quoted, which is why the comparison uses "'T'"
            ' with the quotes. In 'T' mode the terminal range goes into the filter as plain
            ' bounds.
            If Me.ParametroSQL("OpcionListar") = "'T'" Then 'Todos los terminales
                If Me.ParametroSQL("Turno") = "'T'" Then 'Todos los turnos
                    xWhere = "Terminal >= " & ParametroSQL("TerminalInicial") _
                            & " AND Terminal <= " & ParametroSQL("TerminalFinal") _
                            & " AND Fecha >= " & ParametroSQL("FechaInicial") _
                            & " AND Fecha <= " & ParametroSQL("FechaFinal")

                Else
                    ' For a single shift, documents with Turno 0 are kept as well, so a shift
                    ' value of 2 matches Turno 2 or Turno 0.
                    xWhere = "Terminal >= " & ParametroSQL("TerminalInicial") _
                            & " AND Terminal <= " & ParametroSQL("TerminalFinal") _
                            & " AND Fecha >= " & ParametroSQL("FechaInicial") _
                            & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                            & " AND (Turno = " & ParametroSQL("Turno") _
                            & " OR Turno = 0)"
                End If
            End If

            If Me.ParametroSQL("OpcionListar") = "'L'" Then
                ' 15-08-2020
                'Si había más de un terminal los separaba por comas y no era correcto.

                Dim xTerminales As String = ""
                ' In 'L' mode the terminal condition comes from FiltroLocalesTerminales for the
                ' range, and its result is used as a complete SQL condition.
                xTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty list "()" is not a usable condition, so it is replaced by a condition
                ' on terminal 0 and the query still runs.
                If xTerminales.Trim = "()" Then
                    xTerminales = " (Terminal = 0) "
                End If
                If Me.ParametroSQL("Turno") = "'T'" Then 'Todos los turnos
                    ' The terminal condition is joined directly to "AND", so it must end in a
                    ' space, as the fallback does.
                    xWhere = xTerminales _
                            & "AND Fecha >= " & ParametroSQL("FechaInicial") _
                            & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    xWhere = xTerminales _
                            & "AND Fecha >= " & ParametroSQL("FechaInicial") _
                            & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                            & " AND (Turno = " & ParametroSQL("Turno") _
                            & " OR Turno = 0)"
                End If
            End If

            If Me.ParametroSQL("OpcionListar") = "'G'" Then
                ' 15-08-2020
                'Si había más de un terminal los separaba por comas y no era correcto.

                Dim xTerminales As String = ""
                ' 'G' mode matches 'L' mode except that the terminal condition comes from
                ' ObtenerFiltroGrupoTerminales.
                xTerminales = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")
                If xTerminales.Trim = "()" Then
                    xTerminales = " (Terminal = 0) "
                End If
                If Me.ParametroSQL("Turno") = "'T'" Then 'Todos los turnos
                    xWhere = xTerminales _
                            & "AND Fecha >= " & ParametroSQL("FechaInicial") _
                            & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    xWhere = xTerminales _
                            & "AND Fecha >= " & ParametroSQL("FechaInicial") _
                            & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                            & " AND (Turno = " & ParametroSQL("Turno") _
                            & " OR Turno = 0)"
                End If
            End If

            ' This is appended in every mode, so the header query sees only rows whose
            ' FacturacionBloqueada is 'False'. The cash-line filters built later do not include
            ' it.
            xWhere = xWhere & " AND FacturacionBloqueada = 'False'"

            ' Creo la parte de datos y el where para los Subtotales
            xSelect = ""
            xFrom = ""
            ' IVA1 to IVA5 are selected without aggregation and are part of GROUP BY. Headers with
            ' different rate combinations therefore land in separate rows, while bases, VAT
            ' amounts, totals and counts are summed.
            xSelect = "Documentos_Cabecera.Terminal" _
                      & ", Documentos_Cabecera.Tipo" _
                      & ", MIN(Documentos_Cabecera.Numero_Documento) AS NumInicial" _
                      & ", MAX(Documentos_Cabecera.Numero_Documento) AS NumFinal" _
                      & ", COUNT(*) AS NumTic" _
                      & ", SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento" _
                      & ", Terminales.Descripcion" _
                      & ", Documentos_Cabecera.IVA1" _
                      & ", Documentos_Cabecera.IVA2" _
                      & ", Documentos_Cabecera.IVA3" _
                      & ", Documentos_Cabecera.IVA4" _
                      & ",Documentos_Cabecera.IVA5" _
                      & ", SUM(Documentos_Cabecera.Base1) AS Base1" _
                      & ", SUM(Documentos_Cabecera.Base2) AS Base2" _
                      & ", SUM(Documentos_Cabecera.Base3) AS Base3" _
                      & ",SUM(Documentos_Cabecera.Base4) AS Base4" _
                      & ", SUM(Documentos_Cabecera.Base5) AS Base5" _
                      & ", SUM(Documentos_Cabecera.Importe_IVA1) AS Importe_IVA1" _
                      & ",SUM(Documentos_Cabecera.Importe_IVA2) AS Importe_IVA2" _
                      & ", SUM(Documentos_Cabecera.Importe_IVA3) AS Importe_IVA3" _
                      & ",SUM(Documentos_Cabecera.Importe_IVA4) AS Importe_IVA4" _
                      & ", SUM(Documentos_Cabecera.Importe_IVA5) AS Importe_IVA5"
            ' The left join keeps headers whose terminal has no Terminales row. Their Descripcion
            ' is null and is handled in the loop.
            xFrom = "Documentos_Cabecera LEFT OUTER JOIN Terminales ON Documentos_Cabecera.Terminal = Terminales.Codigo"
            xGroupBy = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Tipo, Terminales.Descripcion," _
                       & " Documentos_Cabecera.IVA5,Documentos_Cabecera.IVA1, Documentos_Cabecera.IVA2," _
                       & " Documentos_Cabecera.IVA3, Documentos_Cabecera.IVA4"


            '-- Leemos los subtotales
            Ta.FillMasivo(xResumenDiario, xSelect, xFrom, xWhere, "Tipo,Terminal,NumInicial", False, True, xGroupBy)

            Dim xRegistro As Integer = 0
            Dim xRegistroIva As Integer = 0
            Dim xBase As Decimal = 0
            Dim xNumTic As Decimal = 0
            Dim zNum As Integer
            ' zBase, zPorcentajeIva and zCuantiaIva are parallel slots, one per distinct VAT rate
            ' within the current document type. Their 100 entries bound how many distinct rates
            ' one type can hold.
            Dim zBase(99) As Decimal
            Dim zPorcentajeIva(99) As Decimal
            Dim zCuantiaIva(99) As Decimal
            Dim xRegIva As Integer = 0
            ' Type of the group being accumulated. The value 0 means no row has been read yet,
            ' which stops the first row from flushing an empty group.
            Dim xTipoDoc As Integer = 0

            For Each oCabecera In xResumenDiario
                ' Rows arrive ordered by Tipo, so a change of Tipo closes the previous type. Its
                ' totals go to DsInf1, its filled rate slots go to DsIVA, and all accumulators
                ' restart. For types 1, 1, 2 the flush happens once, on the third row.
                If xTipoDoc > 0 Then
                    If oCabecera.Tipo <> xTipoDoc Then
                        xRegistro = xRegistro + 1
                        ' xTipoDoc is the 13th argument. DescTerminal still holds the description
                        ' from the previous row, which is the last row of the closing type.
                        DsInf1.AddGeneralRow(xRegistro, zSQL.FechaMinima, xBase, xNumTic,
                        0, 0, 0, 0, 0, 0, 0, 0, xTipoDoc, 0, 0, 0, 0, "", "", DescTerminal, "", "",
                        "", "", "", "", "")
                        xBase = 0
                        xNumTic = 0
                        For zNum = 0 To 99
                            ' Only slots with a non-zero base are written, so a rate whose bases
                            ' cancel out to zero produces no VAT row.
                            If zBase(zNum) <> 0 Then
                                xRegistroIva = xRegistroIva + 1
                                DsIVA.AddIvaRow(xRegistroIva, zSQL.FechaMinima, zPorcentajeIva(zNum), zBase(zNum), zCuantiaIva(zNum), xTipoDoc, 0, 0, NombreImpuesto, "", "", 0)
                            End If
                        Next zNum
                        ' The slots must be cleared before the new type's VAT is added; otherwise
                        ' rates from one type would carry into the next.
                        For xRegIva = 0 To 99
                            zBase(xRegIva) = 0
                            zPorcentajeIva(xRegIva) = 0
                            zCuantiaIva(xRegIva) = 0
                        Next xRegIva

                    End If
                End If

                ' The total and ticket count add up across every terminal and rate combination of
                ' the same type.
                xBase = xBase + oCabecera.Total_Documento
                xNumTic = xNumTic + oCabecera.NumTic
                ' The row's type is stored here so the change test on the next row compares
                ' against this row.
                xTipoDoc = Convert.ToInt32(oCabecera.Tipo)
                ' A null description comes from the left join when the terminal is missing from
                ' Terminales.
                If Not oCabecera.IsDescripcionNull Then
                    DescTerminal = oCabecera.Descripcion
                Else
                    DescTerminal = ""
                End If

                ' ----- Estudiamos el IVA -----

                If oCabecera.Base1 <> 0 Then
                    ' Finds the slot for this rate: the first slot whose stored rate matches, or
                    ' else the slot just after the last one holding a base. With 21% and 10% in
                    ' slots 0 and 1 and a new rate of 4%, the search ends at slot 2. A rate of 0%
                    ' matches the first empty slot, because empty slots hold 0.
                    xRegIva = 0
                    For zNum = 0 To 99
                        If zPorcentajeIva(zNum) = oCabecera.IVA1 Then
                            xRegIva = zNum
                            Exit For
                        Else
                            If zBase(zNum) <> 0 Then
                                xRegIva = zNum + 1
                            End If
                        End If
                    Next zNum
                    zPorcentajeIva(xRegIva) = oCabecera.IVA1
                    zBase(xRegIva) = zBase(xRegIva) + oCabecera.Base1
                    zCuantiaIva(xRegIva) = zCuantiaIva(xRegIva) + oCabecera.Importe_IVA1

                End If
                ' Same slot search and accumulation for the second rate and base pair. The five
                ' blocks differ only in the columns they read.
                If oCabecera.Base2 <> 0 Then
                    xRegIva = 0
                    For zNum = 0 To 99
                        If zPorcentajeIva(zNum) = oCabecera.IVA2 Then
                            xRegIva = zNum
                            Exit For
                        Else
                            If zBase(zNum) <> 0 Then
                                xRegIva = zNum + 1
                            End If
                        End If
                    Next zNum
                    zPorcentajeIva(xRegIva) = oCabecera.IVA2
                    zBase(xRegIva) = zBase(xRegIva) + oCabecera.Base2
                    zCuantiaIva(xRegIva) = zCuantiaIva(xRegIva) + oCabecera.Importe_IVA2

                End If
                If oCabecera.Base3 <> 0 Then
                    xRegIva = 0
                    For zNum = 0 To 99
                        If zPorcentajeIva(zNum) = oCabecera.IVA3 Then
                            xRegIva = zNum
                            Exit For
                        Else
                            If zBase(zNum) <> 0 Then
                                xRegIva = zNum + 1
                            End If
                        End If
                    Next zNum
                    zPorcentajeIva(xRegIva) = oCabecera.IVA3
                    zBase(xRegIva) = zBase(xRegIva) + oCabecera.Base3
                    zCuantiaIva(xRegIva) = zCuantiaIva(xRegIva) + oCabecera.Importe_IVA3

                End If
                If oCabecera.Base4 <> 0 Then
                    xRegIva = 0
                    For zNum = 0 To 99
                        If zPorcentajeIva(zNum) = oCabecera.IVA4 Then
                            xRegIva = zNum
                            Exit For
                        Else
                            If zBase(zNum) <> 0 Then
                                xRegIva = zNum + 1
                            End If
                        End If
                    Next zNum
                    zPorcentajeIva(xRegIva) = oCabecera.IVA4
                    zBase(xRegIva) = zBase(xRegIva) + oCabecera.Base4
                    zCuantiaIva(xRegIva) = zCuantiaIva(xRegIva) + oCabecera.Importe_IVA4

                End If
                If oCabecera.Base5 <> 0 Then
                    xRegIva = 0
                    For zNum = 0 To 99
                        If zPorcentajeIva(zNum) = oCabecera.IVA5 Then
                            xRegIva = zNum
                            Exit For
                        Else
                            If zBase(zNum) <> 0 Then
                                xRegIva = zNum + 1
                            End If
                        End If
                    Next zNum
                    zPorcentajeIva(xRegIva) = oCabecera.IVA5
                    zBase(xRegIva) = zBase(xRegIva) + oCabecera.Base5
                    zCuantiaIva(xRegIva) = zCuantiaIva(xRegIva) + oCabecera.Importe_IVA5

                End If
            Next oCabecera

            ' ----- Impresion del Resumen Diario -----
            If xTipoDoc > 0 Then
                ' After the loop the last type is still pending and is flushed in the same way. If
                ' no header matched, xTipoDoc stays 0 and neither table gets rows.
                xRegistro = xRegistro + 1
                DsInf1.AddGeneralRow(xRegistro, zSQL.FechaMinima, xBase, xNumTic,
                0, 0, 0, 0, 0, 0, 0, 0, xTipoDoc, 0, 0, 0, 0, "", "", DescTerminal, "", "",
                "", "", "", "", "")
                xBase = 0
                xNumTic = 0
                For zNum = 0 To 99
                    If zBase(zNum) <> 0 Then
                        xRegistroIva = xRegistroIva + 1
                        DsIVA.AddIvaRow(xRegistroIva, zSQL.FechaMinima, zPorcentajeIva(zNum), zBase(zNum), zCuantiaIva(zNum), xTipoDoc, 0, 0, NombreImpuesto, "", "", 0)
                    End If
                Next zNum
                For xRegIva = 0 To 99
                    zBase(xRegIva) = 0
                    zPorcentajeIva(xRegIva) = 0
                    zCuantiaIva(xRegIva) = 0
                Next xRegIva
            End If

            ' The filter is rebuilt for the cash tables. Unlike the header filter, a chosen shift
            ' matches only that exact Turno, and FacturacionBloqueada is not added.
            If Me.ParametroSQL("OpcionListar") = "'T'" Then 'Todos los terminales
                If Me.ParametroSQL("Turno") = "'T'" Then 'Todos los turnos
                    xWhere = "Terminal >= " & ParametroSQL("TerminalInicial") _
                   & " AND Terminal <= " & ParametroSQL("TerminalFinal") _
                   & " AND Fecha >= " & ParametroSQL("FechaInicial") _
                   & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    xWhere = "Terminal >= " & ParametroSQL("TerminalInicial") _
                   & " AND Terminal <= " & ParametroSQL("TerminalFinal") _
                   & " AND Fecha >= " & ParametroSQL("FechaInicial") _
                   & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                   & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If Me.ParametroSQL("OpcionListar") = "'L'" Then
                ' 15-08-2020
                'Si había más de un terminal los separaba por comas y no era correcto.

                Dim xTerminales As String = ""
                xTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If xTerminales.Trim = "()" Then
                    xTerminales = " (Terminal = 0) "
                End If
                If Me.ParametroSQL("Turno") = "'T'" Then 'Todos los turnos
                    xWhere = xTerminales _
                   & "AND Fecha >= " & ParametroSQL("FechaInicial") _
                   & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    xWhere = xTerminales _
                   & "AND Fecha >= " & ParametroSQL("FechaInicial") _
                   & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                   & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If Me.ParametroSQL("OpcionListar") = "'G'" Then
                ' 15-08-2020
                'Si había más de un terminal los separaba por comas y no era correcto.

                Dim xTerminales As String = ""
                xTerminales = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If xTerminales.Trim = "()" Then
                    xTerminales = " (Terminal = 0) "
                End If
                If Me.ParametroSQL("Turno") = "'T'" Then 'Todos los turnos

                    xWhere = xTerminales _
                   & "AND Fecha >= " & ParametroSQL("FechaInicial") _
                   & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    xWhere = xTerminales _
                   & "AND Fecha >= " & ParametroSQL("FechaInicial") _
                   & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                   & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            'Restricción que no recupere las lineas de facturación.
            Dim xWhereCajaLineas As String = ""
            ' DsCajaLineas takes every concept except 999 and is bound unchanged as the xResumenCaja
            ' sub-report.
            xWhereCajaLineas = xWhere & " AND Num_Concepto <> " & 999

            ' Rows are ordered by terminal and payment method. The table is bound unchanged at the
            ' end, so the sub-report receives them in this order.
            Ta.FillMasivo(DsCajaLineas, "*", "Caja_Lineas", xWhereCajaLineas, "Terminal,FormaPago", False, True, "")

            'Seleccionamos líneas con concepto <= 101 o 106
            Dim xCaja_Lineas As New DsCaja.Caja_LineasDataTable
            ' The z arrays below are indexed by the payment-method code converted to Int32, so
            ' codes must fall in 0 to 99. The flush loops cover only 1 to 99, so slot 0 is never
            ' written out.
            Dim xRegistroFp As Decimal = 0
            Dim xResumenFp As New DsInformesTres.DtCajaSubFPDataTable
            Dim zImporte(99) As Decimal
            Dim zDescr(99) As String
            Dim zMoviEnt(99) As Decimal
            Dim zMoviSal(99) As Decimal

            xSelect = "*"
            xFrom = "Caja_Lineas"
            Dim xWhereCajaLineasRes As String = ""
            ' Only these concepts feed the payment-method summary in DsInf3.
            xWhereCajaLineasRes = xWhere & " AND (Num_Concepto <= 101 OR Num_Concepto = 106)"

            ' This is a separate query, limited to concepts up to 101 or exactly 106.
            Ta.FillMasivo(xCaja_Lineas, xSelect, xFrom, xWhereCajaLineasRes, "FormaPago", False, True, "")
            Dim rowsCajaLineas() As DataRow = xCaja_Lineas.Select
            Dim oCaja_Linea As DsCaja.Caja_LineasRow
            For Each oCaja_Linea In rowsCajaLineas
                ' Each iteration first writes any filled slots to DsInf3 and then clears them. As
                ' a result, each cash line becomes its own DsInf3 row once the next line or the
                ' final flush runs, and rows are not merged per payment method.
                For xRecorreFp = 1 To 99
                    If zImporte(xRecorreFp) > 0 Then
                        xRegistroFp = xRegistroFp + 1
                        DsInf3.AddFpRow(xRegistroFp, zSQL.FechaMinima, zMoviSal(xRecorreFp), zMoviEnt(xRecorreFp),
                           zImporte(xRecorreFp), 0, 0, 0, zDescr(xRecorreFp), " ", " ", 0)
                    End If
                Next xRecorreFp
                For xRecorreFp = 1 To 99
                    zImporte(xRecorreFp) = 0
                    zDescr(xRecorreFp) = ""
                    zMoviEnt(xRecorreFp) = 0
                    zMoviSal(xRecorreFp) = 0
                Next xRecorreFp

                ' --> 09-09-2021 : Para los conceptos 101 contarán las líneas del concepto
                Dim xPosicion As Integer
                Dim xNumTexto As String = ""
                Dim xNumL As Integer = 0

                ' For concepts 101 and 106 the count is the number at the start of Concepto, up to
                ' the first space, so "3 tickets" gives 3. With no space, or a space in the first
                ' position, the count is 0. Every other concept counts as 1.
                If oCaja_Linea.Num_Concepto = 101 Or oCaja_Linea.Num_Concepto = 106 Then
                    xPosicion = oCaja_Linea.Concepto.IndexOf(" "c)
                    If xPosicion > 0 Then
                        xNumTexto = oCaja_Linea.Concepto.Substring(0, xPosicion)
                    Else
                        xNumTexto = "0"
                    End If
                    ' This is an implicit String-to-Integer conversion, so it relies on the
                    ' leading text being numeric.
                    xNumL = xNumTexto
                Else
                    xNumL = 1
                End If
                ' <---

                zImporte(Convert.ToInt32(oCaja_Linea.FormaPago)) = oCaja_Linea.FormaPago
                ' zImporte, set just above, holds the payment-method code itself. The "> 0" checks
                ' test that code, and it is passed as the fifth AddFpRow value.
                zDescr(Convert.ToInt32(oCaja_Linea.FormaPago)) = oCaja_Linea.Desc_FormaPago
                ' zMoviEnt nets entries against exits: an entry of 50 and an exit of 20 leave 30.
                zMoviEnt(Convert.ToInt32(oCaja_Linea.FormaPago)) = zMoviEnt(Convert.ToInt32(oCaja_Linea.FormaPago)) + oCaja_Linea.Importe_Entrada
                zMoviEnt(Convert.ToInt32(oCaja_Linea.FormaPago)) = zMoviEnt(Convert.ToInt32(oCaja_Linea.FormaPago)) - oCaja_Linea.Importe_Salida

                ' zMoviSal, which feeds the third AddFpRow value, accumulates the line count xNumL
                ' rather than an amount.
                zMoviSal(Convert.ToInt32(oCaja_Linea.FormaPago)) = zMoviSal(Convert.ToInt32(oCaja_Linea.FormaPago)) + xNumL
            Next oCaja_Linea
            ' Writes the slot left by the last cash line, which the loop itself never flushes.
            For xRecorreFp = 1 To 99
                If zImporte(xRecorreFp) > 0 Then
                    xRegistroFp = xRegistroFp + 1
                    DsInf3.AddFpRow(xRegistroFp, zSQL.FechaMinima, zMoviSal(xRecorreFp), zMoviEnt(xRecorreFp),
                      zImporte(xRecorreFp), 0, 0, 0, zDescr(xRecorreFp), " ", " ", 0)
                End If
            Next xRecorreFp
            ' Clearing here means the first flush in the sub-line loop finds nothing left over
            ' from the cash lines.
            For xRecorreFp = 1 To 99
                zImporte(xRecorreFp) = 0
                zDescr(xRecorreFp) = ""
                zMoviEnt(xRecorreFp) = 0
                zMoviSal(xRecorreFp) = 0
            Next xRecorreFp

            ' 28/02/2020 : Suprime Login de este listado.
            xSelect = "FormaPago, DescripcionFP, Importe, Terminal, Fecha, Linea"
            xFrom = "Caja_SubLineas"

            ' Sub-lines are read with the cash filter as rebuilt above.
            Ta.FillMasivo(xResumenFp, xSelect, xFrom, xWhere, "FormaPago", False, True, "")
            Dim rowsCajaSubLineas() As DataRow = xResumenFp.Select
            Dim oCaja_SubLinea As DsInformesTres.DtCajaSubFPRow
            ' This loop uses the same flush-then-accumulate pattern as the cash-line loop, so each
            ' sub-line also gives its own row.
            For Each oCaja_SubLinea In rowsCajaSubLineas
                For xRecorreFp = 1 To 99
                    If zImporte(xRecorreFp) > 0 Then
                        xRegistroFp = xRegistroFp + 1
                        DsInf3.AddFpRow(xRegistroFp, zSQL.FechaMinima, zMoviSal(xRecorreFp), zMoviEnt(xRecorreFp),
                           zImporte(xRecorreFp), 0, 0, 0, zDescr(xRecorreFp), " ", " ", 0)
                    End If
                Next xRecorreFp
                For xRecorreFp = 1 To 99
                    zImporte(xRecorreFp) = 0
                    zDescr(xRecorreFp) = ""
                    zMoviEnt(xRecorreFp) = 0
                    zMoviSal(xRecorreFp) = 0
                Next xRecorreFp
                Dim zmpte As Decimal
                zmpte = oCaja_SubLinea.Importe

                'Capturamos la linea que le corresponde...
                Dim xNumLinea As Decimal = ObtenerNumConcepto(oCaja_SubLinea.Terminal, oCaja_SubLinea.Fecha, oCaja_SubLinea.Linea)
                ' When ObtenerNumConcepto returns 108 for the sub-line's terminal, date and line,
                ' the amount is negated before it is added, so an Importe of 15 counts as -15.
                If xNumLinea = 108 Then
                    zmpte = zmpte * -1
                End If
                zImporte(Convert.ToInt32(oCaja_SubLinea.FormaPago)) = oCaja_SubLinea.FormaPago
                zDescr(Convert.ToInt32(oCaja_SubLinea.FormaPago)) = oCaja_SubLinea.DescripcionFP
                zMoviEnt(Convert.ToInt32(oCaja_SubLinea.FormaPago)) = zMoviEnt(Convert.ToInt32(oCaja_SubLinea.FormaPago)) + zmpte
                ' Each sub-line counts as one in the count column.
                zMoviSal(Convert.ToInt32(oCaja_SubLinea.FormaPago)) = zMoviSal(Convert.ToInt32(oCaja_SubLinea.FormaPago)) + 1

            Next oCaja_SubLinea
            ' Final flush. The eighth AddFpRow value is 9 here, where every other call passes 0,
            ' so only the row from the last sub-line carries 9.
            For xRecorreFp = 1 To 99
                If zImporte(xRecorreFp) > 0 Then
                    xRegistroFp = xRegistroFp + 1
                    DsInf3.AddFpRow(xRegistroFp, zSQL.FechaMinima, zMoviSal(xRecorreFp), zMoviEnt(xRecorreFp),
                      zImporte(xRecorreFp), 0, 0, 9, zDescr(xRecorreFp), " ", " ", 0)
                End If
            Next xRecorreFp

            ' HayQueNumerarDos arrives as an SQL value string and is converted with CBool.
            If CBool(Me.ParametroSQL("HayQueNumerarDos")) Then
                Dim Numeracion As Decimal
                ' Numbering is looked up for the first terminal of the range, the start date and
                ' the shift. A result of 0 or less leaves Numeracion and DescNumeracion unset.
                Numeracion = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ResumenCaja, ParametroDec("TerminalInicial"), ParametroDate("FechaInicial"), CDec(ParametroDec("Turno")))
                If Numeracion > 0 Then
                    Me.AsignarParametro("Numeracion", Numeracion, True)
                    Me.AsignarParametro("DescNumeracion", (Traduc(10797)), False)
                End If
            End If

            ' DsInf1 feeds the main report, and the other three tables are bound to sub-reports by
            ' name.
            Me.EnlazarListado(DsInf1)
            Me.EnlazarSublistado("xIvas", DsIVA)
            Me.EnlazarSublistado("xResumenCaja", DsCajaLineas)
            Me.EnlazarSublistado("xResumenFP", DsInf3)
        End Sub

    End Class

End Class
