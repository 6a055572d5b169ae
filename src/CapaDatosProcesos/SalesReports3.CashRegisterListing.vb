' Prints a cash-register listing to a ticket printer. It starts with an optional company header,
' then prints one section for each distinct terminal in CajaLineas. Each section holds that
' terminal's movements grouped by date and shift, its totals, and its payment-form breakdown from
' FormasPagoArqueo. After that come an optional summary across terminals, optional bank deposits
' and a closing line. The method first collects the distinct terminals, then walks the rows sorted
' by terminal, date, shift and Entrada_Salida, using FechaAnt and TotalTurnos as change markers so
' each shift subtotal and its closing-employee lines print before the next group. Arrays indexed
' by payment-form code are filled during each terminal's section and read only by the final
' summary.
Imports CapaDatos
Imports CapaDatosProcesos.DsInformes
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Partial Public Class CashRegisterListing
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the whole listing line by line through Impresion.EscribirTexto. Each column width
        ''' comes from VarTrabajo.Ancho, which is set at the start and then kept for every following
        ''' line.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(VarTrabajo As zClsListado.VarTrabajo, o_TpvTik As PrintSettings, Impresion As zClsImpresionGeneral)
            ' These three arrays are declared outside the terminal loop, so they gather data
            ' across all terminals. They are indexed directly by payment-form code, so any code
            ' fed into them must lie between 0 and 99.
            Dim Total_EntradaFp(99) As Decimal
            Dim Descripcion_FormaPago(99) As String
            Dim Total_SalidaFp(99) As Decimal
            Dim Acumulador As Decimal
            Dim Datos_Empleado As String = ""
            Dim rGen As General1Row
            Dim sConsultaSQL As String
            Dim i As Integer
            Dim FechaAnt As Date
            Dim rTurno As DsCaja.Caja_LineasRow
            Dim sLinea As String
            Dim Caracteres_Seis As String
            Dim Caracteres_Dos As String
            Dim Caracteres_Tres As String
            Dim Total_Entrada As Decimal
            Dim Total_Salida As Decimal
            Dim NumCorTerminal As Integer = 0
            Dim DescripcionTerminal As String = ""
            Dim HayQueNumerarTerminales As Boolean = False
            Dim HayQueNumerarTurnos As Boolean = False
            Dim dRowsTurno() As DataRow
            Dim dRowsTemp() As DataRow
            Dim Importe_Entrada As Decimal
            Dim Importe_Salida As Decimal
            ' n_FilasArr stays at -1 when CajaLineas has no rows. In that case the per-terminal
            ' loop runs zero times and Arr_Terminal stays Nothing.
            Dim n_FilasArr As Integer = -1
            Dim Terminal_Anterior As Decimal = -1
            Dim Arr_Terminal() As Decimal = Nothing
            Dim p_Ancho_Cadena As Integer
            Dim sCadena As String
            Dim Fp As FpRow
            Dim Concepto As String
            Dim TotalTurnos As Decimal
            Dim Terminal As Integer

            ' The two numbering flags are independent. When both are set, two numbering lines
            ' print, and the second reuses NumCorTerminal.
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerarTerminales = True
            End If

            If CBool(ParametroSQL("HayQueNumerarDos")) = True Then
                HayQueNumerarTurnos = True
            End If
            'DATOS CABECERA
            VarTrabajo.Ancho = o_TpvTik.Impresora.Ancho_Caracteres
            ' The printer's own width is raised to at least 56 characters. The narrow-printer flag
            ' below then overrides it with a fixed 40, even if the printer reports more.
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56

            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            If AppConfig.AppFlags.ImpresoraEstrecha Then
                VarTrabajo.Ancho = 40
                VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)
            End If

            'FIN DATOS CABECERA
            If CType(Parametro("ParamNombreEmp"), String) <> "" Then
                ' The company block prints only when the company name is non-empty. The address,
                ' town and tax-id lines are then centred in the same width, even if they are
                ' empty.
                sLinea = zFormatStr.sString(CType(Parametro("ParamNombreEmp"), String), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(sLinea)
                sLinea = zFormatStr.sString(CType(Parametro("ParamDireccionEmp"), String), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(sLinea)
                sLinea = zFormatStr.sString(CType(Parametro("ParamPoblacionEmp"), String), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(sLinea)
                sLinea = zFormatStr.sString(CType(Parametro("ParamNifEmp"), String), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(sLinea)
                Impresion.EscribirTexto(" ")
            End If

            'List Terminales y turnos
            dRowsTemp = CType(CajaLineas, DataTable).Select("", "Terminal")
            ' Terminal_Anterior starts at -1, so the first row always opens an entry. The rows are
            ' sorted by Terminal, so comparing with the previous row is enough to find each
            ' distinct value once. For example, terminals 3,3,5,5,5 give Arr_Terminal = {3, 5}.
            For Each rTurno In dRowsTemp
                If rTurno.Terminal <> Terminal_Anterior Then
                    Terminal_Anterior = rTurno.Terminal
                    n_FilasArr += 1
                    If n_FilasArr = 0 Then
                        ReDim Arr_Terminal(0)
                    Else
                        ReDim Preserve Arr_Terminal(n_FilasArr)
                    End If
                    Arr_Terminal(n_FilasArr) = Terminal_Anterior
                End If
            Next
            ' TotalTurnos holds the current shift number, and -1 means no shift has been opened
            ' yet. Every subtotal block checks it so that nothing prints before the first shift.
            TotalTurnos = -1
            Importe_Entrada = 0
            Importe_Salida = 0
            Concepto = ""
            ' The concept column is the line width minus 19, which leaves room for the code,
            ' amounts and employee. A width of 56 gives 37 characters and the narrow width of 40
            ' gives 21. The header text is padded and then cut to exactly that width.
            p_Ancho_Cadena = VarTrabajo.Ancho - 19
            sCadena = "CONCEPTO"
            sCadena = sCadena.PadRight(p_Ancho_Cadena, " "c)
            sCadena = sCadena.Substring(0, p_Ancho_Cadena)
            ' The per-terminal totals and shift accumulators are reset at the top of each pass, so
            ' figures never carry over from the previous terminal.
            For Terminal = 0 To n_FilasArr
                Total_Entrada = 0
                Total_Salida = 0
                Importe_Entrada = 0
                Importe_Salida = 0

                ' The per-terminal header contains the title, the date range and shift parameters,
                ' the terminal number and its description, an optional print time and optional
                ' numbering.
                Impresion.EscribirTexto(TituloListado)
                Impresion.EscribirTexto(Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))
                Impresion.EscribirTexto(Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))
                Impresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

                Impresion.EscribirTexto(Traduc(4270) & CStr(Arr_Terminal(Terminal)))
                'buscamos su descripcion 
                DescripcionTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Arr_Terminal(Terminal))
                Impresion.EscribirTexto(DescripcionTerminal)
                If MostrarHoraImpresion Then Impresion.EscribirTexto(String.Concat(Traduc(5896), Date.Now.ToLongTimeString))
                If HayQueNumerarTerminales = True Then
                    NumCorTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(Arr_Terminal(Terminal))
                    Impresion.EscribirTexto(String.Concat(Traduc(5897), CStr(NumCorTerminal)))
                End If
                If HayQueNumerarTurnos = True Then
                    NumCorTerminal = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ResumenCaja, Arr_Terminal(Terminal), ParametroDate("FechaInicial"), CDec(Parametro("Turno")))
                    Impresion.EscribirTexto(String.Concat(Traduc(5897), CStr(NumCorTerminal)))
                End If
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(Traduc(1520) & " " & sCadena & " " & Traduc(6380) & " E.")
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                ' All rows are fetched again and sorted for every terminal, and the loop below
                ' skips rows from other terminals. The Fecha then Turno order is what lets the
                ' change checks close each group exactly once.
                dRowsTurno = CType(CajaLineas, DataTable).Select("", "Terminal,Fecha,Turno,Entrada_Salida")
                ' FechaAnt = Nothing is the minimum date, so the first matching row always counts
                ' as a new date.
                FechaAnt = Nothing
                TotalTurnos = -1
                For Each rTurno In dRowsTurno
                    If rTurno.Terminal = Arr_Terminal(Terminal) Then
                        ' On a date change, the open shift is closed first, while FechaAnt still
                        ' holds the old date. This way the employee lookup uses the date of the
                        ' shift being closed.
                        If rTurno.Fecha <> FechaAnt Then
                            If TotalTurnos <> -1 Then
                                Impresion.EscribirTexto(" ")

                                sLinea = zFormatStr.sString("TOTAL TURNO .......  ", p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                                Caracteres_Seis = zFormatStr.sDecimal(Importe_Entrada, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                                Caracteres_Dos = zFormatStr.sDecimal(Importe_Salida, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                                Impresion.EscribirTexto("   " & sLinea & " " & Caracteres_Seis)
                                sLinea = zFormatStr.sString(" ", p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                                Impresion.EscribirTexto("   " & sLinea & "    " & Caracteres_Dos)

                                Importe_Entrada = 0
                                Importe_Salida = 0
                                Impresion.EscribirTexto(" ")
                                'SACAMOS EMPLEADO CON EL TURNO
                                sConsultaSQL = "Numerico1 = " & Arr_Terminal(Terminal) & " AND Fecha = " & zSQL.FechaMem(FechaAnt) & " AND Numerico2 = " & TotalTurnos
                                ' Closing-employee rows are those in TotalesGeneral1 whose
                                ' Numerico1 is the terminal, whose Fecha is the previous date, and
                                ' whose Numerico2 is the shift just closed. Several matching rows
                                ' print several lines, and no match prints none.
                                dRowsTemp = TotalesGeneral1.Select(sConsultaSQL)
                                For Each rGen In dRowsTemp
                                    ' A zero Numerico3 means no employee is stored for the close.
                                    ' In that case the current employee and the name looked up for
                                    ' it are printed instead.
                                    If rGen.Numerico3 = 0 Then
                                        Dim EmpNumerico As Decimal = WaiterPermissions.ObtenerEmpleadoActual()
                                        Dim DescripcionEmpleado As String = EmployeeMaintenance.ObtenerNombreEmpleado(EmpNumerico)
                                        Impresion.EscribirTexto("   Emp.Cierre " & EmpNumerico & " " & DescripcionEmpleado)
                                    Else
                                        Impresion.EscribirTexto("   Emp.Cierre " & rGen.Numerico3 & " " & rGen.Cadena7)
                                    End If

                                Next
                                Impresion.EscribirTexto(" ")
                            End If
                            Impresion.EscribirTexto(Traduc(6068) & CStr(rTurno.Fecha))
                            FechaAnt = rTurno.Fecha
                            ' Resetting the shift marker after a new date makes the shift check
                            ' below open the first shift of that date without printing a second
                            ' subtotal for the shift just closed.
                            TotalTurnos = -1
                        End If
                        If rTurno.Turno <> TotalTurnos Then
                            ' When the shift changes within the same date, the block closes the
                            ' previous shift. It prints the entry subtotal on one line and the
                            ' exit subtotal on the next, indented 3 spaces further, then lists the
                            ' closing employees for FechaAnt and the old shift number.
                            If TotalTurnos <> -1 Then
                                Impresion.EscribirTexto(" ")
                                sLinea = zFormatStr.sString("TOTAL TURNO .......  ", p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                                Caracteres_Seis = zFormatStr.sDecimal(Importe_Entrada, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                                Caracteres_Dos = zFormatStr.sDecimal(Importe_Salida, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                                Impresion.EscribirTexto("   " & sLinea & " " & Caracteres_Seis)
                                sLinea = zFormatStr.sString(" ", p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                                Impresion.EscribirTexto("   " & sLinea & "    " & Caracteres_Dos)

                                Importe_Entrada = 0
                                Importe_Salida = 0
                                Impresion.EscribirTexto(" ")

                                'sacamos el empleado con el turno

                                sConsultaSQL = "Numerico1 = " & Arr_Terminal(Terminal) & " AND Fecha = " & zSQL.FechaMem(FechaAnt) & " AND Numerico2 = " & TotalTurnos
                                dRowsTemp = TotalesGeneral1.Select(sConsultaSQL)
                                For Each rGen In dRowsTemp
                                    If rGen.Numerico3 = 0 Then
                                        Dim EmpNumerico As Decimal = WaiterPermissions.ObtenerEmpleadoActual()
                                        Dim DescripcionEmpleado As String = EmployeeMaintenance.ObtenerNombreEmpleado(EmpNumerico)
                                        Impresion.EscribirTexto("   Emp.Cierre " & EmpNumerico & " " & DescripcionEmpleado)
                                    Else
                                        Impresion.EscribirTexto("   Emp.Cierre " & rGen.Numerico3 & " " & rGen.Cadena7)
                                    End If
                                Next
                                Impresion.EscribirTexto(" ")
                            End If
                            Impresion.EscribirTexto("TURNO : " & CStr(rTurno.Turno))
                            TotalTurnos = rTurno.Turno
                        End If
                        Caracteres_Dos = ""
                        Caracteres_Tres = ""
                        ' The payment-form code is formatted into the leftmost column of the row.
                        sLinea = zFormatStr.sDecimal(rTurno.FormaPago, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        Concepto = rTurno.Concepto
                        ' Voucher payment forms get a suffix on their concept. The longer text may
                        ' then overflow the column and use the continuation line.
                        If PaymentFormNames.TipoDeFormaPagoEspecial(rTurno.FormaPago) = CapaUtil.ModTiposTpv.TiposFPEspeciales.ValeEmitido Then
                            Concepto = Concepto & " Vales Emitidos"
                        End If
                        If PaymentFormNames.TipoDeFormaPagoEspecial(rTurno.FormaPago) = CapaUtil.ModTiposTpv.TiposFPEspeciales.ValeRecibido Then
                            Concepto = Concepto & " Vales Recibidos"
                        End If

                        Dim Concep1 As String
                        Dim Concep2 As String
                        ' A concept longer than the column is split at the column width. For
                        ' example, a 45-character concept at width 37 prints its first 37
                        ' characters on the movement row and the remaining 8 on an extra line
                        ' indented by 3 spaces.
                        If Concepto.Length > p_Ancho_Cadena Then
                            Concep1 = Concepto.Substring(0, p_Ancho_Cadena)
                            Concep2 = Concepto.Substring(p_Ancho_Cadena)
                        Else
                            Concep1 = Concepto
                            Concep2 = ""
                        End If

                        ' Only one amount is formatted, chosen by Entrada_Salida: a value of 1
                        ' fills the entry column, and any other value fills the exit column. The
                        ' unused side stays an empty string, so exit amounts print after the
                        ' four-space gap rather than in the entry position.
                        If rTurno.Entrada_Salida = 1 Then
                            Caracteres_Dos = zFormatStr.sDecimal(rTurno.Importe_Entrada, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                        Else
                            Caracteres_Tres = zFormatStr.sDecimal(rTurno.Importe_Salida, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                        End If
                        ' The employee number goes at the right end of every movement row,
                        ' including rows whose concept was split.
                        Datos_Empleado = zFormatStr.sDecimal(rTurno.Empleado, zFormatStr.TipoDecimales.Basico, 0, False, False, 2, zFormatStr.TipoAlineado.Derecha)
                        If Concep2 <> "" Then
                            Caracteres_Seis = zFormatStr.sString(Concep1, p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                            Impresion.EscribirTexto(sLinea & " " & Caracteres_Seis & " " & Caracteres_Dos & "    " & Caracteres_Tres & " " & Datos_Empleado)
                            Caracteres_Seis = zFormatStr.sString(Concep2, p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                            Impresion.EscribirTexto("   " & Caracteres_Seis)
                        Else
                            Caracteres_Seis = zFormatStr.sString(Concep1, p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                            Impresion.EscribirTexto(sLinea & " " & Caracteres_Seis & " " & Caracteres_Dos & "    " & Caracteres_Tres & " " & Datos_Empleado)
                        End If

                        ' Both amounts are added whatever the Entrada_Salida value. Terminal
                        ' totals and shift subtotals therefore sum both Importe columns of every
                        ' row.
                        Total_Entrada += rTurno.Importe_Entrada
                        Total_Salida += rTurno.Importe_Salida

                        Importe_Entrada += rTurno.Importe_Entrada
                        Importe_Salida += rTurno.Importe_Salida
                    End If
                Next
                ' After the loop, the last shift of the terminal has no following change to close
                ' it. It is closed here using the same layout and employee lookup as inside the
                ' loop.
                If TotalTurnos <> -1 Then
                    Impresion.EscribirTexto(" ")
                    sLinea = zFormatStr.sString("TOTAL TURNO ....... ", p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                    Caracteres_Seis = zFormatStr.sDecimal(Importe_Entrada, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                    Caracteres_Dos = zFormatStr.sDecimal(Importe_Salida, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                    Impresion.EscribirTexto("   " & sLinea & " " & Caracteres_Seis)
                    sLinea = zFormatStr.sString(" ", p_Ancho_Cadena, zFormatStr.TipoAlineado.Izquierda)
                    Impresion.EscribirTexto("   " & sLinea & "    " & Caracteres_Dos)

                    'aqui sacamos el empleado con el turno 
                    Importe_Entrada = 0
                    Importe_Salida = 0
                    Impresion.EscribirTexto(" ")
                    sConsultaSQL = "Numerico1 = " & Arr_Terminal(Terminal) & " AND Fecha = " & zSQL.FechaMem(FechaAnt) & " AND Numerico2 = " & TotalTurnos
                    dRowsTemp = TotalesGeneral1.Select(sConsultaSQL)
                    For Each rGen In dRowsTemp
                        If rGen.Numerico3 = 0 Then
                            Dim EmpNumerico As Decimal = WaiterPermissions.ObtenerEmpleadoActual()
                            Dim DescripcionEmpleado As String = EmployeeMaintenance.ObtenerNombreEmpleado(EmpNumerico)
                            Impresion.EscribirTexto("   Emp.Cierre " & EmpNumerico & " " & DescripcionEmpleado)
                        Else
                            Impresion.EscribirTexto("   Emp.Cierre " & rGen.Numerico3 & " " & rGen.Cadena7)
                        End If
                    Next
                    Impresion.EscribirTexto(" ")
                End If
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                'mostramos los datos totales
                sLinea = zFormatStr.sString(Traduc(6381), 20, zFormatStr.TipoAlineado.Izquierda)
                ' The terminal totals show entries, exits and their difference. For example,
                ' 500.00 in and 120.00 out gives 380.00.
                Caracteres_Seis = zFormatStr.sDecimal(Total_Entrada, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Impresion.EscribirTexto(sLinea & " " & Caracteres_Seis)
                sLinea = zFormatStr.sString(Traduc(6382), 20, zFormatStr.TipoAlineado.Izquierda)
                Caracteres_Seis = zFormatStr.sDecimal(Total_Salida, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Impresion.EscribirTexto(sLinea & " " & Caracteres_Seis)
                Dim TotalEnCajalinea1 As Decimal = Total_Entrada - Total_Salida
                sLinea = zFormatStr.sString(Traduc(6383), 20, zFormatStr.TipoAlineado.Izquierda)
                Caracteres_Seis = zFormatStr.sDecimal(TotalEnCajalinea1, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Impresion.EscribirTexto(sLinea & " " & Caracteres_Seis)
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(zFormatStr.sString(Traduc(6385), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(Traduc(3794) & "                 " & Traduc(3370))

                'Aqui tendremos los arrays que almacenaran los FP y sus importes
                Total_Entrada = 0
                ' Total_Entrada is reused from here on as the sum of this terminal's payment-form
                ' amounts. It must be cleared only after the terminal totals above have printed.
                For Each Fp In FormasPagoArqueo
                    If Fp.Terminal = Arr_Terminal(Terminal) Then
                        sLinea = zFormatStr.sDecimal(Fp.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        Caracteres_Seis = zFormatStr.sString(Fp.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                        Caracteres_Dos = zFormatStr.sDecimal(Fp.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Impresion.EscribirTexto(sLinea & " " & Caracteres_Seis & "  " & Caracteres_Dos)
                        Total_Entrada += Fp.Numerico2
                        'llenamos los array de datos
                        Total_EntradaFp(System.Convert.ToInt32(Fp.Numerico1)) = Fp.Numerico1
                        Descripcion_FormaPago(System.Convert.ToInt32(Fp.Numerico1)) = Fp.Cadena1
                        ' Amounts for each code are added across all terminals, so after the loop
                        ' this array holds the totals for the final summary.
                        Total_SalidaFp(System.Convert.ToInt32(Fp.Numerico1)) += Fp.Numerico2
                    End If
                Next
                Impresion.EscribirTexto(" ")
                sLinea = zFormatStr.sDecimal(Total_Entrada, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Impresion.EscribirTexto(Traduc(3777) & Space(17) & " " & sLinea)
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(" ")

            Next
            'tenemos que sacar la suma total si hay menos de una terminal no salta 
            If ParametroDec("TerminalFinal") > ParametroDec("TerminalInicial") Or ParametroSQL("OpcionListar") <> "'T'" Then
                ' The summary across terminals prints when the terminal range covers more than one
                ' terminal or when OpcionListar is anything other than the quoted value 'T'.
                Impresion.EscribirTexto(" ")
                Impresion.EscribirTexto(" ")
                Impresion.EscribirTexto(" ")
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(zFormatStr.sString(Traduc(6385), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                Impresion.EscribirTexto(zFormatStr.sString(Traduc(6389), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(Traduc(3794) & "                 " & Traduc(3370))
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                ' Index 0 is never visited, so only codes 1 to 99 that have a recorded description
                ' are printed.
                For i = 1 To 99
                    If Not Descripcion_FormaPago(i) Is Nothing Then
                        sLinea = zFormatStr.sDecimal(Total_EntradaFp(i), zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        Caracteres_Seis = zFormatStr.sString(Descripcion_FormaPago(i), 20, zFormatStr.TipoAlineado.Izquierda)
                        Caracteres_Dos = zFormatStr.sDecimal(Total_SalidaFp(i), zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Impresion.EscribirTexto(sLinea & " " & Caracteres_Seis & "  " & Caracteres_Dos)
                        ' Acumulador starts at zero and is filled only here. It ends as the sum of
                        ' the printed per-code totals.
                        Acumulador += Total_SalidaFp(i)
                    End If
                Next
                Impresion.EscribirTexto(" ")
                sLinea = zFormatStr.sDecimal(Acumulador, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Impresion.EscribirTexto(Traduc(3777) & Space(17) & " " & sLinea)
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(" ")
            End If

            ' The bank-deposit section prints only when HayIngresosBancarios is set. It lists
            ' IngresosBancarios ordered by Numerico1, with the same code, name and amount layout
            ' as the payment-form lines.
            If HayIngresosBancarios Then
                Impresion.EscribirTexto(" ")
                Impresion.EscribirTexto(" ")
                Impresion.EscribirTexto(" ")
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(zFormatStr.sString("INGRESOS BANCARIOS", VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Dim row As DeparPlusRow
                Impresion.EscribirTexto(Traduc(3794) & "                 " & Traduc(3370))
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                For Each row In IngresosBancarios.Select("", "Numerico1")
                    sLinea = zFormatStr.sDecimal(row.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                    Caracteres_Seis = zFormatStr.sString(row.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                    Caracteres_Dos = zFormatStr.sDecimal(row.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Impresion.EscribirTexto(sLinea & " " & Caracteres_Seis & "  " & Caracteres_Dos)
                Next
                Impresion.EscribirTexto(VarTrabajo.Ralla)
                Impresion.EscribirTexto(" ")
            End If

            'final de la funcion 
            sLinea = zFormatStr.sString(Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ' The closing line prints in every case, including when no terminal sections were
            ' produced.
            Impresion.EscribirTexto(sLinea)

        End Sub

    End Class
End Class
