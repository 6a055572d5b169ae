' Prints a fixed-width text listing of order payments from Dt_PagosComandas, grouped by terminal.
' The header part follows the same order as the document listing: company block, title, terminal
' range chosen by OpcionListar, optional print time and listing number. Distinct terminals are
' first collected as a sorted array. Then, for each terminal, a heading with its number and
' description is printed, followed by its payments. Salon and table columns appear only when
' AppConfiguration.UsaSalones or UsaMesas is true, and this test is made for the column header and
' again for every row so that both layouts stay aligned.
Imports CapaUtil.zClsListado.VarTrabajo

Partial Public Class SalesReports3
    Partial Public Class PaymentListingReport
        Inherits ParameterListing
        ''' <summary>
        ''' Source rows for the listing, only read here. An empty table prints the headers,
        ''' separators and footer with no terminal sections.
        ''' </summary>
        Private Dt_PagosComandas As New DsInformesDos.DtPagosComandasDataTable

        Protected Overrides Sub ImprimirListado(ByVal Trabajo As CapaUtil.zClsListado.VarTrabajo, ByVal Configuracion As PrintSettings, ByVal Impresora As CapaUtil.zClsImpresionGeneral)
            Dim Fila As CapaDatosProcesos.DsInformesDos.DtPagosComandasRow
            Dim Cadena1 As String
            Dim Cadena2 As String
            Dim Cadena3 As String
            Dim Cadena4 As String
            Dim Cadena5 As String
            Dim Cadena6 As String
            Dim Cadena8 As String
            Dim Cadena9 As String
            Dim NumerarTickets As Boolean = False
            Dim NumeroListado As Integer
            NumeroListado = 0
            ' The parameter is converted to Boolean implicitly, and the result decides whether a
            ' listing number is fetched and printed.
            If ParametroSQL("HayQueNumerar") Then
                NumerarTickets = True
            End If

            'Asignamos el ancho del papel que se imprime
            Trabajo.Ancho = Configuracion.Impresora.Ancho_Caracteres
            ' Minimum width of 56 characters, which is exactly the width of a row in the salon
            ' layout.
            If Trabajo.Ancho < 56 Then Trabajo.Ancho = 56
            'Calculamos una linea para imprimir con caracteres de ralla
            Trabajo.Ralla = New String("-"c, Trabajo.Ancho)

            'Imprimimos un encabezado con los datos de la empresa
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamNombreEmp"), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(Cadena1)
                Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamDireccionEmp"), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(Cadena1)
                Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamPoblacionEmp"), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(Cadena1)
                Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamNifEmp"), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(Cadena1)
                Impresora.EscribirTexto(" ")
            End If

            'Imprimimos el título del listado
            Impresora.EscribirTexto(TituloListado)
            'Imprimimos el terminal inicial y final dependiendo del parámetro en el report
            If ParametroSQL("OpcionListar") = "'T'" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If
            If MostrarHoraImpresion Then Impresora.EscribirTexto(Traducs.Traducs.Traduc(5896) & DateTime.Now.ToLongTimeString)
            If NumerarTickets Then
                ' The listing number comes from the start terminal only, and NumeroListado stays 0
                ' when numbering is off.
                NumeroListado = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(NumeroListado))
            End If


            Impresora.EscribirTexto(Trabajo.Ralla)
            ' The same UsaSalones/UsaMesas test is repeated for each row, so the header chosen
            ' here matches the row layout below.
            If AppConfiguration.UsaSalones() OrElse AppConfiguration.UsaMesas() Then
                Impresora.EscribirTexto("Sa Mesa Fecha/Hora           FP            Importe   Em")
            Else
                Impresora.EscribirTexto("Fecha/Hora           FP            Importe   Em")
            End If

            Impresora.EscribirTexto(Trabajo.Ralla)
            Dim aValores() As Decimal
            Dim Rec As Decimal = -1
            Dim Puntero As Integer = -1
            ' Collects the distinct terminals in ascending order. For example, 2,2,4 gives
            ' aValores = {2,4} and Puntero = 1. An empty table leaves Puntero at -1, and the
            ' section loop then does not run.
            For Each Fila In Dt_PagosComandas.Select("", "Terminal")
                If Fila.Terminal <> Rec Then
                    Rec = Fila.Terminal
                    Puntero = Puntero + 1
                    If Puntero = 0 Then
                        ReDim aValores(0)
                    Else
                        ReDim Preserve aValores(Puntero)
                    End If
                    aValores(Puntero) = Rec
                End If
            Next
            Rec = -1
            ' All fields start empty. Cadena2 is never assigned again, so in the salon layout its
            ' slot is just the two spaces around it.
            Cadena1 = ""
            Cadena2 = ""
            Cadena3 = ""
            Cadena4 = ""
            Cadena5 = ""
            Cadena6 = ""
            Cadena8 = ""
            Cadena9 = ""
            For aDo As Integer = 0 To Puntero
                'Seccion(1)
                Cadena1 = CapaUtil.zFormatStr.sString(TerminalMaintenanceValidator.ObtenerDescripcionTerminal(aValores(aDo)), 40, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Cadena3 = CapaUtil.zFormatStr.sDecimal(aValores(aDo), CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Impresora.EscribirTexto(Cadena3 & " " & Cadena1)

                'Seccion(2)
                For Each Fila In Dt_PagosComandas.Select("Terminal =" & aValores(aDo), "Salon_Barra,Mesa")
                    If AppConfiguration.UsaSalones() OrElse AppConfiguration.UsaMesas() Then
                        ' Salon 0 prints BARRA in 5 characters and a one-space table field, while
                        ' other salons print a 2-character salon and a 4-character table. Both
                        ' give 8 characters before the date (5+1+0+1+1 and 2+1+0+1+4), which keeps
                        ' the columns aligned.
                        If Fila.Salon_Barra = 0 Then
                            Cadena1 = CapaUtil.zFormatStr.sString("BARRA", 5, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                            Cadena3 = " "
                        Else
                            Cadena1 = CapaUtil.zFormatStr.sDecimal(Fila.Salon_Barra, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 2, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                            Cadena3 = CapaUtil.zFormatStr.sDecimal(Fila.Mesa, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 4, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                        End If
                    End If
                    ' Date and time in long form, in 20 characters. Then come the payment code
                    ' (2), its name from PaymentFormNames (10), the amount with 2 decimals (9) and
                    ' the employee (2).
                    Cadena4 = CapaUtil.zFormatStr.sFecha(Fila.Hora, CapaUtil.zFormatStr.TipoFecha.Larga, Nothing, 20, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    Cadena5 = CapaUtil.zFormatStr.sDecimal(Fila.Forma_Pago, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 2, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    Cadena6 = CapaUtil.zFormatStr.sString(PaymentFormNames.FindPaymentMethod(Fila.Forma_Pago), 10, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    Cadena8 = CapaUtil.zFormatStr.sDecimal(Fila.Importe, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 9, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    Cadena9 = CapaUtil.zFormatStr.sDecimal(Fila.Empleado, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 2, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    If AppConfiguration.UsaSalones() OrElse AppConfiguration.UsaMesas() Then
                        ' Salon layout width: 8 + 1 + 20 + 1 + 2 + 1 + 10 + 1 + 9 + 1 + 2 = 56
                        ' characters, exactly the minimum paper width.
                        Impresora.EscribirTexto(Cadena1 & " " & Cadena2 & " " & Cadena3 & " " & _
                                                Cadena4 & " " & Cadena5 & " " & _
                                                Cadena6 & " " & _
                                                Cadena8 & " " & Cadena9)
                    Else
                        ' Without salons or tables the line drops the first three fields and is 47
                        ' characters wide. Cadena1 and Cadena3 still hold the terminal heading
                        ' values here, but they are not printed.
                        Impresora.EscribirTexto(Cadena4 & " " & Cadena5 & " " & _
                                                Cadena6 & " " & _
                                                Cadena8 & " " & Cadena9)

                    End If
                Next Fila
            Next
            Impresora.EscribirTexto(Trabajo.Ralla)
            Impresora.EscribirTexto(" ")
            ' Closing line: a translated text centred on the full paper width, after a separator
            ' and a blank line.
            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5900), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            Impresora.EscribirTexto(Cadena1)
        End Sub
    End Class
End Class
