' Two listings built on ParameterListing: a per-terminal cash summary that prints to impresion,
' and a loader that gathers home-delivery documents per driver for binding. CashSummaryReport
' first collects the distinct terminal values in DtListado. For each terminal it prints series
' blocks from DtListado with tax breakdowns from DtIvas, cash in and out totals from
' DtResumenCaja, and payment-method totals from DtResumenFP. DeliveryDataLoader turns the listing
' parameters into a row filter and fills DtLiquidacionSdo from document headers joined to drivers.
' It then copies each header into DtAlbaranesNuevo and hands that table to EnlazarListado.
Imports System.Web
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zClsListado
Imports CapaUtil.zFormatStr
Imports Traducs.Traducs

Partial Public Class SalesReports3


    ''' <summary>
    ''' Prints one cash summary block per distinct terminal found in DtListado, then a single closing
    ''' line after all terminals.
    ''' </summary>
    Public Class CashSummaryReport
        Inherits ParameterListing
        ''' <summary>
        ''' Everything printed comes from rows already held in DtListado, DtIvas, DtResumenCaja and
        ''' DtResumenFP. When DtListado is empty the terminal loop runs zero times, so only the
        ''' optional company header and the closing line are printed.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(vars As zClsListado.VarTrabajo, cfg As PrintSettings, impresion As zClsImpresionGeneral)
            Dim Dr As DsInformes.GeneralRow
            Dim DrL As DsCaja.Caja_LineasRow
            Dim DrFp As DsInformes.FpRow

            Dim sTxt As String
            Dim sTxt2 As String
            Dim sTxt3 As String
            Dim nTotF As Decimal
            Dim nTotS As Decimal
            'Variables
            Dim ITemp As Integer
            Dim Numeroini As Integer = 0
            Dim HayQueNumerar As Boolean = False
            Dim HayQueNumerarDos As Boolean = False
            Dim Numeroserie As String = ""

            ' Both flags are read independently, so when both are on, each terminal block prints
            ' two start-number lines, the second one taken from the shift numbering.
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If

            If CBool(ParametroSQL("HayQueNumerarDos")) = True Then
                HayQueNumerarDos = True
            End If

            ' The line width comes from the printer's character width with a floor of 56, so a
            ' printer reporting 42 still gets 56; Ralla is a dash rule of that width used as the
            ' block separator.
            vars.Ancho = CInt(cfg.Impresora.Ancho_Caracteres)
            If vars.Ancho < 56 Then vars.Ancho = 56
            vars.Ralla = New String("-"c, vars.Ancho)

            ' Por si acaso controlamos las tiendas
            If AppConfig.AppFlags.atkg = True Then
                ' When this flag is set the width is forced to 40, overriding both the printer
                ' width and the 56 floor.
                vars.Ancho = 40
                vars.Ralla = New String("-"c, vars.Ancho)
            End If


            ' The company block appears only when the name parameter is non-empty; the address,
            ' town and tax-id lines are then printed even if blank, each centred in vars.Ancho.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                sTxt = sString(Parametro("ParamNombreEmp"), vars.Ancho, TipoAlineado.Centro)
                impresion.EscribirTexto(sTxt)

                sTxt = sString(Parametro("ParamDireccionEmp"), vars.Ancho, TipoAlineado.Centro)
                impresion.EscribirTexto(sTxt)

                sTxt = sString(Parametro("ParamPoblacionEmp"), vars.Ancho, TipoAlineado.Centro)
                impresion.EscribirTexto(sTxt)

                sTxt = sString(Parametro("ParamNifEmp"), vars.Ancho, TipoAlineado.Centro)
                impresion.EscribirTexto(sTxt)

                impresion.EscribirTexto(" ")
            End If

            'Cargo las diferentes Terminales

            Dim Conta1 As Integer = -1
            ' TerminalAnt starts at -1 so the first row always counts as a new terminal; Conta1
            ' ends as the last filled index, or -1 when there are no rows.
            Dim TerminalAnt As Decimal = -1
            Dim ArrayTerminales() As Decimal = Nothing
            Dim NumSerie As Integer = 0

            ' Sorting by Numerico3 makes equal terminals adjacent, so comparing with the previous
            ' value keeps each terminal once in ascending order; for example, rows 2,1,2,3 sort to
            ' 1,2,2,3 and give ArrayTerminales = {1,2,3} with Conta1 = 2.
            For Each Dr In DtListado.Select("", "Numerico3")
                If (TerminalAnt = Dr.Numerico3) = False Then
                    TerminalAnt = Dr.Numerico3
                    Conta1 += 1
                    If Conta1 = 0 Then
                        ReDim ArrayTerminales(0)
                    Else
                        ReDim Preserve ArrayTerminales(Conta1)
                    End If
                    ArrayTerminales(Conta1) = TerminalAnt
                End If
            Next

            'Recorro cada Terminal para luego sacar las diferentes series
            For IT1 As Integer = 0 To Conta1
                ' Cash totals are reset here because each terminal block reports only its own
                ' movements.
                nTotF = 0
                nTotS = 0

                impresion.EscribirTexto(TituloListado)
                impresion.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
                impresion.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

                impresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

                If MostrarHoraImpresion = True Then impresion.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)

                'Si marca la opcion de numerar deberemos de hallar aquí cual es el numero de inicio del primer tiket
                If HayQueNumerar Then
                    ' The start number is looked up per terminal, so each block can show a
                    ' different value.
                    Numeroini = TerminalMaintenanceValidator.ObtenerNumeroListado(ArrayTerminales(IT1))
                    impresion.EscribirTexto(Traduc(5897) & Numeroini)
                End If
                If HayQueNumerarDos Then
                    ' The shift numbering keeps a number by the terminal as written, so the terminal
                    ' read with decimals (Numerico3) goes as a whole number, as TerminalInicial does.
                    Numeroini = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ResumenCaja, CInt(ArrayTerminales(IT1)), ParametroDate("FechaInicial"), CDec(Parametro("Turno")))
                    impresion.EscribirTexto(Traduc(5897) & Numeroini)
                End If

                'Recorro cada serie para sacar sus totales

                Dim NIT As Integer = 0

                ' NIT holds the series of the last printed row of this terminal; 0 means no series
                ' header has been printed yet in this block.
                impresion.EscribirTexto(vars.Ralla)

                'Por cada combinacion de letras
                For Each Dr In DtListado.Select("", "NumericoInt1,Numerico3,Cadena4")
                    ' This sort groups rows by series, so the tax breakdown for a series is
                    ' printed only once its rows are finished; rows of other terminals are skipped
                    ' but still pass through the loop.
                    If CBool(Dr.Numerico3 = ArrayTerminales(IT1)) = True Then

                        'Esto es para poner el total cuando cambiamos de serie
                        If NIT = 0 OrElse NIT <> Dr.NumericoInt1 Then
                            'Aver si hemos cambiado de serie
                            If NIT > 0 And NIT <> Dr.NumericoInt1 Then
                                ' A series change first closes the previous series (NIT) with its
                                ' tax breakdown, and only then prints the header for the new one.
                                impresion.EscribirTexto(vars.Ralla)

                                ' The tax heading and columns use a fixed width of 40, not
                                ' vars.Ancho, so on wider printers they are centred within the
                                ' first 40 characters.
                                sTxt = sString(Traduc(6118) & NombreImpuesto, 40, TipoAlineado.Centro)
                                impresion.EscribirTexto(sTxt)
                                impresion.EscribirTexto(" ")

                                sTxt2 = sString("    % " & AbreviaturaImpuesto & "         " & Traduc(4068) & "     " & Traduc(6122) & " " & NombreImpuesto, 40, TipoAlineado.Centro)
                                impresion.EscribirTexto(sTxt2)

                                ' The breakdown rows are matched on terminal and the previous
                                ' series number; each of the three columns is 12 characters wide
                                ' with 2 decimals.
                                For Each DrDesg As DsInformes.IvaRow In DtIvas.Select("Terminal = " & ArrayTerminales(IT1) & " AND NumericoInt1 = " & NIT)

                                    sTxt = sDecimal(DrDesg.Numerico1, TipoDecimales.Basico, 2, True, False, 12, TipoAlineado.Derecha)
                                    sTxt2 = sDecimal(DrDesg.Numerico2, TipoDecimales.Basico, 2, True, False, 12, TipoAlineado.Derecha)
                                    sTxt3 = sDecimal(DrDesg.Numerico3, TipoDecimales.Basico, 2, True, False, 12, TipoAlineado.Derecha)

                                    impresion.EscribirTexto(sTxt & "  " & sTxt2 & "  " & sTxt3)
                                Next
                                impresion.EscribirTexto(vars.Ralla)
                                impresion.EscribirTexto(" ")
                                impresion.EscribirTexto(" ")
                            End If

                            ' The series title depends on NumSerie from 1 to 6; any other value
                            ' leaves sTxt empty and prints a blank line. For series 1 the wording
                            ' also depends on the two configuration checks.
                            NumSerie = Dr.NumericoInt1
                            sTxt = ""

                            If AppConfiguration.abnz() OrElse AppConfiguration.abod() Then

                                If NumSerie = 1 Then sTxt = Traduc(6768) & "           " & Traduc(3358) & " " & ArrayTerminales(IT1)
                            Else
                                If NumSerie = 1 Then sTxt = Traduc(6837) & "                 " & Traduc(3358) & " " & ArrayTerminales(IT1)

                            End If

                            If NumSerie = 2 Then sTxt = Traduc(6838) & "          " & Traduc(3358) & " " & ArrayTerminales(IT1)
                            If NumSerie = 3 Then sTxt = Traduc(6435) & "               " & Traduc(3358) & " " & ArrayTerminales(IT1)
                            If NumSerie = 4 Then sTxt = Traduc(6839) & "      " & Traduc(3358) & " " & ArrayTerminales(IT1)
                            If NumSerie = 5 Then sTxt = Traduc(6840) & " " & Traduc(3358) & " " & ArrayTerminales(IT1)
                            If NumSerie = 6 Then sTxt = Traduc(6769) & "           " & Traduc(3358) & " " & ArrayTerminales(IT1)


                            ' The series title is followed by the terminal description and a rule,
                            ' so each series starts with its own small header.
                            impresion.EscribirTexto(sTxt)

                            'Linea de resumen general de cada terminal
                            Numeroserie = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ArrayTerminales(IT1))
                            impresion.EscribirTexto(Numeroserie)

                            impresion.EscribirTexto(vars.Ralla)
                        End If
                        ' Each row of the series prints three lines: the Cadena4 label, the range
                        ' "(Cadena1-Cadena2)" padded to 30 with the count Numerico2 as a whole
                        ' number 8 wide, and the amount Numerico1 with 2 decimals.
                        impresion.EscribirTexto(Traduc(6841) & " Serie " & Dr.Cadena4)

                        sTxt = "(" & Dr.Cadena1 & "-" & Dr.Cadena2 & ")"
                        sTxt2 = sString(sTxt, 30, TipoAlineado.Izquierda)
                        sTxt3 = sDecimal(Dr.Numerico2, TipoDecimales.Basico, 0, True, False, 8, TipoAlineado.Derecha)

                        impresion.EscribirTexto(sTxt2 & "  " & sTxt3)

                        sTxt = sString(Traduc(5899), 30, TipoAlineado.Izquierda)
                        sTxt2 = sDecimal(Dr.Numerico1, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)

                        impresion.EscribirTexto(sTxt & "  " & sTxt2)
                        ' NIT is updated after every printed row, so the change test above always
                        ' compares against the previous row of this terminal.
                        NIT = Dr.NumericoInt1
                    End If
                Next

                ' Breakdowns print only on a series change, so the last series of the terminal is
                ' still pending here; when no row of this terminal had a positive series, NIT
                ' stays 0 and nothing is printed.
                If NIT > 0 Then

                    impresion.EscribirTexto(vars.Ralla)

                    sTxt = sString(Traduc(6118) & NombreImpuesto, 40, TipoAlineado.Centro)
                    impresion.EscribirTexto(sTxt)
                    impresion.EscribirTexto(" ")
                    sTxt2 = sString("    % " & AbreviaturaImpuesto & "         " & Traduc(4068) & "     " & Traduc(6122) & " " & NombreImpuesto, 40, TipoAlineado.Centro)
                    impresion.EscribirTexto(sTxt2)

                    For Each DrDesg As DsInformes.IvaRow In DtIvas.Select("Terminal = " & ArrayTerminales(IT1) & " AND NumericoInt1 = " & NIT)

                        sTxt = sDecimal(DrDesg.Numerico1, TipoDecimales.Basico, 2, True, False, 12, TipoAlineado.Derecha)
                        sTxt2 = sDecimal(DrDesg.Numerico2, TipoDecimales.Basico, 2, True, False, 12, TipoAlineado.Derecha)
                        sTxt3 = sDecimal(DrDesg.Numerico3, TipoDecimales.Basico, 2, True, False, 12, TipoAlineado.Derecha)

                        impresion.EscribirTexto(sTxt & "  " & sTxt2 & "  " & sTxt3)


                    Next
                    impresion.EscribirTexto(vars.Ralla)
                    impresion.EscribirTexto(" ")
                    impresion.EscribirTexto(" ")
                End If

                ' The cash section for the terminal starts here, again followed by the terminal
                ' description.
                impresion.EscribirTexto(Traduc(6364) & "         " & Traduc(450) & " " & ArrayTerminales(IT1))
                Numeroserie = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ArrayTerminales(IT1))
                impresion.EscribirTexto(Numeroserie)

                impresion.EscribirTexto(vars.Ralla)
                ' Inflows and outflows are summed over every cash line of the terminal; the
                ' difference is in minus out, so 500 in and 120 out give 380.
                For Each DrL In DtResumenCaja.Select("Terminal = " & ArrayTerminales(IT1))

                    nTotF = nTotF + DrL.Importe_Entrada
                    nTotS = nTotS + DrL.Importe_Salida

                Next
                Dim nDife As Decimal = nTotF - nTotS

                sTxt = sString(Traduc(6842), 29, TipoAlineado.Izquierda)
                sTxt2 = sDecimal(nTotF, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

                impresion.EscribirTexto(sTxt & " " & sTxt2)

                sTxt = sString(Traduc(6843), 29, TipoAlineado.Izquierda)
                sTxt2 = sDecimal(nTotS, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

                impresion.EscribirTexto(sTxt & " " & sTxt2)
                sTxt = sString(Traduc(1484), 29, TipoAlineado.Izquierda)
                sTxt2 = sDecimal(nDife, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                impresion.EscribirTexto(sTxt & " " & sTxt2)

                'Linea de punteado
                impresion.EscribirTexto(vars.Ralla)
                impresion.EscribirTexto(Traduc(6372))

                'Para cambiar de linea
                impresion.EscribirTexto(vars.Ralla)
                impresion.EscribirTexto(Traduc(6232) & " " & Traduc(3794) & "                " & Traduc(3370))

                'Para cambiar de linea
                impresion.EscribirTexto(vars.Ralla)

                ' ToTodo collects the totals of the payment methods that are printed below, and is
                ' reset for each terminal.
                Dim ToTodo As Decimal = 0

                ' The four arrays are indexed by payment-method code, 0 to 99. Rows with the same
                ' code add up their counts (Numerico1) and totals (Numerico2), and the description
                ' of the last such row is kept. Two rows with code 3, counts 2 and 1 and totals 10
                ' and 5, give one line: 3 and 15.00.
                Dim ListCan(99) As Decimal
                Dim ListCantid(99) As Decimal
                Dim ListDescr(99) As String
                Dim ListTotal(99) As Decimal

                For Each DrFp In DtResumenFP.Select("Terminal = " & ArrayTerminales(IT1), "Numerico3")
                    'Cargo en mis matrices
                    ListCan(Convert.ToInt32(DrFp.Numerico3)) = DrFp.Numerico3
                    ListCantid(Convert.ToInt32(DrFp.Numerico3)) += DrFp.Numerico1
                    ListDescr(Convert.ToInt32(DrFp.Numerico3)) = DrFp.Cadena1
                    ListTotal(Convert.ToInt32(DrFp.Numerico3)) += DrFp.Numerico2
                Next
                'Calculo los luiquidos
                For ITemp = 1 To 99
                    ' ListCan holds the code itself, so a value above 0 marks a code that was
                    ' seen. Starting at 1 means code 0 is never printed, and the output follows
                    ' ascending code order.
                    If ListCan(ITemp) > 0 Then
                        sTxt = sDecimal(ListCantid(ITemp), TipoDecimales.Basico, 0, True, False, 5, TipoAlineado.Izquierda)
                        sTxt2 = sString(ListDescr(ITemp), 23, TipoAlineado.Izquierda)
                        sTxt3 = sDecimal(ListTotal(ITemp), TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

                        impresion.EscribirTexto(sTxt & " " & sTxt2 & " " & sTxt3)
                        ToTodo += ListTotal(ITemp)
                    End If
                Next

                'Para cambiar de linea
                impresion.EscribirTexto(" ")

                ' Label 27 wide, a space, and a value 12 wide give the same 40-character line as
                ' the cash totals.
                sTxt = sString(Traduc(1384), 27, TipoAlineado.Izquierda)
                sTxt2 = sDecimal(ToTodo, TipoDecimales.Basico, 2, True, False, 12, TipoAlineado.Derecha)

                impresion.EscribirTexto(sTxt & " " & sTxt2)
                impresion.EscribirTexto(vars.Ralla)

                ' Four blank lines separate one terminal block from the next.
                impresion.EscribirTexto(" ")
                impresion.EscribirTexto(" ")
                impresion.EscribirTexto(" ")
                impresion.EscribirTexto(" ")

            Next

            ' The closing line is printed once, after all terminals, centred in vars.Ancho.
            sTxt = sString(Traduc(5900), vars.Ancho, TipoAlineado.Centro)
            impresion.EscribirTexto(sTxt)


        End Sub

    End Class

    ''' <summary>
    ''' Loads home-delivery documents per driver into DtAlbaranesNuevo for the delivery listing.
    ''' </summary>
    Public Class DeliveryDataLoader
        Inherits ParameterListing
        ''' <summary>
        ''' DtLiquidacionSdo receives the fetched header and driver rows, and DtAlbaranesNuevo holds
        ''' the rows the listing is bound to; both live as long as the loader instance.
        ''' </summary>
        Private DtLiquidacionSdo As New DsInformes.DtLiquidacionSdoDataTable
        Private DtAlbaranesNuevo As New DsInformesDos.DtAlbaranesNuevoDataTable

        ''' <summary>
        ''' The filter is built from parameters: terminal selection, inclusive date range, optional
        ''' shift, inclusive driver range, home-delivery flag set, and types 3 and 4 excluded.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim CFinal As String = ""
            Dim EmpleadoInicial As Integer = ParametroInt("EmpleadoInicial")
            Dim EmpleadoFinal As Integer = ParametroInt("EmpleadoFinal")



            ' ParametroSQL returns values already quoted, hence the comparison with "'T'". Mode T
            ' filters on the terminal range directly, and a Turno of 'T' drops the shift
            ' condition. If OpcionListar matches none of the three modes, CFinal stays empty.
            If CStr(ParametroSQL("OpcionListar")) = "'T'" Then
                'Aqui vendria la nueva seleccion
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    CFinal = "Tipo <> 3 AND Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Repartidor >= " & EmpleadoInicial & " AND Repartidor <= " & EmpleadoFinal & " AND Servicio_Domicilio = 'True'"
                Else
                    CFinal = "Tipo <> 3 AND Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Repartidor >= " & EmpleadoInicial & " AND Repartidor <= " & EmpleadoFinal & " AND Servicio_Domicilio = 'True'"
                End If
            End If

            If CStr(ParametroSQL("OpcionListar")) = "'L'" Then
                Dim terminalesElemLista As String
                terminalesElemLista = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' A list that trims to "()" contains no terminals; it is replaced with a condition
                ' that still parses. The leading space keeps "AND" separated, giving "... AND
                ' (Terminal = 0) AND Fecha >= ...".
                If terminalesElemLista.Trim = "()" Then terminalesElemLista = " (Terminal = 0) "
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    CFinal = "Tipo <> 3 AND Tipo <> 4 AND" & terminalesElemLista & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Repartidor >= " & EmpleadoInicial & " AND Repartidor <= " & EmpleadoFinal & " AND Servicio_Domicilio = 'True'"
                Else
                    CFinal = "Tipo <> 3 AND Tipo <> 4 AND" & terminalesElemLista & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Repartidor >= " & EmpleadoInicial & " AND Repartidor <= " & EmpleadoFinal & " AND Servicio_Domicilio = 'True'"
                End If
            End If
            If CStr(ParametroSQL("OpcionListar")) = "'G'" Then
                Dim terminalesElemLista As String
                ' Mode G takes its terminal condition from the group filter and applies the same
                ' empty-list replacement as mode L.
                terminalesElemLista = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If terminalesElemLista.Trim = "()" Then terminalesElemLista = " (Terminal = 0) "

                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    CFinal = "Tipo <> 3 AND Tipo <> 4 AND" & terminalesElemLista & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Repartidor >= " & EmpleadoInicial & " AND Repartidor <= " & EmpleadoFinal & " AND Servicio_Domicilio = 'True'"
                Else
                    CFinal = "Tipo <> 3 AND Tipo <> 4 AND" & terminalesElemLista & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Repartidor >= " & EmpleadoInicial & " AND Repartidor <= " & EmpleadoFinal & " AND Servicio_Domicilio = 'True'"
                End If
            End If

            Dim campos As String = ""
            Dim tablas As String = ""
            ' The inner join keeps only headers whose Repartidor has a matching
            ' Repartidores.Codigo; Nombre is the driver name copied into each output row.
            campos = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Tipo, Documentos_Cabecera.Numero, Documentos_Cabecera.Numero_Documento, Documentos_Cabecera.Total_Con_Propina, Repartidores.Nombre, Repartidores.Codigo, Documentos_Cabecera.Repartidor, Documentos_Cabecera.Serie"
            tablas = "Documentos_Cabecera INNER JOIN Repartidores ON Documentos_Cabecera.Repartidor = Repartidores.Codigo"

            ' Rows arrive ordered by driver and then by document number, and the copy loop below
            ' keeps that order.
            Ta.FillMasivo(DtLiquidacionSdo, campos, tablas, CFinal, "Repartidor,Numero", False, True, "")

            Dim drO As DsInformes.DtLiquidacionSdoRow
            For Each drO In DtLiquidacionSdo.Select
                ' The document number shown in the listing is derived from each header's series
                ' and number.
                Dim NumDoc As Decimal = DocumentoVenta.ObtenerNumeroDocumentoGS(drO.Serie, drO.Numero)
                ' Each fetched header adds one row to DtAlbaranesNuevo; the last four arguments are always 0,
                ' "" and 0.
                DtAlbaranesNuevo.AddDtAlbaranesNuevoRow(drO.Total_Con_Propina, drO.Fecha, drO.Numero_Documento, drO.Numero, drO.Repartidor, drO.Nombre, drO.Serie, NumDoc, 0, "", 0)
            Next
            ' The listing is bound to DtAlbaranesNuevo, not to the raw fetched table.
            EnlazarListado(DtAlbaranesNuevo)
        End Sub
    End Class

End Class
