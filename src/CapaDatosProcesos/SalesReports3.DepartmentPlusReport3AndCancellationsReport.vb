' Prints two fixed-width text listings by overriding ImprimirListado, writing each line to a
' zClsImpresionGeneral document. Both raise the print width to at least 56 characters and write an
' optional company block, the title, the date range, the shift, terminal-range lines chosen by
' OpcionListar and an optional listing number, then a dashed rule. DepartmentPlusReport3 prints
' SummaryRows sorted by Numerico1 descending, with grand totals of two amounts.
' CancellationsReport prints the rows of its own TablaAnulaciones grouped by date, with a subtotal
' per date and a legend for its type codes.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Public Class DepartmentPlusReport3 : Inherits ListingReportBase

        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As zClsListado.VarTrabajo, ByVal DDocumento As PrintSettings, ByVal Documento As zClsImpresionGeneral)
            Dim Linea As CapaDatosProcesos.DsInformes.DeparPlusRow
            Dim Texto1 As String
            Dim Texto2 As String
            Dim Texto3 As String
            Dim Terminal As Integer = 0
            Dim HayQueNumerar As Boolean = False

            ' CBool converts the parameter value, and text that is neither a Boolean nor a number
            ' raises an exception here.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                HayQueNumerar = True
            End If

            ' A minimum of 56 keeps LongAux, which is Ancho minus 23, positive. For example, a
            ' 40-character printer is raised to 56, giving a first column of 33.
            VarTrabajo.Ancho = Convert.ToInt32(DDocumento.Impresora.Ancho_Caracteres)
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56

            ' The rule is exactly one line wide and separates each section below.
            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            ' The four company lines print only when a company name is set, each passed through
            ' sString at the full width with mode 2.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Texto1 = sString(Parametro("ParamNombreEmp"), VarTrabajo.Ancho, 2)
                Documento.EscribirTexto(Texto1)
                Texto1 = sString(Parametro("ParamDireccionEmp"), VarTrabajo.Ancho, 2)
                Documento.EscribirTexto(Texto1)
                Texto1 = sString(Parametro("ParamPoblacionEmp"), VarTrabajo.Ancho, 2)
                Documento.EscribirTexto(Texto1)
                Texto1 = sString(Parametro("ParamNifEmp"), VarTrabajo.Ancho, 2)
                Documento.EscribirTexto(Texto1)
                Documento.EscribirTexto(" ")
            End If

            Documento.EscribirTexto(TituloListado)

            ' CType to Date raises an exception if the parameter does not hold a date.
            Documento.EscribirTexto(Traduc(6511) & " : " & CType(Parametro("FechaInicial"), Date))
            Documento.EscribirTexto(Traduc(5890) & "   : " & CType(Parametro("FechaFinal"), Date))

            Documento.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' ParametroSQL values are compared in quoted SQL-literal form, while the G case reads
            ' the unquoted Parametro value. Each option prints its own pair of label keys with the
            ' same four values.
            If ParametroSQL("OpcionListar") = "'T'" Then
                Documento.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                Documento.EscribirTexto(CStr(Parametro("DescTermIni")))
                Documento.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                Documento.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Documento.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                Documento.EscribirTexto(CStr(Parametro("DescTermIni")))
                Documento.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                Documento.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                Documento.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                Documento.EscribirTexto(CStr(Parametro("DescTermIni")))
                Documento.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                Documento.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            ' The printed time is read from the clock at print time and does not depend on the
            ' report's date range.
            If MostrarHoraImpresion Then
                Documento.EscribirTexto(Traduc(5896) & System.DateTime.Now.ToLongTimeString)
            End If

            ' Only the initial terminal is passed to get the listing number.
            If HayQueNumerar Then
                Terminal = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                Documento.EscribirTexto(Traduc(5897) & CStr(Terminal))
            End If

            Documento.EscribirTexto(VarTrabajo.Ralla)

            ' Each detail line is LongAux + 1 + 10 + 1 + 11 characters, which equals Ancho. With
            ' Ancho 56 that is 33 + 23 = 56.
            Dim LongAux As Integer = VarTrabajo.Ancho - 23
            Dim TextoAux As String

            ' The header key is chosen by the same CodigoODescripcion value that picks the first
            ' detail column below.
            If CodigoODescripcion = 1 Then
                TextoAux = Traduc(3428)
            Else
                TextoAux = Traduc(5985)
            End If
            ' Padding and then cutting fixes the label at exactly LongAux characters, so a short
            ' label is filled with spaces and a long one is truncated.
            TextoAux = TextoAux.PadRight(LongAux, " "c)
            TextoAux = TextoAux.Substring(0, LongAux)
            Documento.EscribirTexto(TextoAux & "      " & Traduc(3529) & "     " & Traduc(3370))
            Documento.EscribirTexto(VarTrabajo.Ralla)

            ' When CodigoODescripcion is neither 1 nor 2, the first column stays empty on the
            ' first row and then keeps its earlier value on later rows.
            Texto1 = ""

            ' Escribe las lineas de detalle (Una columna descripcion y 2 importes)
            ' ---------------------------------------------------------------------
            Dim Numerico1 As Decimal
            Dim Numerico2 As Decimal

            ' Select with an empty filter returns every row, ordered by Numerico1 from highest to
            ' lowest.
            For Each Linea In SummaryRows.Select("", "Numerico1 DESC")

                ' Value 1 prints the Numerico3 number as the first column, and value 2 prints the
                ' Cadena1 text, both LongAux characters wide.
                If CodigoODescripcion = 1 Then
                    Texto1 = sDecimal(Linea.Numerico3, 0, 0, True, False, LongAux, 0)
                End If
                If CodigoODescripcion = 2 Then
                    Texto1 = sString(Linea.Cadena1, LongAux, 0)
                End If

                ' The widths 10 and 11 match the column arithmetic made for LongAux.
                Texto2 = sDecimal(Linea.Numerico1, 3, 3, True, False, 10, 1)
                Texto3 = sDecimal(Linea.Numerico2, 6, 2, True, False, 11, 1)

                Documento.EscribirTexto(Texto1 & " " & Texto2 & " " & Texto3)

                ' Both totals start at zero, so an empty table prints totals of zero.
                Numerico1 = Numerico1 + Linea.Numerico1
                Numerico2 = Numerico2 + Linea.Numerico2

            Next Linea

            Documento.EscribirTexto(VarTrabajo.Ralla)
            ' Total lines use a fixed 20-character label whatever the printer width.
            Texto1 = sString(Traduc(5986), 20, 0)
            Texto2 = sDecimal(Numerico1, 3, 3, True, False, 11, 1)
            Documento.EscribirTexto(Texto1 & " " & Texto2)

            Texto1 = sString(Traduc(5899), 20, 0)
            Texto2 = sDecimal(Numerico2, 6, 2, True, False, 11, 1)
            Documento.EscribirTexto(Texto1 & " " & Texto2)
            Documento.EscribirTexto(VarTrabajo.Ralla)
            Documento.EscribirTexto(" ")

            Texto1 = sString(Traduc(5987), VarTrabajo.Ancho, 2)
            Documento.EscribirTexto(Texto1)

            Texto1 = sString(Traduc(5988), VarTrabajo.Ancho, 2)
            Documento.EscribirTexto(Texto1)
            ' NombreImpuesto is appended to the translated text before that line is formatted.
            Texto1 = sString(Traduc(5989) & NombreImpuesto, VarTrabajo.Ancho, 2)
            Documento.EscribirTexto(Texto1)

            Documento.EscribirTexto(" ")
            Texto1 = sString(Traduc(5900), VarTrabajo.Ancho, 2)
            Documento.EscribirTexto(Texto1)

        End Sub

    End Class

    ''' <summary>
    ''' Lists cancelled lines one date at a time, with a column for each flag and a legend chosen by
    ''' AppConfiguration.
    ''' </summary>
    Public Class CancellationsReport : Inherits ParameterListing
        ''' <summary>
        ''' Created empty with the report object. ImprimirListado prints whatever rows it holds at
        ''' that moment, and with none it prints only the headers and the legend.
        ''' </summary>
        Private TablaAnulaciones As New CapaDatos.DsAnulaciones.AnulacionesDataTable


        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As zClsListado.VarTrabajo, ByVal DDocumento As PrintSettings, ByVal Documento As zClsImpresionGeneral)
            Dim Linea As CapaDatos.DsAnulaciones.AnulacionesRow
            Dim Texto1 As String
            Dim Texto2 As String
            Dim Texto3 As String
            Dim Texto4 As String
            Dim Texto5 As String
            Dim Texto6 As String
            Dim Texto8 As String
            Dim Texto7 As String
            Dim Terminal As Integer = 0
            Dim HayQueNumerar As Boolean = False

            ' The header block up to the first rule is built step for step as in
            ' DepartmentPlusReport3.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                HayQueNumerar = True
            End If

            VarTrabajo.Ancho = Convert.ToInt32(DDocumento.Impresora.Ancho_Caracteres)
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56

            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Texto1 = sString(Parametro("ParamNombreEmp"), VarTrabajo.Ancho, 2)
                Documento.EscribirTexto(Texto1)
                Texto1 = sString(Parametro("ParamDireccionEmp"), VarTrabajo.Ancho, 2)
                Documento.EscribirTexto(Texto1)
                Texto1 = sString(Parametro("ParamPoblacionEmp"), VarTrabajo.Ancho, 2)
                Documento.EscribirTexto(Texto1)
                Texto1 = sString(Parametro("ParamNifEmp"), VarTrabajo.Ancho, 2)
                Documento.EscribirTexto(Texto1)
                Documento.EscribirTexto(" ")
            End If

            Documento.EscribirTexto(TituloListado)

            Documento.EscribirTexto(Traduc(6511) & " : " & CType(Parametro("FechaInicial"), Date))
            Documento.EscribirTexto(Traduc(5890) & "   : " & CType(Parametro("FechaFinal"), Date))

            Documento.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            If ParametroSQL("OpcionListar") = "'T'" Then
                Documento.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                Documento.EscribirTexto(CStr(Parametro("DescTermIni")))
                Documento.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                Documento.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Documento.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                Documento.EscribirTexto(CStr(Parametro("DescTermIni")))
                Documento.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                Documento.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                Documento.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                Documento.EscribirTexto(CStr(Parametro("DescTermIni")))
                Documento.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                Documento.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If MostrarHoraImpresion Then
                Documento.EscribirTexto(Traduc(5896) & System.DateTime.Now.ToLongTimeString)
            End If

            If HayQueNumerar Then
                Terminal = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                Documento.EscribirTexto(Traduc(5897) & CStr(Terminal))
            End If

            Documento.EscribirTexto(VarTrabajo.Ralla)

            ' Each detail line is 5+1+1+1+6+1+LongAux+1+8+1+2+1+1+1+1 characters, which is LongAux
            ' + 31, so it fills Ancho. With Ancho 56, LongAux is 25.
            Dim LongAux As Integer = VarTrabajo.Ancho - 31
            Dim TextoAux As String

            TextoAux = Traduc(5985)

            ' The column heading is forced to exactly LongAux characters, so it sits above the
            ' description column.
            TextoAux = TextoAux.PadRight(LongAux, " "c)
            TextoAux = TextoAux.Substring(0, LongAux)

            Dim TotalLinea As Decimal
            ' Starting at Date.MinValue makes the first row with any later date open a new group.
            Dim Fecha As Date = Date.MinValue
            Dim TextoTipoLinea As String = ""
            ' Stays False until a row has been printed, so no subtotal is written before the first
            ' group.
            Dim ImprimeEncabezado As Boolean = False

            ' Rows are sorted by date and then by cancellation time. The grouping depends on this
            ' order, because a change of date closes the current group.
            For Each Linea In TablaAnulaciones.Select("", "Fecha,Hora_Anulacion")
                ' When the date changes, the previous date's subtotal is printed before the new
                ' date heading.
                If Fecha <> Linea.Fecha Then
                    If ImprimeEncabezado Then
                        Documento.EscribirTexto(VarTrabajo.Ralla)
                        Texto1 = sString(Traduc(5899), 20, 0)
                        Texto2 = sDecimal(TotalLinea, 6, 2, True, False, 11, 1)
                        Documento.EscribirTexto(Texto1 & " " & Texto2)
                        Documento.EscribirTexto(VarTrabajo.Ralla)
                    End If

                    Texto1 = sFecha(Linea.Fecha, 1, Nothing, 10, 0)
                    Documento.EscribirTexto(Traduc(3369) & Texto1)
                    Documento.EscribirTexto(Traduc(1375) & "  T   " & Traduc(3531).ToUpper & " " & TextoAux & "  " & Traduc(3370).ToUpper & " TL C D")
                    Documento.EscribirTexto(VarTrabajo.Ralla)
                    Fecha = Linea.Fecha
                    ' The subtotal is reset for each date, so TotalLinea only ever covers one day.
                    TotalLinea = 0
                End If

                Texto1 = sFecha(Linea.Hora_Anulacion, 2, Nothing, 5, 0)
                ' The shift is formatted into a single character.
                Texto2 = sDecimal(Linea.Turno, 0, 0, True, False, 1, 2)

                Texto3 = sDecimal(Linea.Empleado_Anulacion, 0, 0, True, False, 6, 1)
                Texto4 = sString(Linea.Descripcion, LongAux, 0)
                Texto5 = sDecimal(Linea.Total_Linea, 6, 2, True, False, 8, 1)

                ' In import or matrix mode, the two letters combine Tipo_Anulacion and
                ' Tipo_Comanda. Otherwise only Tipo_Comanda 0 gets T or L, and Tipo_Comanda 1
                ' prints blank. If a field holds any value other than 0 or 1, TextoTipoLinea keeps
                ' its previous value, which after the first row is the previous row's S or N.
                If AppConfiguration.EsTipoImportacion() OrElse AppConfiguration.EsTipoMatriz() Then
                    If Linea.Tipo_Anulacion = 0 And Linea.Tipo_Comanda = 0 Then TextoTipoLinea = "LB"
                    If Linea.Tipo_Anulacion = 0 And Linea.Tipo_Comanda = 1 Then TextoTipoLinea = "LM"
                    If Linea.Tipo_Anulacion = 1 And Linea.Tipo_Comanda = 0 Then TextoTipoLinea = "TB"
                    If Linea.Tipo_Anulacion = 1 And Linea.Tipo_Comanda = 1 Then TextoTipoLinea = "TM"
                Else
                    If Linea.Tipo_Anulacion = 0 And Linea.Tipo_Comanda = 0 Then TextoTipoLinea = "L "
                    If Linea.Tipo_Anulacion = 0 And Linea.Tipo_Comanda = 1 Then TextoTipoLinea = "  "
                    If Linea.Tipo_Anulacion = 1 And Linea.Tipo_Comanda = 0 Then TextoTipoLinea = "T "
                    If Linea.Tipo_Anulacion = 1 And Linea.Tipo_Comanda = 1 Then TextoTipoLinea = "  "
                End If

                Texto6 = sString(TextoTipoLinea, 2, 2)

                ' TextoTipoLinea is reused for the S/N flags once the type code has been captured
                ' in Texto6.
                If Linea.Enviada_Imp_Aux Then
                    TextoTipoLinea = "S"
                Else
                    TextoTipoLinea = "N"
                End If

                Texto8 = sString(TextoTipoLinea, 1, 2)

                If Linea.Comprobante_Emitido Then
                    TextoTipoLinea = "S"
                Else
                    TextoTipoLinea = "N"
                End If

                Texto7 = sString(TextoTipoLinea, 1, 2)

                ' Texto8 (Enviada_Imp_Aux) is printed before Texto7 (Comprobante_Emitido), in the
                ' order of the TL, C and D headings.
                Documento.EscribirTexto(Texto1 & " " & Texto2 & " " & Texto3 & " " & Texto4 & " " & Texto5 & " " & Texto6 & " " & Texto8 & " " & Texto7)

                TotalLinea = TotalLinea + Linea.Total_Linea
                ImprimeEncabezado = True
                ' A non-blank reason is printed unformatted on its own line under the row, outside
                ' the column widths.
                If Linea.Motivo.Trim <> "" Then
                    Documento.EscribirTexto(Linea.Motivo)
                End If

            Next Linea

            ' The last date's subtotal is printed here, because the loop only closes a group when
            ' a new date appears.
            If ImprimeEncabezado Then
                Documento.EscribirTexto(VarTrabajo.Ralla)
                Texto1 = sString(Traduc(5899), 20, 0)
                Texto2 = sDecimal(TotalLinea, 6, 2, True, False, 11, 1)
                Documento.EscribirTexto(Texto1 & " " & Texto2)
                Documento.EscribirTexto(VarTrabajo.Ralla)
            End If
            Documento.EscribirTexto(" ")
            ' The legend uses the same mode test as the rows, so it explains the code set that was
            ' actually printed.
            If AppConfiguration.EsTipoImportacion() OrElse AppConfiguration.EsTipoMatriz() Then
                Documento.EscribirTexto("TB = " & Traduc(6644))
                Documento.EscribirTexto("LB = " & Traduc(6645))
                Documento.EscribirTexto("TM = " & Traduc(6648))
                Documento.EscribirTexto("LM = " & Traduc(6650))
            Else
                Documento.EscribirTexto("T = " & Traduc(6652))
                Documento.EscribirTexto("L = " & Traduc(6653))
            End If
            Documento.EscribirTexto(" ")
            Texto1 = sString(Traduc(5900), VarTrabajo.Ancho, 2)
            Documento.EscribirTexto(Texto1)

        End Sub

    End Class

End Class
