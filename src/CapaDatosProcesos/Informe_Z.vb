''' <summary>
''' Prints a cash-count closing ticket, line by line, to the supplied printer object, using report
''' parameters and several data tables that the base listing class has already loaded. The header
''' comes first: the company block, then date, terminal and shift, then optional listing numbers.
''' The first section reads a single summary row from TablaCierreTurno and prints counted ranges and
''' amounts. Which of its lines appear depends on AppConfiguration.abnz and abod. TablaDesgloseCaja,
''' TablaArqueo and TablaDescuadre are then printed in that order, each with its own total. A
''' Decimal accumulator, Importe, is shared by all sections and is reset to zero before each group
''' it totals.
''' </summary>
Public Class SalesReports3
Partial Public Class CashCountReport
    Inherits ParameterListing

    ''' <summary>
    ''' Overrides the base listing's print step. Every body line is a label padded to the ticket
    ''' width minus 12, followed by an amount right-aligned in 12 columns, so both columns line up
    ''' on every line. The order of the EscribirTexto calls is the order in which lines appear on
    ''' paper.
    ''' </summary>
    Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As CapaUtil.zClsListado.VarTrabajo, ByVal cfg As PrintSettings, ByVal Imp As CapaUtil.zClsImpresionGeneral)
        Dim drDeparPlus As DsInformes.DeparPlusRow
        Dim blnHayqNumerar As Boolean
        Dim blnHayqNumerarDos As Boolean
        Dim alTerminal As Integer = 0
        Dim drFP As DsInformes.FpRow
        Dim drIva As DsInformes.IvaRow
        Dim drGeneral As DsInformes.General1Row()
        Dim Cadena1, Cadena2, Cadena3 As String
        Dim FechaImpresion As Date
        Dim TerminalImpresion As Decimal
        Dim TurnoImpresion As Decimal
        Dim Importe As Decimal
        Dim Terminal As String
        Dim Turno As String

        ' Both flags start False and become True only when their SQL parameter converts to True.
        ' They are independent, so a ticket can carry zero, one or two listing-number lines.
        blnHayqNumerar = False
        blnHayqNumerarDos = False
        If ParametroSQL("HayQueNumerar") Then blnHayqNumerar = True
        If ParametroSQL("HayQueNumerarDos") Then blnHayqNumerarDos = True

        ' Single quotes are removed from the SQL-parameter form of shift and terminal, so the
        ' header shows the bare values.
        Turno = ParametroSQL("TURNO").Replace("'", "")
        Terminal = ParametroSQL("TERMINAL").Replace("'", "")

        ' The ticket width comes from the configured printer's character width and drives every
        ' later padding call.
        VarTrabajo.Ancho = System.Convert.ToInt32(cfg.Impresora.Ancho_Caracteres)

        ' Widths below 56 are raised to 56, so the label column never drops under 44 characters
        ' (56 - 12). For example, a 40-character printer is still laid out as if it were 56 wide.
        If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56
        ' The separator is a row of dashes exactly as wide as the ticket. It is reused between all
        ' sections.
        VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)
        'Primera información
        If CStr(Parametro("ParamNombreEmp")) <> "" Then
            Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamNombreEmp"), VarTrabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(Cadena1)
            Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamDireccionEmp"), VarTrabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(Cadena1)
            Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamPoblacionEmp"), VarTrabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(Cadena1)
            Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamNifEmp"), VarTrabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(Cadena1)
            Imp.EscribirTexto(" ")
        End If

        Imp.EscribirTexto(Traducs.Traducs.Traduc(6763))
        ' The date parameter is converted with CDate and appended through default string
        ' conversion, so its format follows the current culture.
        Imp.EscribirTexto(Traducs.Traducs.Traduc(6068) & CDate(Parametro("FECHA")))
        Imp.EscribirTexto(Traducs.Traducs.Traduc(4270) & Terminal)
        Imp.EscribirTexto(Parametro("DescTermIni"))
        Imp.EscribirTexto(Traducs.Traducs.Traduc(5891) & Turno)
        ' The time line is printed only when MostrarHoraImpresion is set. It shows the moment of
        ' printing, not a value from the data.
        If MostrarHoraImpresion Then Imp.EscribirTexto("HORA : " & Date.Now.ToLongTimeString)
        If blnHayqNumerar Then
            ' The first numbering scheme asks TerminalMaintenanceValidator for a number keyed only
            ' by the starting terminal.
            alTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
            Imp.EscribirTexto(Traducs.Traducs.Traduc(5897) + alTerminal.ToString)
        End If
        If blnHayqNumerarDos Then
            ' The second scheme reads terminal and shift from Parametro and converts them to
            ' Decimal, instead of using the quote-stripped strings above. It keys the number on
            ' terminal, date, shift and the ArqueoCaja kind. If both flags are set, two number
            ' lines print, and the second value overwrites alTerminal.
            TerminalImpresion = Parametro("TERMINAL")
            FechaImpresion = ParametroDate("FECHA")
            TurnoImpresion = Parametro("TURNO")
            alTerminal = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ArqueoCaja, TerminalImpresion, FechaImpresion, TurnoImpresion)
            Imp.EscribirTexto(Traducs.Traducs.Traduc(5897) + alTerminal.ToString)
        End If
        Imp.EscribirTexto(VarTrabajo.Ralla)

        ' The section title depends only on abnz. Every configuration without abnz, abod included,
        ' gets the other title.
        If AppConfiguration.abnz() Then
            Imp.EscribirTexto(CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6766), VarTrabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Izquierda))
        Else
            Imp.EscribirTexto(CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6767), VarTrabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Izquierda))
        End If
        'PRIMER APARTADO
        Imp.EscribirTexto("")

        ' Only the row with Codigo = 1 feeds the first section. When no such row exists, the whole
        ' block through the closing separator is skipped, and printing continues with the second
        ' section.
        drGeneral = TablaCierreTurno.Select("Codigo = 1")
        If drGeneral.GetUpperBound(0) >= 0 Then
            'IMPRESION
            '
            'RAPIDA
            '
            Cadena1 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).NumericoInt1, False, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).NumericoInt2, False, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Cadena3 = "" & Traducs.Traducs.Traduc(212).ToUpper & "" & "(" & Cadena1 & "-" & Cadena2 & ")"
            Cadena1 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            ' The label is padded to Ancho - 12. With Ancho = 56 this gives a 44-character label
            ' plus the 12-character amount, exactly filling the line.
            Cadena2 = CapaUtil.zFormatStr.sString(Cadena3, VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Imp.EscribirTexto(Cadena2 & Cadena1)
            Importe = Importe + drGeneral(0).Numerico1
            '
            'POS
            '
            If AppConfiguration.abnz() Then
                Cadena1 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).NumericoInt3, False, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).NumericoInt4, False, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena3 = "" & Traducs.Traducs.Traduc(6769) & "" & "(" & Cadena1 & "-" & Cadena2 & ")"
                Cadena1 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena2 = CapaUtil.zFormatStr.sString(Cadena3, VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Imp.EscribirTexto(Cadena2 & Cadena1)
                Importe = Importe + drGeneral(0).Numerico2
                '
                Cadena1 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).NumericoInt5, False, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).NumericoInt6, False, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena3 = "" & Traducs.Traducs.Traduc(6770) & "     " & "(" & Cadena1 & "-" & Cadena2 & ")"
                Cadena1 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena2 = CapaUtil.zFormatStr.sString(Cadena3, VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Imp.EscribirTexto(Cadena2 & Cadena1)
                Importe = Importe + drGeneral(0).Numerico3
            End If

            ' With abod, only the NumericoInt3/4 and Numerico2 range line is added.
            If AppConfiguration.abod() Then
                'POS
                Cadena1 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).NumericoInt3, False, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).NumericoInt4, False, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena3 = "" & Traducs.Traducs.Traduc(6769) & "" & "(" & Cadena1 & "-" & Cadena2 & ")"
                Cadena1 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Cadena2 = CapaUtil.zFormatStr.sString(Cadena3, VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Imp.EscribirTexto(Cadena2 & Cadena1)
                Importe = Importe + drGeneral(0).Numerico2
            End If

            Imp.EscribirTexto("")

            ' This total covers only the range lines printed above. The accumulator is then
            ' cleared, so the payment lines that follow start a fresh sum.
            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(3777), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(Importe, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Imp.EscribirTexto(VarTrabajo.Ralla)
            Importe = 0
            Imp.EscribirTexto(Traducs.Traducs.Traduc(6771)) 'DETALLE DE COBROS MEDIOS 1
            Imp.EscribirTexto("")

            ' The opening payment line is always printed from Numerico4. Only its label differs,
            ' between configurations with abnz or abod and those with neither.
            If AppConfiguration.abnz() OrElse AppConfiguration.abod() Then
                Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6772), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Else
                Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6773), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            End If

            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico4, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico4

            ' With abnz, three lines follow from Numerico5, Numerico6 and Numerico7. Without abnz,
            ' Numerico6 is printed under the fixed text "FACTURAS COBRADAS" instead, after a
            ' Numerico15 line. abod additionally adds Numerico5 ahead of them.
            If AppConfiguration.abnz() Then
                Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6774), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico5, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(Cadena1 & Cadena2)
                Importe = Importe + drGeneral(0).Numerico5

                Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6776), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico6, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(Cadena1 & Cadena2)
                Importe = Importe + drGeneral(0).Numerico6

                Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6777), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico7, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(Cadena1 & Cadena2)
                Importe = Importe + drGeneral(0).Numerico7
            Else
                If AppConfiguration.abod() Then
                    Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6774), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico5, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    Imp.EscribirTexto(Cadena1 & Cadena2)
                    Importe = Importe + drGeneral(0).Numerico5
                End If

                'rectificativas
                Cadena1 = CapaUtil.zFormatStr.sString("FACTURAS RECTIFICATIVAS", VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico15, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(Cadena1 & Cadena2)
                Importe = Importe + drGeneral(0).Numerico15
                'FACTURAS COBRADAS
                Cadena1 = CapaUtil.zFormatStr.sString("FACTURAS COBRADAS", VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico6, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(Cadena1 & Cadena2)
                Importe = Importe + drGeneral(0).Numerico6
            End If

            ' From here to the subtotal, every configuration prints the same lines. These are
            ' Numerico8, Numerico9 and Numerico10, then the four fixed-text lines for Numerico17
            ' to Numerico20, all summed into Importe.
            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6778), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico8, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico8

            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6779), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico9, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico9

            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6780), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico10, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico10

            'QUEBRANTO CAJÓN AUÓMÁTICO
            Cadena1 = CapaUtil.zFormatStr.sString("QUEBRANTO CAJÓN AUÓMÁTICO", VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico17, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico17

            'CONTABILIDAD CAJÓN AUTOMÁTICO (Entrada)
            Cadena1 = CapaUtil.zFormatStr.sString("CONTABILIDAD CAJÓN AUTOMÁTICO (Entrada)", VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico18, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico18

            'CONTABILIDAD CAJÓN AUTOMÁTICO (Salida)
            Cadena1 = CapaUtil.zFormatStr.sString("CONTABILIDAD CAJÓN AUTOMÁTICO (Salida)", VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico19, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico19

            'ERROR DE PAGO CAJÓN AUTOMÁTICO
            Cadena1 = CapaUtil.zFormatStr.sString("ERROR DE PAGO CAJÓN AUTOMÁTICO", VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico20, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico20

            'Fin de impresión de todos los antiguos
            Imp.EscribirTexto("")
            ' The subtotal prints before Numerico11 is added. Numerico11 is then shown on its own
            ' line and folded in, so the final line shows subtotal plus Numerico11. For example,
            ' 500.00 and 30.00 print as 500.00, 30.00 and 530.00.
            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(3777), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(Importe, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)

            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6781), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drGeneral(0).Numerico11, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drGeneral(0).Numerico11

            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6782), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(Importe, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            ' The closing separator belongs to the summary-row block and is skipped along with it
            ' when no Codigo = 1 row exists.
            Imp.EscribirTexto(VarTrabajo.Ralla)
        End If


        'SEGUNDO APARTADO
        Imp.EscribirTexto(Traducs.Traducs.Traduc(6784)) 'DETALLE DE COBROS MEDIOS 2
        Imp.EscribirTexto("")

        ' The reset keeps the first section's amounts out of this total. Each row of
        ' TablaDesgloseCaja prints its text and amount. An empty table prints no lines but still
        ' prints a 0.00 total.
        Importe = 0
        For Each drFP In TablaDesgloseCaja
            Cadena1 = CapaUtil.zFormatStr.sString(drFP.Cadena1, VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drFP.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drFP.Numerico1
        Next drFP

        Imp.EscribirTexto("")
        ' Totals for the two loop-driven groups use the same label text as the first section's
        ' totals.
        Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(3777), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
        Cadena2 = CapaUtil.zFormatStr.sDecimal(Importe, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
        Imp.EscribirTexto(Cadena1 & Cadena2)
        Imp.EscribirTexto(VarTrabajo.Ralla)
        Imp.EscribirTexto(Traducs.Traducs.Traduc(6785)) 'DETALLE DE IVA
        Imp.EscribirTexto("")

        ' The same row-plus-total pattern repeats over TablaArqueo, again starting from zero.
        Importe = 0
        For Each drIva In TablaArqueo
            Cadena1 = CapaUtil.zFormatStr.sString(drIva.Cadena1, VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drIva.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drIva.Numerico1
        Next drIva

        Imp.EscribirTexto("")
        Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(3777), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
        Cadena2 = CapaUtil.zFormatStr.sDecimal(Importe, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
        Imp.EscribirTexto(Cadena1 & Cadena2)
        Imp.EscribirTexto(VarTrabajo.Ralla)
        Imp.EscribirTexto(Traducs.Traducs.Traduc(6786)) 'DESGLOSE DEL IVA
        Imp.EscribirTexto("")

        ' The third loop walks TablaDescuadre with the same two columns. Its total uses a separate
        ' label, not the shared total text.
        Importe = 0
        For Each drDeparPlus In TablaDescuadre
            Cadena1 = CapaUtil.zFormatStr.sString(drDeparPlus.Cadena1, VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = CapaUtil.zFormatStr.sDecimal(drDeparPlus.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(Cadena1 & Cadena2)
            Importe = Importe + drDeparPlus.Numerico1
        Next drDeparPlus

        Imp.EscribirTexto("")
        Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6788), VarTrabajo.Ancho - 12, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
        Cadena2 = CapaUtil.zFormatStr.sDecimal(Importe, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
        Imp.EscribirTexto(Cadena1 & Cadena2)
        Imp.EscribirTexto(VarTrabajo.Ralla)

        ' Two blank lines separate the closing text from the last separator. The closing text is
        ' centred across the full width, not padded to the label column.
        Imp.EscribirTexto("")
        Imp.EscribirTexto("")

        Imp.EscribirTexto(CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5900), VarTrabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro))

    End Sub
End Class
End Class
