' Prints the detailed fiscal-control-by-terminal listing as text lines on the supplied printer
' object. It writes the same company and filter header as the other listings, then one line per
' TablaTerminales row sorted by Cadena3, then a totals line. The concept column width is derived
' from the printer width, so the data and totals lines always come out exactly as wide as the
' separator. Three local sums collect the quantity, amount and percentage columns during the row
' loop, and the totals line is printed from them.
Imports CapaUtil

Partial Public Class SalesReports3

#Region "Funciones - Control fiscal por terminal detallado"

    Public Class TotalsReport
        Inherits ParameterListing
        ''' <summary>
        ''' The rows printed by the listing come from this table. Each row must supply Cadena3 for
        ''' the concept and Numerico8, Numerico5 and Numerico6 for the three figures.
        ''' </summary>
        Private TablaTerminales As New DsInformes.GeneralDataTable

        Protected Overrides Sub ImprimirListado(DatosImpresion As VarTrabajo, Configuracion As PrintSettings, Impresora As zClsImpresionGeneral)

            Dim HayQueNumerar As Boolean = False
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If


            Dim TextoDatoEnImpresora As String

            Dim ConceptoFormateado As String

            ' Imprime los datos de la empresa en la cabecera
            DatosImpresion.Ancho = Convert.ToInt32(Configuracion.Impresora.Ancho_Caracteres)
            ' Raising the width to 56 also fixes the smallest concept column: 56 - 22 = 34
            ' characters.
            If DatosImpresion.Ancho < 56 Then
                DatosImpresion.Ancho = 56
            End If

            DatosImpresion.Ralla = New String("-"c, DatosImpresion.Ancho)

            ' The centred company lines are printed only when a company name is set.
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

            Impresora.EscribirTexto(TituloListado)

            Impresora.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

            Impresora.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)

            ' Each option check is a separate If on a different parameter form: quoted for the SQL
            ' value, plain for "G".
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

            If MostrarHoraImpresion Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            End If

            Dim NumeroTerminal As Integer = 0

            ' When numbering is off, NumeroTerminal stays 0 and no line is written.
            If HayQueNumerar = True Then
                NumeroTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5897) & NumeroTerminal)
            End If

            Impresora.EscribirTexto(DatosImpresion.Ralla)

            ' Twenty-two characters are reserved for the figures: 6 + 7 + 6 = 19 for the fields
            ' plus 3 single spaces. A data row is therefore exactly Ancho wide; on a 56-character
            ' printer the concept column is 34.
            Dim Col2 As Integer = DatosImpresion.Ancho - 22
            Dim Lin As String = Traducs.Traducs.Traduc(14620)
            ' The label is padded and then truncated to exactly Col2, so a long translation cannot
            ' push the heading labels out of line. Substring is safe here because PadRight has
            ' already made the string at least Col2 long.
            Lin = Lin.PadRight(Col2, " "c)
            Lin = Lin.Substring(0, Col2)

            ' The heading uses double spaces between labels while data rows use single spaces, so
            ' heading and figure columns may not align exactly.
            Impresora.EscribirTexto(Lin & "  " & Traducs.Traducs.Traduc(3529) & "  " & Traducs.Traducs.Traduc(14616) & "  " & Traducs.Traducs.Traduc(13643))
            Impresora.EscribirTexto(DatosImpresion.Ralla)

            ' These Decimal locals start at zero by default and are only added to inside the loop.
            ' With no rows, the totals line shows zeros.
            Dim CantCadena3 As Decimal
            Dim ImpCadena3 As Decimal
            Dim PorcCadena3 As Decimal
            ' Bucle de las secciones Generales
            For Each Rec As DsInformes.GeneralRow In TablaTerminales.Select("", "Cadena3")
                ConceptoFormateado = zFormatStr.sString(Rec.Cadena3,
                                                    Col2,
                                                    zFormatStr.TipoAlineado.Izquierda)

                Dim TotCantFormateado = zFormatStr.sDecimal(Rec.Numerico8,
                                                              zFormatStr.TipoDecimales.Basico,
                                                              2,
                                                              True,
                                                              False,
                                                              6,
                                                              zFormatStr.TipoAlineado.Derecha)

                Dim TotImptFormateado = zFormatStr.sDecimal(Rec.Numerico5,
                                                              zFormatStr.TipoDecimales.Basico,
                                                              2,
                                                              True,
                                                              False,
                                                              7,
                                                              zFormatStr.TipoAlineado.Derecha)

                Dim TotPorcFormateado = zFormatStr.sDecimal(Rec.Numerico6,
                                                              zFormatStr.TipoDecimales.Basico,
                                                              2,
                                                              True,
                                                              False,
                                                              6,
                                                              zFormatStr.TipoAlineado.Derecha)

                Impresora.EscribirTexto(ConceptoFormateado & " " & TotCantFormateado & " " & TotImptFormateado & " " & TotPorcFormateado)

                CantCadena3 += Rec.Numerico8
                ImpCadena3 += Rec.Numerico5
                ' The percentages are added as plain numbers, so the totals line shows their sum.
                ' For example, 40.00 and 35.50 give 75.50.
                PorcCadena3 += Rec.Numerico6
            Next
            Impresora.EscribirTexto(DatosImpresion.Ralla)

            ' Totales:
            ConceptoFormateado = zFormatStr.sString("",
                                                        Col2,
                                                        zFormatStr.TipoAlineado.Izquierda)
            ' The totals reuse the row widths of 6, 7 and 6, so they line up under the figures
            ' they sum.
            Dim TtCant As String = zFormatStr.sDecimal(CantCadena3,
                                                              zFormatStr.TipoDecimales.Basico,
                                                              2,
                                                              True,
                                                              False,
                                                              6,
                                                              zFormatStr.TipoAlineado.Derecha)
            Dim TtImpt As String = zFormatStr.sDecimal(ImpCadena3,
                                                              zFormatStr.TipoDecimales.Basico,
                                                              2,
                                                              True,
                                                              False,
                                                              7,
                                                              zFormatStr.TipoAlineado.Derecha)
            Dim TtPorc As String = zFormatStr.sDecimal(PorcCadena3,
                                                              zFormatStr.TipoDecimales.Basico,
                                                              2,
                                                              True,
                                                              False,
                                                              6,
                                                              zFormatStr.TipoAlineado.Derecha)


            Impresora.EscribirTexto(ConceptoFormateado & " " & TtCant & " " & TtImpt & " " & TtPorc)
            Impresora.EscribirTexto(DatosImpresion.Ralla)


            ' The closing text is centred over the whole printer width after the final separator.
            ConceptoFormateado = zFormatStr.sString(Traducs.Traducs.Traduc(5900),
                                                             DatosImpresion.Ancho,
                                                             zFormatStr.TipoAlineado.Centro)

            Impresora.EscribirTexto(ConceptoFormateado)
        End Sub
    End Class

#End Region

End Class
