' Prints the detailed cash-control listing to the printer object, one text line at a time: a
' centred company block, the user's filters, one balance line per TablaCajaLin row with a grand
' total, and one line per TablaFpCaja row with its own total. All of this happens in a single pass
' through ImprimirListado. Filter values come from Parametro and ParametroSQL, and the line width
' is fixed first in DatosImpresion so that the separator and the centred texts share it.
Imports CapaUtil

Partial Public Class SalesReports3

#Region "Funciones - Ctrl de caja detallado"

    Partial Public Class CashBoxReport
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the whole report in strict top-to-bottom order, because every EscribirTexto call
        ''' appends one line and nothing is buffered or reordered. The two running sums,
        ''' TotalParcial and TotalUn, are each reset just before the loop that fills them.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(DatosImpresion As VarTrabajo, Configuracion As PrintSettings, Impresora As zClsImpresionGeneral)
            Dim TextoDatoEnImpresora As String
            Dim TextoSubCajas As String
            Dim TextoSaldo As String
            Dim Unidades As String
            Dim Descripcion As String
            Dim Total As String
            Dim TotalSubcaja As Decimal
            Dim TotalParcial As Decimal
            Dim TotalUn As Decimal
            Dim HayQueNumerar As Boolean = False
            Dim NumeroTerminal As Integer = 0

            ' Imprime los datos de la empresa en la cabecera
            DatosImpresion.Ancho = Convert.ToInt32(Configuracion.Impresora.Ancho_Caracteres)
            ' The printer width is raised to at least 56 characters, because the fixed-width rows
            ' below are built to that size. For example, a balance row is 39 + 1 + 16 = 56
            ' characters wide, so a narrower printer would wrap or cut them.
            If DatosImpresion.Ancho < 56 Then
                DatosImpresion.Ancho = 56
            End If

            ' The separator is built after clamping, so it always matches the width actually used,
            ' for example 56 dashes on a 40-column setting.
            DatosImpresion.Ralla = New String("-"c, DatosImpresion.Ancho)

            ' HayQueNumerar only becomes True when the SQL parameter converts to True; any other
            ' convertible value leaves it False.
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If

            ' The whole company block is skipped when the company name is empty, even if the
            ' address, town or tax-id parameters hold values.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then

                TextoDatoEnImpresora = zFormatStr.sString(Parametro("ParamNombreEmp"), DatosImpresion.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(TextoDatoEnImpresora)

                TextoDatoEnImpresora = zFormatStr.sString(Parametro("ParamDireccionEmp"), DatosImpresion.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(TextoDatoEnImpresora)

                TextoDatoEnImpresora = zFormatStr.sString(Parametro("ParamPoblacionEmp"), DatosImpresion.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(TextoDatoEnImpresora)

                TextoDatoEnImpresora = zFormatStr.sString(Parametro("ParamNifEmp"), DatosImpresion.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(TextoDatoEnImpresora)

                Impresora.EscribirTexto(" ")

            End If

            TotalSubcaja = 0
            TotalParcial = 0

            ' Presenta los filtros que haya introducido el usuario.
            Impresora.EscribirTexto(TituloListado)

            ' CDate turns the stored parameter back into a Date, and concatenation then formats it
            ' in the current culture's default date form. A value that cannot be converted throws
            ' here, before any row prints.
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

            Impresora.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)

            ' The SQL-form parameter is compared with its quotes included ('T', 'L'), while the
            ' "G" check below reads the plain parameter. The three checks are independent Ifs, so
            ' each one that matches adds its own pair of terminal lines.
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

            ' Hora de impresión según solicitud del usuario:
            If MostrarHoraImpresion Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            End If

            ' Número de terminal:
            If HayQueNumerar = True Then
                ' TerminalInicial is converted with CDec before the lookup, and the returned
                ' Integer is printed after the translated label.
                NumeroTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5897) & NumeroTerminal)
            End If

            Impresora.EscribirTexto(DatosImpresion.Ralla)

            For Each Fila As DsInformesTres.DtCajaLinRow In TablaCajaLin.Rows
                ' Each subcash balance is income minus outgoings; for example, ImpEnt 150.00 and
                ' ImpSal 40.00 give 110.00. A row with more outgoings than income prints a
                ' negative balance.
                TotalSubcaja = Fila.ImpEnt - Fila.ImpSal
                TextoSubCajas = zFormatStr.sString(Fila.Descripcion,
                                                       39,
                                                       zFormatStr.TipoAlineado.Izquierda)
                TextoSaldo = zFormatStr.sDecimal(TotalSubcaja,
                                                      zFormatStr.TipoDecimales.Basico,
                                                      2,
                                                      True,
                                                      False,
                                                      16,
                                                      zFormatStr.TipoAlineado.Derecha)
                Impresora.EscribirTexto(TextoSubCajas & " " & TextoSaldo)
                ' TotalParcial accumulates the signed balances, so for rows of 110.00 and -20.00
                ' the total line shows 90.00.
                TotalParcial += TotalSubcaja
            Next

            Impresora.EscribirTexto(" ")

            ' The total line reuses the 39 + 1 + 16 layout of the rows above, so its figure lines
            ' up under the row balances.
            TextoSubCajas = zFormatStr.sString(Traducs.Traducs.Traduc(1484),
                                                       39,
                                                       zFormatStr.TipoAlineado.Izquierda)
            TextoSaldo = zFormatStr.sDecimal(TotalParcial,
                                                  zFormatStr.TipoDecimales.Basico,
                                                  2,
                                                  True,
                                                  False,
                                                  16,
                                                  zFormatStr.TipoAlineado.Derecha)
            Impresora.EscribirTexto(TextoSubCajas & " " & TextoSaldo)

            Impresora.EscribirTexto(DatosImpresion.Ralla)
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(6372))
            Impresora.EscribirTexto(DatosImpresion.Ralla)
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(6913) & " " & Traducs.Traducs.Traduc(3794) & "                                " & Traducs.Traducs.Traduc(3370))
            Impresora.EscribirTexto(DatosImpresion.Ralla)

            TotalUn = 0

            ' Select() with no arguments returns every row of TablaFpCaja in the table's current
            ' order.
            For Each Fila As DsInformesTres.FpCajaRow In TablaFpCaja.Select()
                ' Units print with no decimals, unlike the money columns, in a
                ' 5-character left-aligned field.
                Unidades = zFormatStr.sDecimal(Fila.Numerico1,
                                      zFormatStr.TipoDecimales.Basico,
                                      0,
                                      True,
                                      False,
                                      5,
                                      zFormatStr.TipoAlineado.Izquierda)
                ' The line is 5 + 1 + 33 + 1 + 16 = 56 characters, again matching the minimum
                ' width.
                Descripcion = zFormatStr.sString(Fila.Cadena1,
                                                 33,
                                                 zFormatStr.TipoAlineado.Izquierda)
                Total = zFormatStr.sDecimal(Fila.Numerico2,
                                            zFormatStr.TipoDecimales.Basico,
                                            2,
                                            True,
                                            False,
                                            16,
                                            zFormatStr.TipoAlineado.Derecha)

                Impresora.EscribirTexto(Unidades & " " & Descripcion & " " & Total)

                ' TotalUn sums Numerico2, the money column printed on the right, not the units
                ' count, so the final figure is a money total.
                TotalUn += Fila.Numerico2

            Next

            Impresora.EscribirTexto(" ")

            ' The total line is 37 + 1 + 18 = 56 characters. The wider 18-character figure field
            ' starts two characters earlier than the row totals above it.
            Descripcion = zFormatStr.sString(Traducs.Traducs.Traduc(1384),
                                                    37,
                                                    zFormatStr.TipoAlineado.Izquierda)
            Total = zFormatStr.sDecimal(TotalUn,
                                        zFormatStr.TipoDecimales.Basico,
                                        2,
                                        True,
                                        False,
                                        18,
                                        zFormatStr.TipoAlineado.Derecha)
            Impresora.EscribirTexto(Descripcion & " " & Total)
            Impresora.EscribirTexto(DatosImpresion.Ralla)
            Impresora.EscribirTexto(" ")

            ' The closing text is centred across the full clamped width rather than the fixed 56,
            ' so it stays centred on wider printers.
            Descripcion = zFormatStr.sString(Traducs.Traducs.Traduc(5900),
                                             DatosImpresion.Ancho,
                                             zFormatStr.TipoAlineado.Centro)

            Impresora.EscribirTexto(Descripcion)

        End Sub
    End Class

#End Region

End Class
