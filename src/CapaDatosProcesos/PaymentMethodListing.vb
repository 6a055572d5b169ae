' Builds and prints a report of closed sales documents, grouped by closing employee, with each
' employee's payments totalled by payment-method code. GenerarDatos turns the report parameters
' into one filter string and loads the matching document headers and payment rows with it. It then
' fills DsImpuestosAcumuladosFp with one row per code per employee, plus a code 100 row for any
' gap between document totals and payments. ImprimirListado reads the same two fields, so it must
' run after GenerarDatos. Both methods walk the documents in employee order and write an
' employee's block when the employee code changes, and once more after the loop.
Imports CapaUtil

Partial Public Class SalesReports3
Partial Public Class PaymentMethodListing
    Inherits ParameterListing
    ''' <summary>
    ''' Document headers loaded by GenerarDatos; both methods walk these rows grouped by
    ''' Empleado_Cierre.
    ''' </summary>
    Private DtDocCabe As New DsInformesPuente.DtDocCabeDataTable
    ''' <summary>
    ''' Waiter table, bound as the "Empleado" sublisting.
    ''' </summary>
    Private DtCamareros As New CapaDatos.DsCamareros.CamarerosDataTable
    ''' <summary>
    ''' Per-employee payment-method totals that GenerarDatos builds and ImprimirListado prints;
    ''' GenerarDatos only adds rows to it and never clears it.
    ''' </summary>
    Private DsImpuestosAcumuladosFp As New DsInformes.FpDataTable


#Region "Fuentes de datos"

    Protected Overrides Sub GenerarDatos()

        Dim DrCab As DsInformesPuente.DtDocCabeRow
        Dim StrSQL As String = ""

        Dim DtFormas As New CapaDatos.DsFormasDePago.FormasDePagoDataTable

        ' Inclusive employee range, applied in every filter variant below.
        Dim nEmpIni As Integer = ParametroInt("EmpleadoInicial")
        Dim nEmpFin As Integer = ParametroInt("EmpleadoFinal")


        ' The comparison with "'T'" shows that ParametroSQL yields quoted text, unlike Parametro
        ' in ImprimirListado. Option T filters by a numeric terminal range. A Turno of 'T' leaves
        ' out the shift condition, so all shifts are included. Every variant excludes Tipo 3 and 4
        ' and keeps Fecha and Empleado_Cierre within inclusive ranges. If OpcionListar is not T, L
        ' or G, StrSQL stays empty and is passed on unchanged.
        If ParametroSQL("OpcionListar") = "'T'" Then
            If ParametroSQL("Turno") = "'T'" Then
                StrSQL = "Tipo <> 3 AND Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & _
                         " AND Terminal <= " & ParametroSQL("TerminalFinal") & _
                         " AND Fecha >= " & ParametroSQL("FechaInicial") & _
                         " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                         " AND Empleado_Cierre >= " & nEmpIni & " AND Empleado_Cierre <= " & nEmpFin
            Else
                StrSQL = "Tipo <> 3 AND Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & _
                          " AND Terminal <= " & ParametroSQL("TerminalFinal") & _
                          " AND Fecha >= " & ParametroSQL("FechaInicial") & _
                          " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                          " AND Turno = " & ParametroSQL("Turno") & _
                          " AND Empleado_Cierre >= " & nEmpIni & " AND Empleado_Cierre <= " & nEmpFin
            End If
        End If

        If ParametroSQL("OpcionListar") = "'L'" Then

            Dim Condicion As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
            ' An empty "()" group from the helper is replaced with Terminal = 0. The string
            ' therefore still forms a valid condition and matches only terminal 0, instead of
            ' leaving the terminal filter out.
            If Condicion.Trim = "()" Then Condicion = " (Terminal = 0) "

            If ParametroSQL("Turno") = "'T'" Then
                StrSQL = "Tipo <> 3 AND Tipo <> 4 AND" & Condicion & _
                         " AND Fecha >= " & ParametroSQL("FechaInicial") & _
                         " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                         " AND Empleado_Cierre >= " & nEmpIni & " AND Empleado_Cierre <= " & nEmpFin
            Else
                StrSQL = "Tipo <> 3 AND Tipo <> 4 AND" & Condicion & _
                          " AND Fecha >= " & ParametroSQL("FechaInicial") & _
                          " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                          " AND Turno = " & ParametroSQL("Turno") & _
                          " AND Empleado_Cierre >= " & nEmpIni & " AND Empleado_Cierre <= " & nEmpFin

            End If
        End If

        If ParametroSQL("OpcionListar") = "'G'" Then

            ' Same as option L, except the terminal condition comes from the group filter builder;
            ' the same "()" fallback applies.
            Dim Condicion As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
            If Condicion.Trim = "()" Then Condicion = " (Terminal = 0) "

            If ParametroSQL("Turno") = "'T'" Then
                StrSQL = "Tipo <> 3 AND Tipo <> 4 AND" & Condicion & _
                         " AND Fecha >= " & ParametroSQL("FechaInicial") & _
                         " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                         " AND Empleado_Cierre >= " & nEmpIni & " AND Empleado_Cierre <= " & nEmpFin
            Else
                StrSQL = "Tipo <> 3 AND Tipo <> 4 AND" & Condicion & _
                          " AND Fecha >= " & ParametroSQL("FechaInicial") & _
                          " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                          " AND Turno = " & ParametroSQL("Turno") & _
                          " AND Empleado_Cierre >= " & nEmpIni & " AND Empleado_Cierre <= " & nEmpFin

            End If
        End If


        'paso 1 creamos la tabla de los datos. 
        Ta.FillMasivo(DtDocCabe, "Serie,Numero,Numero_Documento,Fecha,Hora_Cierre,Empleado_Cierre,Total_Con_Propina,Comensales", "Documentos_Cabecera", StrSQL, "Empleado_Cierre,Numero", False, True, "")

        ' All payment methods, used only to look up a description by Codigo.
        Ta.FillMasivo(DtFormas, "*", "FormasDePago", "", "", False, True, "")


        ' Payment rows fetched with the same StrSQL as the headers; only Empleado_Cierre,
        ' Forma_Pago and Importe_Pago are read below.
        Dim DtFpNuevo As DsInformesPuente.DtFormasPagoNuevoDataTable = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(StrSQL)

        ' These arrays are indexed directly by payment-method code (0 to 99), but the loops read
        ' only 1 to 99. A code of 0 therefore adds to SumVentas without being listed, and a code
        ' above 99 raises IndexOutOfRangeException.
        Dim FpImporte(99) As Decimal, FpDescripcion(99) As String, FpNumeroForm(99) As Integer, FpAlbaranes(99) As Decimal
        ' xVentas sums the header Total_Con_Propina for the current employee, and SumVentas sums
        ' that employee's payment amounts; the two are compared at each flush.
        Dim xVentas As Decimal = 0
        Dim xPropina As Decimal = 0
        Dim SumVentas As Decimal = 0

        Dim DrFpNuevo As DsInformesPuente.DtFormasPagoNuevoRow
        Dim MiForma As String = ""
        Dim xEmpAct As Decimal = 0
        Dim HayEmpleado As Boolean = False
        Dim DrRow As CapaDatos.DsFormasDePago.FormasDePagoRow
        Dim DrCAPI As CapaDatos.DsFormasDePago.FormasDePagoRow

        ' This is a control break on DtDocCabe, which the fill above orders by Empleado_Cierre. An
        ' employee's payments are written out only when the next employee's first document
        ' arrives, so rows must stay grouped by employee.
        For Each DrCab In DtDocCabe.Rows


            ' HayEmpleado stays False until the first row is read, so the first row never triggers a
            ' flush.
            If HayEmpleado And (xEmpAct <> DrCab.Empleado_Cierre) Then
                ' Flushes the previous employee, xEmpAct, before the current row's values are
                ' added.
                For Each DrFpNuevo In DtFpNuevo.Select("Empleado_Cierre = " & xEmpAct)

                    ' Storing the code itself, not an amount, makes FpImporte(x) > 0 true exactly
                    ' for codes seen for this employee.
                    FpImporte(DrFpNuevo.Forma_Pago) = DrFpNuevo.Forma_Pago
                    MiForma = ""
                    ' If several rows match, the last description wins; no match leaves the
                    ' description empty.
                    For Each DrCAPI In DtFormas.Select("Codigo = '" & DrFpNuevo.Forma_Pago & "'")
                        MiForma = DrCAPI.Descripcion
                    Next
                    FpDescripcion(DrFpNuevo.Forma_Pago) = MiForma
                    ' FpNumeroForm counts payments per code and FpAlbaranes sums their amounts.
                    FpNumeroForm(DrFpNuevo.Forma_Pago) += 1
                    FpAlbaranes(DrFpNuevo.Forma_Pago) += DrFpNuevo.Importe_Pago

                    SumVentas = SumVentas + DrFpNuevo.Importe_Pago
                Next

                For xForma As Integer = 1 To 99
                    If FpImporte(xForma) > 0 Then
                        DsImpuestosAcumuladosFp.AddFpRow(xForma, zSQL.FechaMinima, FpImporte(xForma), FpAlbaranes(xForma), 0, FpNumeroForm(xForma), 0, 0, FpDescripcion(xForma), " ", " ", xEmpAct)
                    End If
                Next

                ' Example: headers total 120.00 and payments total 100.00, so a row with code 100
                ' and a difference of 20.00 is added. A negative difference is written the same
                ' way.
                If SumVentas <> xVentas Then
                    Dim Diferencia As Decimal = xVentas - SumVentas
                    DsImpuestosAcumuladosFp.AddFpRow(100, zSQL.FechaMinima, 0, Diferencia, 0, 0, 0, 0, Traducs.Traducs.Traduc(5889), " ", " ", xEmpAct)
                End If

                ' The reset comes before the current row's total is added below, so the new
                ' employee's sum starts with this row.
                xVentas = 0
                SumVentas = 0
                For xForma As Integer = 1 To 99
                    FpImporte(xForma) = 0
                    FpDescripcion(xForma) = ""
                    FpNumeroForm(xForma) = 0
                    FpAlbaranes(xForma) = 0
                Next
            End If

            xVentas += DrCab.Total_Con_Propina
            xEmpAct = DrCab.Empleado_Cierre
            HayEmpleado = True
        Next


        ' The last employee never triggers a break, so it is flushed here. With no header rows,
        ' xEmpAct is still 0: only payment rows with Empleado_Cierre 0 are gathered, and any
        ' difference is written against employee 0.
        For Each DrFpNuevo In DtFpNuevo.Select("Empleado_Cierre = " & xEmpAct)

            FpImporte(DrFpNuevo.Forma_Pago) = DrFpNuevo.Forma_Pago
            MiForma = ""
            For Each DrCAPI In DtFormas.Select("Codigo = '" & DrFpNuevo.Forma_Pago & "'")
                MiForma = DrCAPI.Descripcion
            Next
            FpDescripcion(DrFpNuevo.Forma_Pago) = MiForma
            FpNumeroForm(DrFpNuevo.Forma_Pago) += 1
            FpAlbaranes(DrFpNuevo.Forma_Pago) += DrFpNuevo.Importe_Pago

            SumVentas = SumVentas + DrFpNuevo.Importe_Pago
        Next

        For xForma As Integer = 1 To 99
            If FpImporte(xForma) > 0 Then
                DsImpuestosAcumuladosFp.AddFpRow(xForma, zSQL.FechaMinima, FpImporte(xForma), FpAlbaranes(xForma), 0, FpNumeroForm(xForma), 0, 0, FpDescripcion(xForma), " ", " ", xEmpAct)
            End If
        Next

        If SumVentas <> xVentas Then
            Dim Diferencia As Decimal = xVentas - SumVentas
            DsImpuestosAcumuladosFp.AddFpRow(100, zSQL.FechaMinima, 0, Diferencia, 0, 0, 0, 0, Traducs.Traducs.Traduc(5889), " ", " ", xEmpAct)
        End If


        ' Waiters are loaded unfiltered, ordered by Codigo.
        Ta.FillMasivo(DtCamareros, "*", "Camareros", "", "Codigo", False, True, "")

        ' The headers drive the main listing, while the waiters and the per-employee payment
        ' totals are attached as named sublistings.
        EnlazarListado(DtDocCabe)
        EnlazarSublistado("Empleado", DtCamareros)
        EnlazarSublistado("FormasDePago", DsImpuestosAcumuladosFp)
    End Sub

#End Region

#Region "Definición del Informe"

    ''' <summary>
    ''' Prints the report as fixed-width text through oImp, reading DtDocCabe and
    ''' DsImpuestosAcumuladosFp as GenerarDatos left them.
    ''' </summary>
    Protected Overrides Sub ImprimirListado(ByVal Par As zClsListado.VarTrabajo, _
                                        ByVal DtImpresora As PrintSettings, _
                                        ByVal oImp As zClsImpresionGeneral)
        Dim Serie As Integer = 0
        Dim Numero As Integer = 0
        Dim Fecha As Date
        Dim DtFormasPago As DataTable
        Dim DrFormasPago() As DataRow

        Dim DrCab As DsInformesPuente.DtDocCabeRow
        Dim DrFp As DsInformes.FpRow

        Dim StrWork As String
        Dim StrWork1 As String
        Dim StrWork2 As String
        Dim StrWork3 As String

        Dim DocIni As Integer = 0

        Dim HayQueNumerar As Boolean = False

        ' Primero Miramos si los documentos hay que numerarlos
        Dim bFDev As Boolean = False

        If ParametroSQL("HayQueNumerar") Then
            HayQueNumerar = True
        End If


        Par.Ancho = DtImpresora.Impresora.Ancho_Caracteres
        ' Printer widths under 56 characters are raised to 56; the dash rule and the centred lines
        ' use this width.
        If Par.Ancho < 56 Then
            Par.Ancho = 56
        End If

        Par.Ralla = New String("-"c, Par.Ancho)

        ' The company block appears only when a company name is set; once it appears, the address,
        ' town and tax-id lines are printed even if they are empty.
        If CStr(Parametro("ParamNombreEmp")) <> "" Then
            StrWork = zFormatStr.sString(Parametro("ParamNombreEmp"), Par.Ancho, zFormatStr.TipoAlineado.Centro)
            oImp.EscribirTexto(StrWork)
            StrWork = zFormatStr.sString(Parametro("ParamDireccionEmp"), Par.Ancho, zFormatStr.TipoAlineado.Centro)
            oImp.EscribirTexto(StrWork)
            StrWork = zFormatStr.sString(Parametro("ParamPoblacionEmp"), Par.Ancho, zFormatStr.TipoAlineado.Centro)
            oImp.EscribirTexto(StrWork)
            StrWork = zFormatStr.sString(Parametro("ParamNifEmp"), Par.Ancho, zFormatStr.TipoAlineado.Centro)
            oImp.EscribirTexto(StrWork)
            oImp.EscribirTexto(" ")
        End If

        oImp.EscribirTexto(TituloListado)
        oImp.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
        oImp.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
        oImp.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString())

        ' Parametro returns the bare option letter, so these checks use "T", "L" and "G" without
        ' quotes; each option prints its own pair of range labels.
        If CStr(Parametro("OpcionListar")) = "T" Then
            oImp.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
            oImp.EscribirTexto(CStr(Parametro("DescTermIni")))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
            oImp.EscribirTexto(CStr(Parametro("DescTermFin")))
        End If
        If CStr(Parametro("OpcionListar")) = "L" Then
            oImp.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
            oImp.EscribirTexto(CStr(Parametro("DescTermIni")))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
            oImp.EscribirTexto(CStr(Parametro("DescTermFin")))
        End If

        If CStr(Parametro("OpcionListar")) = "G" Then
            oImp.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
            oImp.EscribirTexto(CStr(Parametro("DescTermIni")))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
            oImp.EscribirTexto(CStr(Parametro("DescTermFin")))
        End If

        If MostrarHoraImpresion Then
            oImp.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString())
        End If
        If HayQueNumerar Then
            ' The listing number is taken from the starting terminal only.
            DocIni = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(5897) & DocIni)
        End If

        Dim NumeroDoc As Integer = 0


        ' NumeroDoc and DecTotalEmp count and total the current employee's documents. DecTotalEmp
        ' sums the same Total_Con_Propina as xVentas in GenerarDatos, so the printed payment
        ' amounts plus any code 100 row add up to it.
        Dim DecTotalEmp As Decimal = 0
        Dim Empleado As Decimal = 0
        Dim HayEmpleado As Boolean = False

        ' Sorting here by employee and then document number keeps the grouping the break needs,
        ' whatever order DtDocCabe was filled in.
        For Each DrCab In DtDocCabe.Select("", "Empleado_Cierre,Numero_Documento")

            ' This prints the header for the first employee only; later headers are printed inside
            ' the break below.
            If Not HayEmpleado Then

                oImp.EscribirTexto(Par.Ralla)
                StrWork1 = zFormatStr.sDecimal(DrCab.Empleado_Cierre, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Izquierda)
                StrWork2 = zFormatStr.sString(EmployeeMaintenance.ObtenerNombreEmpleado(DrCab.Empleado_Cierre), 30, zFormatStr.TipoAlineado.Izquierda)
                oImp.EscribirTexto(StrWork1 & " " & StrWork2)
                oImp.EscribirTexto(Par.Ralla)

            End If

            ' When the employee changes, the previous employee's payment lines, document count and
            ' total are printed and the counters reset, then the new employee's header follows.
            If HayEmpleado And (Empleado <> DrCab.Empleado_Cierre) Then
                ' primero ponemos el encabezado con las terminales, 
                ' pues todas las formas de pago han salido de la misma terminal... supongo
                For Each DrFp In DsImpuestosAcumuladosFp
                    ' Rows are matched on DrFp.Terminal against the employee code GenerarDatos
                    ' passed last to AddFpRow. The whole table is scanned for each employee, and
                    ' each line reads "(count) code description amount".
                    If DrFp.Terminal = Empleado Then
                        StrWork1 = zFormatStr.sDecimal(DrFp.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 5, zFormatStr.TipoAlineado.Derecha)
                        StrWork2 = zFormatStr.sDecimal(DrFp.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        StrWork3 = zFormatStr.sString(DrFp.Cadena1, 15, zFormatStr.TipoAlineado.Izquierda)
                        Dim StrWork4 As String = zFormatStr.sDecimal(DrFp.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        oImp.EscribirTexto("(" & StrWork1 & ") " & StrWork2 & " " & StrWork3 & " " & StrWork4)
                    End If
                Next
                oImp.EscribirTexto(" ")
                StrWork1 = zFormatStr.sString(Traducs.Traducs.Traduc(5887), 20, zFormatStr.TipoAlineado.Izquierda)
                StrWork2 = zFormatStr.sDecimal(NumeroDoc, zFormatStr.TipoDecimales.Basico, 0, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                oImp.EscribirTexto(StrWork1 & " " & StrWork2)
                StrWork1 = zFormatStr.sString(Traducs.Traducs.Traduc(5888), 20, zFormatStr.TipoAlineado.Izquierda)
                StrWork2 = zFormatStr.sDecimal(DecTotalEmp, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                oImp.EscribirTexto(StrWork1 & " " & StrWork2)
                oImp.EscribirTexto(Par.Ralla)
                NumeroDoc = 0
                DecTotalEmp = 0

                ' Pintamos el vendedor
                StrWork1 = zFormatStr.sDecimal(DrCab.Empleado_Cierre, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Izquierda)
                StrWork2 = zFormatStr.sString(EmployeeMaintenance.ObtenerNombreEmpleado(DrCab.Empleado_Cierre), 30, zFormatStr.TipoAlineado.Izquierda)
                oImp.EscribirTexto(StrWork1 & " " & StrWork2)
                oImp.EscribirTexto(Par.Ralla)
            End If

            ' These values accumulate after any break, so the current row counts toward the new
            ' employee.
            NumeroDoc += 1
            DecTotalEmp += DrCab.Total_Con_Propina
            Empleado = DrCab.Empleado_Cierre
            HayEmpleado = True
        Next


        ' Añadimos la última línea
        If HayEmpleado Then
            ' This closing block for the last employee matches the break above, but the total uses
            ' a different translation key and no rule is printed until after the block.
            For Each DrFp In DsImpuestosAcumuladosFp
                If DrFp.Terminal = Empleado Then
                    StrWork1 = zFormatStr.sDecimal(DrFp.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 5, zFormatStr.TipoAlineado.Derecha)
                    StrWork2 = zFormatStr.sDecimal(DrFp.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                    StrWork3 = zFormatStr.sString(DrFp.Cadena1, 15, zFormatStr.TipoAlineado.Izquierda)
                    Dim StrWork4 As String = zFormatStr.sDecimal(DrFp.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    oImp.EscribirTexto("(" & StrWork1 & ") " & StrWork2 & " " & StrWork3 & " " & StrWork4)
                End If
            Next
            oImp.EscribirTexto(" ")
            StrWork1 = zFormatStr.sString(Traducs.Traducs.Traduc(5887), 20, zFormatStr.TipoAlineado.Izquierda)
            StrWork2 = zFormatStr.sDecimal(NumeroDoc, zFormatStr.TipoDecimales.Basico, 0, True, False, 10, zFormatStr.TipoAlineado.Derecha)
            oImp.EscribirTexto(StrWork1 & " " & StrWork2)
            StrWork1 = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
            StrWork2 = zFormatStr.sDecimal(DecTotalEmp, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
            oImp.EscribirTexto(StrWork1 & " " & StrWork2)
            NumeroDoc = 0
            DecTotalEmp = 0
        End If

        ' The footer rule and the centred closing text are printed even when no documents were
        ' found.
        oImp.EscribirTexto(Par.Ralla)
        oImp.EscribirTexto(" ")
        StrWork = zFormatStr.sString(Traducs.Traducs.Traduc(5900), Par.Ancho, zFormatStr.TipoAlineado.Centro)
        oImp.EscribirTexto(StrWork)

    End Sub

#End Region

End Class
End Class
