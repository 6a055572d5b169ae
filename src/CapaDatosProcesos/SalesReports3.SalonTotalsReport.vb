' Prints a salon totals listing to a character printer: a header built from company, date, shift
' and range parameters, then the rows of TablaSalones grouped by NumericoInt1, with a block of
' subtotals after each group. The single ImprimirListado override writes every line through
' im.EscribirTexto, sharing VT.Ancho and VT.Ralla as the page width and separator. Running totals
' build up per row and are printed and reset whenever NumericoInt1 changes, and once more after
' the last row. The group-break block and the final block are copies of each other, so a change to
' one must be made to both.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Public Class SalonTotalsReport
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the whole listing from top to bottom and returns nothing, so the order of the
        ''' EscribirTexto calls is the layout of the printed page.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal VT As zClsListado.VarTrabajo, ByVal Config As PrintSettings, ByVal im As zClsImpresionGeneral)
            Dim Fila As CapaDatosProcesos.DsInformes.FpRow
            Dim STexto As String
            Dim STexto1 As String
            Dim STexto2 As String
            Dim STextoImp As String
            Dim STextoImpMedio As String
            Dim TerminalTratado As Integer
            Dim HayQueNumerar As Boolean = False

            ' The flag comes from ParametroSQL through CBool, so the value must convert to
            ' Boolean; when true, a listing number is fetched and printed in the header further
            ' down.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                HayQueNumerar = True
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''' Cabecera
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            VT.Ancho = Convert.ToInt32(Config.Impresora.Ancho_Caracteres)
            ' The 56-character floor keeps separators and full-width lines at least that wide; a
            ' printer reporting 40 characters still gets a 56-dash rule.
            If VT.Ancho < 56 Then VT.Ancho = 56
            VT.Ralla = New String("-"c, VT.Ancho)

            ' The company block is printed only when the name is non-empty; address, town and tax
            ' id lines then follow even if they are blank, plus one blank spacer line.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                STexto = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), VT.Ancho, 2)
                im.EscribirTexto(STexto)
                STexto = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), VT.Ancho, 2)
                im.EscribirTexto(STexto)
                STexto = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), VT.Ancho, 2)
                im.EscribirTexto(STexto)
                STexto = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), VT.Ancho, 2)
                im.EscribirTexto(STexto)

                im.EscribirTexto(" ")
            End If
            im.EscribirTexto(TituloListado)

            ' CDate throws if FechaInicial or FechaFinal cannot be converted to a date, so both
            ' parameters must hold date values.
            im.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            im.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            im.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            If ParametroSQL("OpcionListar") = "'T'" Then
                im.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                im.EscribirTexto(CStr(Parametro("DescTermIni")))
                im.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                im.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                im.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                im.EscribirTexto(CStr(Parametro("DescTermIni")))
                im.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                im.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then
                im.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                im.EscribirTexto(CStr(Parametro("DescTermIni")))
                im.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                im.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If


            If MostrarHoraImpresion Then
                im.EscribirTexto(Traduc(5896) & Now.ToLongTimeString)
            End If

            If HayQueNumerar Then
                ' The listing number depends only on TerminalInicial, converted to Decimal before
                ' the call.
                TerminalTratado = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                im.EscribirTexto(Traduc(5897) & TerminalTratado)
            End If

            ' Per-group accumulators: TotalNum sums NumericoInt3, TotalImporte sums Numerico1,
            ' TotalTAS sums Numerico2 and TotalImporteTR sums Numerico3.
            Dim TotalImporte As Decimal = 0
            Dim TotalNum As Decimal = 0

            Dim TotalImporteTR As Decimal = 0
            Dim TotalTAS As Decimal = 0


            ' Holds the previous row's NumericoInt1; 0 means no row has been handled yet, which
            ' drives both the first group header and the final totals. A row whose NumericoInt1 is
            ' 0 would leave it at 0 and print the group header again.
            Dim CodTerminal As Decimal = 0
            For Each Fila In TablaSalones.Select("", "NumericoInt1,NumericoInt2")
                ' Only the first row reaches this branch; it prints the group title (code padded
                ' to 6, description to 30) and the column captions.
                If CodTerminal = 0 Then
                    im.EscribirTexto(VT.Ralla)
                    STexto = zFormatStr.sDecimal(Fila.NumericoInt1, TipoDecimales.Basico, 0, True, False, 6, 0)
                    STexto1 = zFormatStr.sString(Fila.Cadena2, 30, 0)
                    im.EscribirTexto(STexto & " " & STexto1)
                    im.EscribirTexto(VT.Ralla)
                    im.EscribirTexto(
                                      Traduc(3980).ToUpper & " " &
                                      Traduc(6232) & "    " &
                                      Traduc(3370).ToUpper & " " &
                                      Traduc(6234) & " " &
                                      Traduc(6240)
                                    )
                    im.EscribirTexto(VT.Ralla)

                End If

                ' When the code changes, the finished group's subtotals are printed before the
                ' current row is added to any total, then the totals are reset and a new group
                ' header is built from the current row.
                If CodTerminal <> 0 And CodTerminal <> Fila.NumericoInt1 Then
                    im.EscribirTexto(" ")
                    STexto = zFormatStr.sString(Traduc(6241), 20, 0)
                    STexto1 = zFormatStr.sDecimal(TotalNum, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                    im.EscribirTexto(STexto & " " & STexto1)
                    STexto = zFormatStr.sString(Traduc(5899), 20, 0)
                    STexto1 = zFormatStr.sDecimal(TotalImporte, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                    im.EscribirTexto(STexto & " " & STexto1)
                    STexto = zFormatStr.sString(Traduc(6242), 20, 0)
                    STexto1 = zFormatStr.sDecimal(TotalTAS, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                    im.EscribirTexto(STexto & " " & STexto1)
                    STexto = zFormatStr.sString(Traduc(6243), 20, 0)
                    STexto1 = zFormatStr.sDecimal(TotalImporteTR, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                    im.EscribirTexto(STexto & " " & STexto1)
                    ' The average is TotalImporte divided by TotalTAS, forced to 0 when TotalTAS
                    ' is 0 to avoid division by zero; for example 150 over 6 gives 25.
                    Dim MediaTA As Decimal
                    If TotalTAS <> 0 Then
                        MediaTA = TotalImporte / TotalTAS
                    Else
                        MediaTA = 0
                    End If

                    STexto = zFormatStr.sString(Traduc(6245), 20, 0)
                    STexto1 = zFormatStr.sDecimal(MediaTA, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                    im.EscribirTexto(STexto & " " & STexto1)
                    im.EscribirTexto(VT.Ralla)

                    ' Zeroing here stops one group's sums carrying into the next.
                    TotalImporte = 0
                    TotalNum = 0
                    TotalImporteTR = 0
                    MediaTA = 0
                    TotalTAS = 0

                    im.EscribirTexto(" ")
                    im.EscribirTexto(" ")
                    im.EscribirTexto(VT.Ralla)

                    STexto = zFormatStr.sDecimal(Fila.NumericoInt1, TipoDecimales.Basico, 0, True, False, 6, 0)
                    STexto1 = zFormatStr.sString(Fila.Cadena2, 30, 0)
                    im.EscribirTexto(STexto & " " & STexto1)
                    im.EscribirTexto(VT.Ralla)
                    im.EscribirTexto(
                                      Traduc(3980).ToUpper & " " &
                                      Traduc(6232) & "    " &
                                      Traduc(3370).ToUpper & " " &
                                      Traduc(6234) & " " &
                                      Traduc(6240)
                                    )
                    im.EscribirTexto(VT.Ralla)

                End If


                ' Detail line: NumericoInt2 in 4 columns, then NumericoInt3 in 5, Numerico1 in 10,
                ' Numerico2 in 6 and Numerico3 in 6, joined by single spaces, 35 characters in
                ' all.
                STexto = zFormatStr.sInteger(Fila.NumericoInt2, True, 4, 0)
                STexto1 = zFormatStr.sDecimal(Fila.NumericoInt3, TipoDecimales.Basico, 0, True, False, 5, TipoAlineado.Derecha)
                STexto2 = zFormatStr.sDecimal(Fila.Numerico1, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                STextoImp = zFormatStr.sDecimal(Fila.Numerico2, TipoDecimales.Basico, 0, True, False, 6, TipoAlineado.Derecha)
                STextoImpMedio = zFormatStr.sDecimal(Fila.Numerico3, TipoDecimales.Basico, 2, True, False, 6, TipoAlineado.Derecha)
                im.EscribirTexto(STexto & " " & STexto1 & " " & STexto2 & " " & STextoImp & " " & STextoImpMedio)

                ' Totals are updated after the row is printed, so the break test on the next row
                ' sees only the sums of the current group.
                TotalImporte += Fila.Numerico1
                TotalNum += Fila.NumericoInt3
                TotalTAS += Fila.Numerico2
                TotalImporteTR += Fila.Numerico3

                ' Stored for the next row's comparison; after the loop it tells whether any row
                ' was printed.
                CodTerminal = Fila.NumericoInt1
            Next
            ' The last group has no following row to trigger the break, so its subtotals are
            ' printed here. With an empty table CodTerminal stays 0 and the block is skipped.
            If CodTerminal > 0 Then
                im.EscribirTexto(" ")
                STexto = zFormatStr.sString(Traduc(6241), 20, 0)
                STexto1 = zFormatStr.sDecimal(TotalNum, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                im.EscribirTexto(STexto & " " & STexto1)
                STexto = zFormatStr.sString(Traduc(5899), 20, 0)
                STexto1 = zFormatStr.sDecimal(TotalImporte, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                im.EscribirTexto(STexto & " " & STexto1)
                STexto = zFormatStr.sString(Traduc(6242), 20, 0)
                STexto1 = zFormatStr.sDecimal(TotalTAS, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                im.EscribirTexto(STexto & " " & STexto1)
                STexto = zFormatStr.sString(Traduc(6243), 20, 0)
                STexto1 = zFormatStr.sDecimal(TotalImporteTR, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                im.EscribirTexto(STexto & " " & STexto1)
                Dim MediaTA As Decimal
                If TotalTAS <> 0 Then
                    MediaTA = TotalImporte / TotalTAS
                Else
                    MediaTA = 0
                End If

                STexto = zFormatStr.sString(Traduc(6245), 20, 0)
                STexto1 = zFormatStr.sDecimal(MediaTA, TipoDecimales.Basico, 0, True, False, 10, TipoAlineado.Derecha)
                im.EscribirTexto(STexto & " " & STexto1)
                im.EscribirTexto(VT.Ralla)

                TotalImporte = 0
                TotalNum = 0
                TotalImporteTR = 0
                MediaTA = 0
                TotalTAS = 0

                im.EscribirTexto(" ")
                im.EscribirTexto(" ")
            End If
            ' The closing text from Traduc(5900) is padded to the full width and is printed even
            ' when the table had no rows.
            im.EscribirTexto(" ")
            STexto = zFormatStr.sString(Traduc(5900), VT.Ancho, 2)
            im.EscribirTexto(STexto)

        End Sub
    End Class
End Class
