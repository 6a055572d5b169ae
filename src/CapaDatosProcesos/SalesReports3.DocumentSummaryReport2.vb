' Prints a credit-note report to the print output oS from a single ImprimirListado override
' working over the TablaDocumentos field. After fixing the width to at least 56 columns and
' printing the optional company header, the method collects terminal numbers from TablaDocumentos
' in row order and runs one block per collected terminal. Each block prints its heading, scans the
' whole table for that terminal's rows, derives each row's base, tax and total from the five base
' and five tax columns, and accumulates three sums that close the block. A centred closing line
' follows the last block.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3
    ''' <summary>
    ''' Credit-note listing per terminal. Each document in TablaDocumentos prints its number, base, VAT, total
    ''' and print count, with its reason below when one is set. Base, VAT and total sums close each
    ''' terminal block.
    ''' </summary>
    Public Class DocumentSummaryReport2
        Inherits ParameterListing
        ''' <summary>
        ''' The row order of this table sets both the order of terminal blocks and where date
        ''' headers appear; the method only reads it.
        ''' </summary>
        Private TablaDocumentos As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable

        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As CapaUtil.zClsListado.VarTrabajo, ByVal Herramientas As PrintSettings, ByVal oS As CapaUtil.zClsImpresionGeneral)
            Dim Cadena As String
            ' FechaUltima is reset for each terminal, so every terminal block starts with its
            ' date header.
            Dim FechaUltima As Date
            ' Leemos los valores de la tabla de trabajo
            Dim CAB As CapaDatos.DsDocumentos.Documentos_CabeceraRow
            Dim ValorImporte As Decimal
            Dim ValorIva As Decimal
            Dim ValorTotal As Decimal
            Dim Sumatorio As Decimal
            Dim Sumatorio1 As Decimal
            Dim Sumatorio2 As Decimal
            Dim Cadena1 As String
            Dim Cadena2 As String
            Dim Cadena3 As String
            Dim Cadena4 As String
            Dim Cadena5 As String
            Dim Numerar As Boolean
            Dim TerminalImpresion As Integer = 0
            Numerar = False
            ' Numbering is decided once for the whole run and applies to every terminal block.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                Numerar = True
            End If


            ' Establecer el ancho de salida.
            VarTrabajo.Ancho = Convert.ToInt32(Herramientas.Impresora.Ancho_Caracteres)
            ' Esto deberia salirse por pantalla como maximo.
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56
            ' The dash rule is built after the width clamp, so it matches the centred header
            ' lines.
            VarTrabajo.Ralla = New String("-", VarTrabajo.Ancho)
            ' Cabecera del informe.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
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
            ' With no documents iIndexFa stays -1, the block loop runs zero times and only the
            ' company header and the closing line are printed.
            Dim iIndexFa As Integer = -1
            Dim TerminalAnterior As Decimal = -1
            Dim a_Terminales As Decimal() = Nothing
            ' Terminals are taken in TablaDocumentos order without sorting, so rows must arrive grouped by
            ' Terminal. A terminal whose rows are split is added twice and its block prints twice.
            For Each CAB In TablaDocumentos
                If CAB.Terminal <> TerminalAnterior Then
                    TerminalAnterior = CAB.Terminal
                    iIndexFa += 1
                    If iIndexFa = 0 Then
                        ReDim a_Terminales(0)
                    Else
                        ReDim Preserve a_Terminales(iIndexFa)
                    End If
                    a_Terminales(iIndexFa) = TerminalAnterior
                End If
            Next
            For k = 0 To iIndexFa
                Sumatorio = 0
                Sumatorio1 = 0
                Sumatorio2 = 0
                FechaUltima = Nothing
                oS.EscribirTexto(TituloListado)
                oS.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
                oS.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
                oS.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
                oS.EscribirTexto(Traduc(4270) & CStr(a_Terminales(k)))
                Cadena = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(a_Terminales(k))
                oS.EscribirTexto(Cadena)
                If MostrarHoraImpresion Then oS.EscribirTexto(Traduc(5896) + DateTime.Now.ToLongTimeString)
                If Numerar Then
                    ' Each block prints the next listing number of its own terminal.
                    TerminalImpresion = TerminalMaintenanceValidator.ObtenerNumeroListado(a_Terminales(k))
                    oS.EscribirTexto(Traduc(5897) + CStr(TerminalImpresion))
                End If
                oS.EscribirTexto(VarTrabajo.Ralla)
                ' NombreImpuesto supplies the tax column title, so the heading follows the
                ' configured tax name.
                oS.EscribirTexto(Traduc(5032) + "                " + Traduc(4068) + "   " + NombreImpuesto + "     " + Traduc(3777) + " R")
                oS.EscribirTexto(VarTrabajo.Ralla)
                ' All of TablaDocumentos is read again for each terminal, and only rows of the current one
                ' are printed and summed.
                For Each CAB In TablaDocumentos
                    If CAB.Terminal = a_Terminales(k) Then
                        ' The header compares only with the last printed row of this terminal, so
                        ' rows not ordered by date repeat a date header each time the date changes
                        ' back.
                        If CAB.Fecha <> FechaUltima Then
                            oS.EscribirTexto(Traduc(6068) & CAB.Fecha)
                            FechaUltima = CAB.Fecha
                        End If
                        ' Example: Base1 = 10.00, Base2 = 5.00, Importe_IVA1 = 2.10, Importe_IVA2
                        ' = 1.05 and the rest 0 give ValorImporte 15.00, ValorIva 3.15 and
                        ' ValorTotal 18.15.
                        ValorImporte = CAB.Base1 + CAB.Base2 + CAB.Base3 + CAB.Base4 + CAB.Base5
                        ValorIva = CAB.Importe_IVA1 + CAB.Importe_IVA2 + CAB.Importe_IVA3 + CAB.Importe_IVA4 + CAB.Importe_IVA5
                        ValorTotal = ValorImporte + ValorIva
                        ' Escribir linea
                        Cadena1 = zFormatStr.sString(CAB.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        Cadena2 = zFormatStr.sDecimal(ValorImporte, zFormatStr.TipoDecimales.Basico, 2, True, False, 7,
                                                      zFormatStr.TipoAlineado.Derecha)
                        Cadena3 = zFormatStr.sDecimal(ValorIva, zFormatStr.TipoDecimales.Basico, 2, True, False, 6,
                                                      zFormatStr.TipoAlineado.Derecha)
                        Cadena4 = zFormatStr.sDecimal(ValorTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 9,
                                                      zFormatStr.TipoAlineado.Derecha)
                        ' The print count has no decimals and width 0, and is appended after the
                        ' total column.
                        Cadena5 = zFormatStr.sDecimal(CAB.Num_Impresiones, zFormatStr.TipoDecimales.Basico, 0,
                                                      True, False, 0, zFormatStr.TipoAlineado.Derecha)
                        oS.EscribirTexto(Cadena1 + " " + Cadena2 + " " + Cadena3 + " " + Cadena4 + " " + Cadena5)
                        ' The sums add the same three values printed on the line, so each block
                        ' total equals the sum of the values behind its printed lines.
                        Sumatorio = Sumatorio + ValorImporte
                        Sumatorio1 = Sumatorio1 + ValorIva
                        Sumatorio2 = Sumatorio2 + ValorTotal
                        ' The reason is tested after trimming but printed as stored, on its own
                        ' line under the document.
                        If CAB.Motivo_Abono.Trim <> "" Then
                            oS.EscribirTexto(CAB.Motivo_Abono)
                        End If
                    End If
                Next
                oS.EscribirTexto(VarTrabajo.Ralla)
                ' Escribir totales
                Cadena1 = zFormatStr.sDecimal(Sumatorio, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Cadena2 = zFormatStr.sDecimal(Sumatorio1, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Cadena3 = zFormatStr.sDecimal(Sumatorio2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                oS.EscribirTexto(Traduc(3777) + Cadena1 + " " + Cadena2 + " " + Cadena3)
                oS.EscribirTexto(VarTrabajo.Ralla)
                ' The blank line separates this terminal block from the next one or from the
                ' closing line.
                oS.EscribirTexto(" ")
            Next
            Cadena = zFormatStr.sString(Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            oS.EscribirTexto(Cadena)
        End Sub


    End Class
End Class
