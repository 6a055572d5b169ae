' Builds a billing listing from Documentos_Cabecera rows with Tipo = 3, FacturacionBloqueada =
' 'True' and an empty Num_Habitacion_Hotel, filtered by date range, optional shift, and a terminal
' range, list or group. GenerarDatos loads the matching headers into DtDocCabe1, ordered by
' terminal, date and number. It then sums base and tax per terminal and rate into DtIva and binds
' both tables. ImprimirListado reads the same two tables to print plain text: for each terminal, a
' header, one line per document, subtotals and that terminal's tax summary. Both methods depend on
' rows for one terminal being consecutive, which the load order guarantees.
Imports CapaUtil
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Partial Public Class BillingListingReport
        Inherits ParameterListing
        ''' <summary>
        ''' Document headers filled by GenerarDatos and read again by ImprimirListado, so printing
        ''' depends on GenerarDatos having filled them first.
        ''' </summary>
        Private DtDocCabe1 As New DsInformesPuente.DtDocCabe1DataTable
        ''' <summary>
        ''' Per-terminal tax summary: one row per distinct rate with a nonzero base, tagged with its
        ''' terminal.
        ''' </summary>
        Private DtIva As New DsInformes.IvaDataTable

        ''' <summary>
        ''' Builds the filter from the listing parameters, loads the documents, computes the
        ''' per-terminal tax summary, and publishes the first and last terminal descriptions as
        ''' report parameters.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' Sub generar datos
            Dim Terminales As New CapaDatos.DsTerminales.TerminalesDataTable
            Dim Fila As CapaDatosProcesos.DsInformesPuente.DtDocCabe1Row
            Dim Where As String
            Dim DescTermIni As String

            ''*******************************
            ''   Generar datos
            ''*******************************

            Where = ""
            ' ParametroSQL returns values already written as SQL literals, which is why the
            ' options are compared with the quoted text 'T'. Each OpcionListar value sets Where;
            ' for any other value it stays empty.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' Por todos
                If ParametroSQL("Turno") = "'T'" Then
                    ' Por todos los turnos
                    Where = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel = '' AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ' Por un turno
                    Where = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel = '' AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If


            Dim wTerminales As String
            ' For a terminal list, the terminal condition comes from FiltroLocalesTerminales using
            ' the initial and final terminal parameters, not a >= / <= range.
            If ParametroSQL("OpcionListar") = "'L'" Then
                ' Por lista de terminales
                wTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")
                ' An empty "()" is replaced with Terminal = 0 so the WHERE stays valid. The
                ' surrounding spaces matter because the concatenation below puts "AND" directly
                ' against wTerminales on both sides.
                If wTerminales.Trim = "()" Then wTerminales = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    ' Por todos los turnos
                    Where = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel = '' AND" & wTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ' Por un turno
                    Where = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel = '' AND" & wTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' For a group, the terminal condition comes from ObtenerFiltroGrupoTerminales instead.
            ' The rest of the filter is built exactly as for a list.
            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Por grupo
                wTerminales = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")
                ' Same empty-filter substitution as for the list option, keeping the leading and
                ' trailing spaces.
                If wTerminales.Trim = "()" Then wTerminales = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    ' Por todos los turnos
                    Where = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel = '' AND" & wTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ' Por un turno
                    Where = "Tipo = 3 AND FacturacionBloqueada = 'True' AND Num_Habitacion_Hotel = '' AND" & wTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If


            ' Carga de los datos del listado
            Me.Ta.FillMasivo(DtDocCabe1, "Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales", "Documentos_Cabecera", Where, "Terminal,Fecha,Numero", False, True, "")

            ' Carga resumen de IVAS

            Dim ivas(99), bases(99), vs(99) As Decimal
            ' ivas holds the rate of each slot, bases its accumulated base and vs its accumulated
            ' tax amount. A slot counts as used only while its base is nonzero, and there are 100
            ' slots per terminal.
            Dim pos, i As Integer
            Dim Term As Decimal

            pos = 0
            ' Term starts at 0 so the first row never triggers a flush of the empty arrays.
            Term = 0
            ' Rows arrive sorted by Terminal. A terminal change therefore means that terminal's
            ' documents are finished and its summary can be written.
            For Each Fila In DtDocCabe1.Rows
                ' Writes one IvaRow per used slot for the previous terminal, passing the slot
                ' index as the first value and zSQL.FechaMinima as the date.
                If Term <> 0 And Fila.Terminal <> Term Then

                    For i = 0 To 99
                        If bases(i) <> 0 Then
                            DtIva.AddIvaRow(i, zSQL.FechaMinima, ivas(i), bases(i), vs(i), 0, 0, 0, NombreImpuesto, " ", " ", Term)
                        End If
                    Next

                    ' Clears all slots so the next terminal's summary does not include the
                    ' previous terminal's totals.
                    For i = 0 To 99
                        ivas(i) = 0
                        bases(i) = 0
                        vs(i) = 0
                    Next
                End If

                ' Zero bases are skipped. The loop looks for a slot already holding this rate. If
                ' none is found, pos ends one past the last used slot. Example: the first row has
                ' IVA1 = 21 on 100 and IVA2 = 10 on 50, so 21 lands in slot 0 and 10 in slot 1. A
                ' later 21 on 40 matches slot 0, giving base 140.
                If Fila.Base1 <> 0 Then
                    pos = 0
                    For i = 0 To 99
                        If ivas(i) = Fila.IVA1 Then
                            pos = i
                            Exit For
                        End If
                        ' Keeps pos pointing at the first slot after the highest used one, where a
                        ' new rate will be placed.
                        If bases(i) <> 0 Then pos = i + 1
                    Next
                    ivas(pos) = Fila.IVA1
                    bases(pos) += Fila.Base1
                    vs(pos) += Fila.Importe_IVA1
                End If
                ' Same lookup and accumulation for the second rate/base/tax triple. The blocks for
                ' triples 3 to 5 below repeat it.
                If Fila.Base2 <> 0 Then
                    pos = 0
                    For i = 0 To 99
                        If ivas(i) = Fila.IVA2 Then
                            pos = i
                            Exit For
                        End If
                        If bases(i) <> 0 Then pos = i + 1
                    Next
                    ivas(pos) = Fila.IVA2
                    bases(pos) += Fila.Base2
                    vs(pos) += Fila.Importe_IVA2
                End If
                If Fila.Base3 <> 0 Then
                    pos = 0
                    For i = 0 To 99
                        If ivas(i) = Fila.IVA3 Then
                            pos = i
                            Exit For
                        End If
                        If bases(i) <> 0 Then pos = i + 1
                    Next
                    ivas(pos) = Fila.IVA3
                    bases(pos) += Fila.Base3
                    vs(pos) += Fila.Importe_IVA3
                End If
                If Fila.Base4 <> 0 Then
                    pos = 0
                    For i = 0 To 99
                        If ivas(i) = Fila.IVA4 Then
                            pos = i
                            Exit For
                        End If
                        If bases(i) <> 0 Then pos = i + 1
                    Next
                    ivas(pos) = Fila.IVA4
                    bases(pos) += Fila.Base4
                    vs(pos) += Fila.Importe_IVA4
                End If
                If Fila.Base5 <> 0 Then
                    pos = 0
                    For i = 0 To 99
                        If ivas(i) = Fila.IVA5 Then
                            pos = i
                            Exit For
                        End If
                        If bases(i) <> 0 Then pos = i + 1
                    Next
                    ivas(pos) = Fila.IVA5
                    bases(pos) += Fila.Base5
                    vs(pos) += Fila.Importe_IVA5
                End If

                ' Remembered after the row is added, so the change test on the next row compares
                ' against this terminal.
                Term = Fila.Terminal
            Next

            ' Flushes the last terminal, which the change test inside the loop never reaches. With
            ' no rows, every base is zero and no summary rows are added.
            For i = 0 To 99
                If bases(i) <> 0 Then
                    DtIva.AddIvaRow(i, zSQL.FechaMinima, ivas(i), bases(i), vs(i), 0, 0, 0, NombreImpuesto, " ", " ", Term)

                End If
            Next

            ' The variable is reused: first for the initial terminal's description, then for the
            ' final one, each stored as its own parameter.
            DescTermIni = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Me.ParametroDec("TerminalInicial"))
            Me.AsignarParametro("DescTermIni", DescTermIni, True)
            DescTermIni = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Me.ParametroDec("TerminalFinal"))
            Me.AsignarParametro("DescTermFin", DescTermIni, True)


            ' The documents become the main listing and the tax summary the "ResumenIva"
            ' sublisting.
            Me.EnlazarListado(DtDocCabe1)
            Me.EnlazarSublistado("ResumenIva", DtIva)
            ' Fin de generar datos
        End Sub

        ''' <summary>
        ''' Prints the listing as text, with one block per terminal in DtDocCabe1 order and a
        ''' closing line after all blocks.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(Z As CapaUtil.zClsListado.VarTrabajo, Cfg As PrintSettings, Imp As zClsImpresionGeneral)
            Dim FechaCabe1 As Date
            Dim Fila As CapaDatosProcesos.DsInformesPuente.DtDocCabe1Row
            Dim FilaIva As CapaDatosProcesos.DsInformes.IvaRow
            Dim Txt1, Txt2, Txt3, Txt4, Txt5 As String
            Dim BasePro, IvaPro, TotalPro As Decimal
            Dim Bases, Ivas, Totales As Decimal
            Dim PintarN As Boolean = False
            Dim DescTerminales As String
            Dim Ter As Decimal

            ' Fin de variables
            If ParametroSQL("HayQueNumerar") Then
                PintarN = True
            End If

            ' The line width follows the printer's character width but never drops below 56. The
            ' dash rule is sized to match.
            Z.Ancho = Convert.ToInt32(Cfg.Impresora.Ancho_Caracteres)
            If Z.Ancho < 56 Then Z.Ancho = 56
            Z.Ralla = New String("-"c, Z.Ancho)

            ' The company header is printed only when a company name is set. Address, town and tax
            ' id are then printed centred even if they are empty.
            If CStr(Me.Parametro("ParamNombreEmp")) <> "" Then
                Txt1 = zFormatStr.sString(Me.Parametro("ParamNombreEmp"), Z.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Txt1)
                Txt1 = zFormatStr.sString(Me.Parametro("ParamDireccionEmp"), Z.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Txt1)
                Txt1 = zFormatStr.sString(Me.Parametro("ParamPoblacionEmp"), Z.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Txt1)
                Txt1 = zFormatStr.sString(Me.Parametro("ParamNifEmp"), Z.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Txt1)
                Imp.EscribirTexto(" ")
            End If

            ' Collects each terminal once, in order of appearance. This yields distinct values
            ' only because rows are sorted by terminal. With no rows, Contador stays -1, so no
            ' blocks are printed and only the closing line appears.
            Dim Contador As Integer = -1
            Ter = -1
            Dim Terminales2() As Decimal = Nothing
            Dim Contaux As Integer
            For Each Fila In DtDocCabe1
                If Not Fila.Terminal = Ter Then
                    Ter = Fila.Terminal
                    Contador += 1
                    If Contador = 0 Then
                        ReDim Terminales2(0)
                    Else
                        ReDim Preserve Terminales2(Contador)
                    End If
                    Terminales2(Contador) = Ter
                End If
            Next
            ' Each pass prints one terminal's block. It rescans all documents and all summary
            ' rows, keeping only those for this terminal.
            For Contaux = 0 To Contador

                'SubTotales
                Bases = 0
                FechaCabe1 = Nothing
                Ivas = 0
                Totales = 0


                Imp.EscribirTexto(Me.TituloListado)
                Imp.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
                Imp.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
                Imp.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
                Imp.EscribirTexto(Traduc(4270) & Terminales2(Contaux))

                ' Imprime el nombre del TPV en el listado
                DescTerminales = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Terminales2(Contaux))
                Imp.EscribirTexto(DescTerminales)

                ' The print time is added only when MostrarHoraImpresion is set.
                If MostrarHoraImpresion Then Imp.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)

                If PintarN Then
                    ' The number is the next listing number of this block's terminal.
                    Dim Num As Integer = TerminalMaintenanceValidator.ObtenerNumeroListado(Terminales2(Contaux))
                    Imp.EscribirTexto(Traduc(5897) & Num) ' Nº de Factura
                End If


                Imp.EscribirTexto(Z.Ralla)
                ' Column headings for document number, base, tax and total, plus a final
                ' single-character column.
                Imp.EscribirTexto(Traduc(5032) & "                " & Traduc(4068) & "   " & NombreImpuesto & "     " & Traduc(3777) & " R")
                Imp.EscribirTexto(Z.Ralla)

                For Each Fila In DtDocCabe1
                    If Fila.Terminal = Terminales2(Contaux) Then
                        ' FechaCabe1 is reset at the start of each terminal block. A date heading is
                        ' printed only when the date differs from the last row printed in this
                        ' block.
                        If Fila.Fecha <> FechaCabe1 Then
                            Imp.EscribirTexto(Traduc(6068) & Fila.Fecha)
                            FechaCabe1 = Fila.Fecha
                        End If

                        ' The line total is rebuilt from the five bases and tax amounts, not read
                        ' from Total_Documento. Example: bases 100 + 50 and tax 21 + 5 give 150,
                        ' 26 and 176.
                        BasePro = Fila.Base1 + Fila.Base2 + Fila.Base3 + Fila.Base4 + Fila.Base5
                        IvaPro = Fila.Importe_IVA1 + Fila.Importe_IVA2 + Fila.Importe_IVA3 + Fila.Importe_IVA4 + Fila.Importe_IVA5
                        TotalPro = BasePro + IvaPro


                        ' The fields are 18, 7, 6, 9 and 1 characters wide, so with the four
                        ' separating spaces a document line is 45 characters.
                        Txt1 = zFormatStr.sString(Fila.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        Txt2 = zFormatStr.sDecimal(BasePro, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        Txt3 = zFormatStr.sDecimal(IvaPro, zFormatStr.TipoDecimales.Basico, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        Txt4 = zFormatStr.sDecimal(TotalPro, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                        Txt5 = zFormatStr.sDecimal(Fila.Num_Impresiones, zFormatStr.TipoDecimales.Basico, 0, True, False, 1, zFormatStr.TipoAlineado.Derecha)

                        Imp.EscribirTexto(Txt1 & " " & Txt2 & " " & Txt3 & " " & Txt4 & " " & Txt5)

                        ' These running sums feed the terminal's subtotal line and are reset at
                        ' the top of the next block.
                        Bases += BasePro
                        Ivas += IvaPro
                        Totales += TotalPro
                    End If
                Next

                Imp.EscribirTexto(Z.Ralla)

                ' Subtotal fields are wider (10, 8, 10) than the per-document fields and follow
                ' the total label.
                Txt1 = zFormatStr.sDecimal(Bases, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Txt2 = zFormatStr.sDecimal(Ivas, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Txt3 = zFormatStr.sDecimal(Totales, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)

                Imp.EscribirTexto(Traduc(3777) & Txt1 & " " & Txt2 & " " & Txt3)
                Imp.EscribirTexto(Z.Ralla)

                Imp.EscribirTexto(zFormatStr.sString(Traduc(6121) & NombreImpuesto, Z.Ancho, zFormatStr.TipoAlineado.Centro))
                Imp.EscribirTexto(" ")
                Imp.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto)

                ' Prints only the summary rows GenerarDatos tagged with this terminal. Numerico1
                ' is formatted as a percentage and the other two as amounts.
                For Each FilaIva In DtIva
                    If FilaIva.Terminal = Terminales2(Contaux) Then
                        Txt1 = zFormatStr.sDecimal(FilaIva.Numerico1, zFormatStr.TipoDecimales.Porcentaje, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        Txt2 = zFormatStr.sDecimal(FilaIva.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Txt3 = zFormatStr.sDecimal(FilaIva.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Imp.EscribirTexto(Txt1 & "    " & Txt2 & "     " & Txt3)
                    End If
                Next
            Next
            ' The closing line is printed once, after every terminal block, and is also printed
            ' when there are no documents.
            Txt1 = zFormatStr.sString(Traduc(5900), Z.Ancho, zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(Txt1)
        End Sub

    End Class
End Class
