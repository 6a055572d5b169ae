' Prints a plain-text delivery commission report through Ipg.EscribirTexto, one line per call,
' sized to the printer's character width. It writes a header from the name, date, shift and
' terminal-range parameters, then walks CommissionResultTable2 sorted by NumericoInt1 and
' Numerico1. It prints a heading block whenever NumericoInt1 changes and one detail row per
' record. Before each new block and after the last one it prints two subtotal lines, the summed
' Numerico2 and Numerico4 of the block just finished.
Imports CapaUtil

Partial Public Class SalesReports3
    Partial Public Class DeliveryCommissionReport
        Inherits ParameterListing

        ''' <summary>
        ''' Vt.Ancho and Vt.Ralla must be set before any header or row is printed, because every
        ''' centred field, separator and column width is derived from them.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Vt As CapaUtil.zClsListado.VarTrabajo,
                                             ByVal VtImpresora As PrintSettings,
                                             ByVal Ipg As CapaUtil.zClsImpresionGeneral)

            'Informe Format Texto de las Ventas en TPVs.
            '-------------------------------------------
            '1.- Definiciones de variables.
            Dim Linea As CapaDatosProcesos.DsInformes.GeneralRow
            Dim Str_Registro, Cadena, Cadena1, Cadena2 As String
            Dim mNumReg As Integer = 0
            Dim Numerar As Boolean = False

            ' The parameter value is used directly as a Boolean condition, so it must convert to
            ' True or False.
            If ParametroSQL("HayQueNumerar") Then Numerar = True

            '2.- Inicializa Ancho..
            Vt.Ancho = Convert.ToInt32(VtImpresora.Impresora.Ancho_Caracteres)
            ' A floor of 56 keeps the description column (Ancho - 24) at least 32 wide; a
            ' 40-column printer is laid out as if it had 56 columns.
            If Vt.Ancho < 56 Then Vt.Ancho = 56

            ' The separator line spans the full report width.
            Vt.Ralla = New String("-"c, Vt.Ancho)

            '4.- Imprime los titulos.
            '----------------------
            '--  Nombre Empresa. ---

            If Parametro("ParamNombreEmp") <> "" Then

                ' The four identification lines are printed only when the name parameter is
                ' non-empty, each centred to the full width, followed by a blank line.
                Str_Registro = zFormatStr.sString(Parametro("ParamNombreEmp"), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Ipg.EscribirTexto(Str_Registro)

                Str_Registro = zFormatStr.sString(Parametro("ParamDireccionEmp"), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Ipg.EscribirTexto(Str_Registro)

                Str_Registro = zFormatStr.sString(Parametro("ParamPoblacionEmp"), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Ipg.EscribirTexto(Str_Registro)

                Str_Registro = zFormatStr.sString(Parametro("ParamNifEmp"), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Ipg.EscribirTexto(Str_Registro)

                Ipg.EscribirTexto(" ")
            End If

            '--  Titulo del Informe. ---
            Ipg.EscribirTexto(TituloListado)

            ' The date parameters are cast to Date, so they must hold values convertible to dates.
            Ipg.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CType(Parametro("FechaInicial"), Date))
            Ipg.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CType(Parametro("FechaFinal"), Date))
            Ipg.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString())

            ' This comparison and the next use the quoted literals 'T' and 'L' against
            ' ParametroSQL, and only the matching block prints its range labels.
            If ParametroSQL("OpcionListar") = "'T'" Then
                Ipg.EscribirTexto(Traducs.Traducs.Traduc(5892) & Parametro("TerminalInicial"))
                Ipg.EscribirTexto(Parametro("DescTermIni"))
                Ipg.EscribirTexto(Traducs.Traducs.Traduc(5893) & Parametro("TerminalFinal"))
                Ipg.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Ipg.EscribirTexto(Traducs.Traducs.Traduc(5894) & Parametro("TerminalInicial"))
                Ipg.EscribirTexto(Parametro("DescTermIni"))
                Ipg.EscribirTexto(Traducs.Traducs.Traduc(5895) & Parametro("TerminalFinal"))
                Ipg.EscribirTexto(Parametro("DescTermFin"))
            End If


            ' This check reads the plain Parametro value against an unquoted "G".
            If Parametro("OpcionListar") = "G" Then
                Ipg.EscribirTexto(Traducs.Traducs.Traduc(13613) & Parametro("TerminalInicial"))
                Ipg.EscribirTexto(Parametro("DescTermIni"))
                Ipg.EscribirTexto(Traducs.Traducs.Traduc(13614) & Parametro("TerminalFinal"))
                Ipg.EscribirTexto(Parametro("DescTermFin"))
            End If


            If MostrarHoraImpresion Then Ipg.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)

            If Numerar Then
                ' The listing number is fetched only when numbering is on, keyed on the initial
                ' terminal parameter.
                mNumReg = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                Ipg.EscribirTexto(Traducs.Traducs.Traduc(5897) & mNumReg)
            End If

            Dim mAncho_Descrip As Integer
            Dim Desc1 As String
            Dim Term_Ant As Decimal
            ' Zero means no detail row has been printed yet, so the first row opens the first
            ' block.
            Term_Ant = 0

            ' The detail row uses mAncho_Descrip + 1 + 8 + 1 + 5 + 1 + 8 columns, which equals
            ' Ancho. For example, Ancho 56 gives a 32-column description.
            mAncho_Descrip = Vt.Ancho - 24
            If CodigoODescripcion = 1 Then
                Desc1 = Traducs.Traducs.Traduc(3428).ToUpper
            Else
                Desc1 = Traducs.Traducs.Traduc(5985).ToUpper
            End If
            ' Padding and then cutting makes the heading exactly mAncho_Descrip wide. With width
            ' 32, a short heading is space-filled and a 40-character one is truncated to 32.
            Desc1 = Desc1.PadRight(mAncho_Descrip, " "c)
            Desc1 = Desc1.Substring(0, mAncho_Descrip)

            Cadena = ""

            ' These are the running sums for the current block: CP_Ant over Numerico4 and CR_Ant
            ' over Numerico2.
            Dim CP_Ant As Decimal, CR_Ant As Decimal

            ' An empty filter selects every row. The sort matters because a block break is
            ' detected only between consecutive rows, so rows with the same NumericoInt1 must be
            ' adjacent.
            For Each Linea In CommissionResultTable2.Select("", "NumericoInt1,Numerico1")

                ' On the first row, this prints the block heading (the number in 6 columns plus
                ' Cadena2 cut to 30) and the column titles, and resets the sums.
                If Term_Ant = 0 Then
                    Ipg.EscribirTexto(Vt.Ralla)
                    Cadena = zFormatStr.sDecimal(Linea.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Izquierda)
                    Cadena2 = zFormatStr.sString(Linea.Cadena2, 30, zFormatStr.TipoAlineado.Izquierda)
                    Ipg.EscribirTexto(Cadena & " " & Cadena2)
                    Ipg.EscribirTexto(Vt.Ralla)
                    Ipg.EscribirTexto(Desc1 & "  " & Traducs.Traducs.Traduc(3370).ToUpper & " " & Traducs.Traducs.Traduc(4636).ToUpper & " " & Traducs.Traducs.Traduc(6585)) 'Uds.   BI        IVA          Total"
                    Ipg.EscribirTexto(Vt.Ralla)
                    CP_Ant = 0
                    CR_Ant = 0
                End If

                ' When the group value changes, this closes the previous block with its subtotals
                ' before the new heading, then zeroes the sums so each block totals only its own
                ' rows.
                If Term_Ant <> 0 And Term_Ant <> Linea.NumericoInt1 Then
                    '--- SUBTOTALES ----
                    Ipg.EscribirTexto(Vt.Ralla)
                    Cadena1 = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                    Cadena2 = zFormatStr.sDecimal(CR_Ant, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                    Ipg.EscribirTexto(Cadena1 & " " & Cadena2)

                    Cadena1 = zFormatStr.sString(Traducs.Traducs.Traduc(6587), 20, zFormatStr.TipoAlineado.Izquierda)
                    Cadena2 = zFormatStr.sDecimal(CP_Ant, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                    Ipg.EscribirTexto(Cadena1 & " " & Cadena2)
                    Ipg.EscribirTexto(Vt.Ralla)

                    'Cambia de Terminal.
                    Cadena = zFormatStr.sDecimal(Linea.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Izquierda)
                    Cadena2 = zFormatStr.sString(Linea.Cadena2, 30, zFormatStr.TipoAlineado.Izquierda)
                    Ipg.EscribirTexto(Cadena & " " & Cadena2)
                    Ipg.EscribirTexto(Vt.Ralla)
                    Ipg.EscribirTexto(Desc1 & "  " & Traducs.Traducs.Traduc(3370).ToUpper & " " & Traducs.Traducs.Traduc(4636).ToUpper & " " & Traducs.Traducs.Traduc(6585)) 'Uds.   BI        IVA          Total"
                    Ipg.EscribirTexto(Vt.Ralla)
                    CP_Ant = 0
                    CR_Ant = 0
                End If

                ' Mode 1 prints Numerico1 and mode 2 prints Cadena1. Any other mode leaves Cadena
                ' holding whatever it last contained.
                If CodigoODescripcion = 1 Then
                    Cadena = zFormatStr.sDecimal(Linea.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, mAncho_Descrip, zFormatStr.TipoAlineado.Izquierda)
                End If
                If CodigoODescripcion = 2 Then
                    Cadena = zFormatStr.sString(Linea.Cadena1, mAncho_Descrip, zFormatStr.TipoAlineado.Izquierda)
                End If

                ' The three amount columns are 8, 5 and 8 wide and right-aligned.
                Cadena1 = zFormatStr.sDecimal(Linea.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Cadena2 = zFormatStr.sDecimal(Linea.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Derecha)
                Str_Registro = zFormatStr.sDecimal(Linea.Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)

                Ipg.EscribirTexto(Cadena & " " & Cadena1 & " " & Cadena2 & " " & Str_Registro)

                ' Sums are added after the row is printed, and Term_Ant is updated last so the
                ' next row is compared against this one.
                CP_Ant += Linea.Numerico4
                CR_Ant += Linea.Numerico2
                Term_Ant = Linea.NumericoInt1

            Next Linea

            ' This closes the last block, which no group change ever triggers. With an empty table
            ' nothing is printed here, and only the header, a separator and the closing line
            ' appear.
            If Term_Ant > 0 Then
                Ipg.EscribirTexto(Vt.Ralla)
                Cadena1 = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                Cadena2 = zFormatStr.sDecimal(CR_Ant, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                Ipg.EscribirTexto(Cadena1 & " " & Cadena2)

                Cadena1 = zFormatStr.sString(Traducs.Traducs.Traduc(6587), 20, zFormatStr.TipoAlineado.Izquierda)
                Cadena2 = zFormatStr.sDecimal(CP_Ant, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                Ipg.EscribirTexto(Cadena1 & " " & Cadena2)
            End If

            ' The final separator and blank line are always printed, before the centred closing
            ' text.
            Ipg.EscribirTexto(Vt.Ralla)
            Ipg.EscribirTexto(" ")
            '--  FIN Titulo del Informe. --
            Cadena = zFormatStr.sString(Traducs.Traducs.Traduc(5900), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
            Ipg.EscribirTexto(Cadena)

        End Sub

    End Class

End Class
