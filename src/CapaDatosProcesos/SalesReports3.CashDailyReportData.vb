' Builds a text cash report on the print output oS, one block per terminal, in a single
' ImprimirListado override. The method fixes the line width and prints the company header, then
' scans ListingTable sorted by Numerico1 to collect the distinct terminal numbers, and finally
' loops over that array. Each pass prints the terminal heading, its sales lines with date,
' Numerico2 and Numerico3 breaks tracked in FechaRot, TerminalRot and FamiliaRot, and then its
' PaymentSummaryTable lines. ImporteTotal and the break markers carry over between passes, so they
' are reset before reuse.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3
    ''' <summary>
    ''' Per-terminal cash listing. For each terminal found in ListingTable it prints a heading and the sales
    ''' lines, with date, group and family breaks and a total. It then prints the PaymentSummaryTable rows of the
    ''' same terminal with their own total.
    ''' </summary>
    Public Class CashDailyReportData
        Inherits ParameterListing
        ''' <summary>
        ''' An empty ListingTable prints only the company header and the closing line. A terminal that
        ''' appears only in PaymentSummaryTable is never listed.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As CapaUtil.zClsListado.VarTrabajo, ByVal Herramientas As PrintSettings, ByVal oS As CapaUtil.zClsImpresionGeneral)
            ' Control de rupturas
            Dim FechaRot As Date
            Dim TerminalRot As Decimal
            Dim FamiliaRot As Decimal
            Dim Imprimir As Boolean
            ' Sumas totales
            Dim ImporteTotal As Decimal

            ' FechaMinima marks that no date has been printed yet, so the first date header of a
            ' terminal is not preceded by a blank line.
            FechaRot = zSQL.FechaMinima

            ' Leemos los valores de la tabla de trabajo
            Dim CABs As CapaDatosProcesos.DsInformes.GeneralRow
            Dim CAB2s As CapaDatosProcesos.DsInformes.FpRow
            Dim LinFamilia As DataRow()
            Dim Lineas As DataRow()

            Dim Cadena As String
            Dim Cadena1 As String
            Dim Cadena2 As String
            Dim Cadena3 As String
            Dim Numerar As Boolean
            Dim TerminalImpresion As Integer = 0
            Numerar = False
            ' Read once for the whole run; when set, every terminal block asks for and prints its
            ' listing number.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                Numerar = True
            End If

            ' Establecer el ancho de salida.
            VarTrabajo.Ancho = Convert.ToInt32(Herramientas.Impresora.Ancho_Caracteres)
            ' Esto deberia salirse por pantalla como maximo.
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56
            ' Ralla is built after the clamp, so the dash rule is as wide as the centred lines;
            ' the minimum of 56 holds the 54-character detail line (18+1+22+1+8+1+3).
            VarTrabajo.Ralla = New String("-", VarTrabajo.Ancho)
            ' Cabecera del informe.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                ' Address, town and tax id lines follow the name without their own checks, each
                ' centred in the full width, and a blank line closes the header.
                Cadena = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                oS.EscribirTexto(Cadena)
                Cadena = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                oS.EscribirTexto(Cadena)
                Cadena = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                oS.EscribirTexto(Cadena)
                Cadena = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                oS.EscribirTexto(Cadena)
                oS.EscribirTexto(" ")
            End If
            Dim iIndexFa As Integer = -1
            Dim TerminalAnterior As Decimal = -1
            Dim a_Terminales As Decimal() = Nothing
            ' Sorting by Numerico1 makes equal terminals adjacent, so comparing each row with the
            ' previous one yields each terminal once, in ascending order. Example: values 3, 1, 3,
            ' 2 sort to 1, 2, 3, 3 and give a_Terminales = {1, 2, 3} with iIndexFa = 2.
            Lineas = ListingTable.Select("", "Numerico1")
            For Each CABs In Lineas
                If CABs.Numerico1 <> TerminalAnterior Then
                    TerminalAnterior = CABs.Numerico1
                    iIndexFa += 1
                    If iIndexFa = 0 Then
                        ' The array grows by one slot per new terminal and ReDim Preserve keeps
                        ' those already stored; with no rows iIndexFa stays -1 and the block loop
                        ' runs zero times.
                        ReDim a_Terminales(0)
                    Else
                        ReDim Preserve a_Terminales(iIndexFa)
                    End If
                    a_Terminales(iIndexFa) = TerminalAnterior
                End If
                ' Bucle.
            Next CABs
            For k = 0 To iIndexFa
                ' ImporteTotal serves both sections of a block, so it is cleared here for the
                ' sales lines and again before the payment lines.
                ImporteTotal = 0
                oS.EscribirTexto(TituloListado)
                oS.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
                oS.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
                oS.EscribirTexto(Traduc(5891) + Parametro("Turno").ToString)
                oS.EscribirTexto(Traduc(4270) + CStr(a_Terminales(k)))
                Cadena = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(a_Terminales(k))
                oS.EscribirTexto(Cadena)
                If MostrarHoraImpresion Then oS.EscribirTexto(Traduc(5896) + DateTime.Now.ToLongTimeString)
                If Numerar Then
                    ' Each block prints the next listing number of its own terminal.
                    TerminalImpresion = TerminalMaintenanceValidator.ObtenerNumeroListado(a_Terminales(k))
                    oS.EscribirTexto(Traduc(5897) + CStr(TerminalImpresion))
                End If
                oS.EscribirTexto(VarTrabajo.Ralla)
                oS.EscribirTexto(Traduc(4265) + "          " + Traduc(4041).ToUpper + "                 " + Traduc(3370).ToUpper + " EMP")
                oS.EscribirTexto(VarTrabajo.Ralla)
                ' Info.
                LinFamilia = ListingTable.Select("", "Numerico1,Fecha,Numerico2,Numerico3")
                For iterar = 0 To LinFamilia.Length - 1
                    CABs = CType(LinFamilia(iterar), CapaDatosProcesos.DsInformes.GeneralRow)
                    If CABs.Numerico1 = a_Terminales(k) Then
                        ' Imprimir records that a blank line or date header was already written
                        ' for this row, so a group break right after a date break adds no second
                        ' blank line.
                        Imprimir = False
                        If CABs.Fecha <> FechaRot Then
                            If FechaRot <> zSQL.FechaMinima Then
                                oS.EscribirTexto(" ")
                            End If
                            Imprimir = True
                            oS.EscribirTexto(Traduc(7033) & CABs.Fecha)
                            FechaRot = CABs.Fecha
                            ' A new date resets the group and family markers so their headings
                            ' print again under it, even when the values match the previous date's
                            ' last row.
                            TerminalRot = 0
                            FamiliaRot = 0
                        End If
                        If TerminalRot <> CABs.Numerico2 Then
                            If Not Imprimir Then
                                oS.EscribirTexto(" ")
                                Imprimir = True
                            End If
                            oS.EscribirTexto(Traduc(7035) + CABs.Cadena1)
                            TerminalRot = CABs.Numerico2
                            ' A group change resets only the family marker, leaving the date
                            ' untouched.
                            FamiliaRot = 0
                        End If
                        If FamiliaRot <> CABs.Numerico3 Then
                            oS.EscribirTexto(Traduc(7037) + CABs.Cadena5)
                            FamiliaRot = CABs.Numerico3
                        End If
                        ' Escribir linea
                        Cadena1 = zFormatStr.sString(CABs.Cadena2, 18, zFormatStr.TipoAlineado.Izquierda)
                        Cadena2 = zFormatStr.sString(CABs.Cadena4, 22, zFormatStr.TipoAlineado.Izquierda)
                        Cadena3 = zFormatStr.sDecimal(CABs.Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                        Dim cadenaum As String
                        cadenaum = zFormatStr.sDecimal(CABs.Numerico6, zFormatStr.TipoDecimales.Basico, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                        oS.EscribirTexto(Cadena1 + " " + Cadena2 + " " + Cadena3 + " " + cadenaum)
                        ' Only Numerico4 is summed; Numerico6 is printed as a 3-wide whole number
                        ' and never enters the total.
                        ImporteTotal = ImporteTotal + CABs.Numerico4
                    End If
                Next
                oS.EscribirTexto(VarTrabajo.Ralla)
                Cadena1 = zFormatStr.sDecimal(ImporteTotal, zFormatStr.TipoDecimales.Basico, 2, True, False,
                                                10, zFormatStr.TipoAlineado.Derecha)
                oS.EscribirTexto(Traduc(1384) + Cadena1)
                oS.EscribirTexto(VarTrabajo.Ralla)
                ' Ventas Fuera Plato
                oS.EscribirTexto(zFormatStr.sString(Traduc(6372), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                oS.EscribirTexto(VarTrabajo.Ralla)
                oS.EscribirTexto(Traduc(3794) + "                 " + Traduc(3370))
                ' Bucle de lineas.
                ImporteTotal = 0
                ' PaymentSummaryTable is read in its own order and filtered by terminal. Its total is kept apart
                ' from the sales total printed above.
                For Each CAB2s In PaymentSummaryTable
                    If CAB2s.Terminal = a_Terminales(k) Then
                        ' Escribir linea
                        Cadena1 = zFormatStr.sDecimal(CAB2s.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2,
                                                      zFormatStr.TipoAlineado.Izquierda)
                        Cadena2 = zFormatStr.sString(CAB2s.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                        Cadena3 = zFormatStr.sDecimal(CAB2s.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10,
                                                      zFormatStr.TipoAlineado.Derecha)
                        ' Each payment line is 2+1+20+2+10 = 35 characters: Numerico1 as a whole
                        ' number, Cadena1 padded to 20, Numerico2 with two decimals.
                        oS.EscribirTexto(Cadena1 + " " + Cadena2 + "  " + Cadena3)
                        ImporteTotal = ImporteTotal + CAB2s.Numerico2
                    End If
                Next CAB2s
                oS.EscribirTexto(" ")
                Cadena1 = zFormatStr.sDecimal(ImporteTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 10,
                                                zFormatStr.TipoAlineado.Derecha)
                oS.EscribirTexto("TOTAL " & Space(17) & " " + Cadena1)
                oS.EscribirTexto(VarTrabajo.Ralla)
                oS.EscribirTexto(" ")

                ' Clearing the markers stops the next terminal inheriting the last date, group and
                ' family; otherwise a terminal starting on the same date would print no date
                ' header.
                FechaRot = zSQL.FechaMinima
                FamiliaRot = 0
                TerminalRot = 0
            Next
            ' Printed once after all terminal blocks, also when there were none.
            Cadena1 = zFormatStr.sString(Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            oS.EscribirTexto(Cadena1)

        End Sub
    End Class
End Class
