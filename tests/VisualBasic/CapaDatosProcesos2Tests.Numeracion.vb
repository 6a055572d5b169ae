Imports CapaDatosProcesos
Imports CapaUtil
Imports Xunit

' CapaDatosProcesos: the numbering that the ticket-printer listings print in each terminal's block,
' and the daily cash summary of a terminal that has no record of its own.
Partial Public Class CapaDatosProcesos2Tests

    ''' <summary>
    ''' A saved document of a terminal's day: one base of 10 at 10% VAT (a delivery note blocked for
    ''' invoicing carries its hotel room or web order).
    ''' </summary>
    Private Shared Sub DocumentoNumerado(Ta As zTableAdapter, Serie As String, Caja As Decimal, Numero As Decimal, Tipo As Decimal, Fecha As Date, Optional Bloqueado As Boolean = False, Optional Habitacion As String = "", Optional Weblink As Integer = 0)
        Dim Dia = Fecha.ToString("yyyy-MM-dd HH:mm:ss.fff")
        Ejecutar(Ta, "INSERT INTO Documentos_Cabecera (Serie, Numero, Tipo, Terminal, Fecha, Fecha_Sistema, Turno, Numero_Documento, Nombre_Cliente, CIF_Cliente, FacturacionBloqueada, Facturado," &
                 " IVA1, IVA2, IVA3, IVA4, IVA5, Base1, Base2, Base3, Base4, Base5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5," &
                 " Total_Documento, Propina, Mesa, Num_Impresiones, Comensales, Fecha_Fra_Rectificada, Fra_Rectificada, Num_Habitacion_Hotel, Comanda_Weblink)" &
                 $" VALUES ('{Serie}', {Numero}, {Tipo}, {Caja}, '{Dia}', '{Dia}', 1, '{Serie}-{Numero}', '', '', {If(Bloqueado, 1, 0)}, 1," &
                 $" 10, 0, 0, 0, 0, 10, 0, 0, 0, 0, 1, 0, 0, 0, 0, 11, 0, 0, 0, 0, '{Dia}', '', '{Habitacion}', {Weblink})")
    End Sub

    ''' <summary>
    ''' What a listing prints on the ticket printer after its data are read, as "terminal:number" for
    ''' each number line (T5897) of each terminal's block (T4270).
    ''' </summary>
    Private Shared Function NumerosPorTerminal(Listado As ParameterListing) As String()
        Dim Ajustes As New PrintSettings
        Ajustes.Impresora = CType(New CapaDatos.DsImpresoras.ImpresorasDataTable().NewRow(), CapaDatos.DsImpresoras.ImpresorasRow)
        Ajustes.Impresora.Ancho_Caracteres = 56
        Dim Impresion As New zClsImpresionGeneral(Nothing)
        GetType(ParameterListing).GetMethod("ImprimirListado", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Listado, {New zClsListado.VarTrabajo, Ajustes, Impresion})
        Dim Texto = CType(GetType(zClsImpresionGeneral).GetField("CadenaImpresion", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Impresion), Perifericos.StringBuilderImpresion).StringBuilder.ToString()
        Dim Bloque As String = "", Numeros As New List(Of String)
        For Each Renglon In Texto.Split({vbCrLf}, StringSplitOptions.None)
            If Renglon.StartsWith(Traducs.Traducs.Traduc(4270)) Then Bloque = Renglon.Substring(Traducs.Traducs.Traduc(4270).Length).Trim()
            If Renglon.StartsWith(Traducs.Traducs.Traduc(5897)) Then Numeros.Add(Bloque.Split("."c, ","c)(0) & ":" & Renglon.Substring(Traducs.Traducs.Traduc(5897).Length).Trim())
        Next
        Return Numeros.ToArray()
    End Function

    <Fact>
    Public Sub CadaTerminalDeUnListadoNumeradoLlevaLaNumeracionDeSuTerminal()
        Dim Ta = Conectar()
        Dim Fecha = #4/14/2026#
        Ejecutar(Ta, "DELETE FROM Terminales WHERE Codigo IN (74, 75)", "DELETE FROM Documentos_Cabecera WHERE Serie IN ('N74', 'N75', 'N7S')", "DELETE FROM Caja_Lineas WHERE Terminal IN (74, 75)", "DELETE FROM Caja_SubLineas WHERE Terminal IN (74, 75)",
                 "DELETE FROM SeriesTpv WHERE Serie = 'N7S'",
                 "DELETE FROM Caja_Arqueo WHERE Terminal IN (74, 75)", "DELETE FROM Config_ContadorInformes WHERE Terminal IN (74, 75)",
                 "INSERT INTO Config_ContadorInformes (Terminal, ResumenCaja, Contador_ResumenCaja) VALUES (74, 1, 40)",
                 "INSERT INTO Config_ContadorInformes (Terminal, ResumenCaja, Contador_ResumenCaja) VALUES (75, 1, 50)")
        BackOfficeTests.Registro(New CapaDatos.DsTerminales.TerminalesDataTable, 74D)
        BackOfficeTests.Registro(New CapaDatos.DsTerminales.TerminalesDataTable, 75D)
        BackOfficeTests.Registro(New CapaDatos.DsSeriesTpv.SeriesTpvDataTable, "N7S", "Serie")
        ' Some listings read every terminal into the typed table, which wants the fields that the
        ' terminals' maintenance always saves: a terminal that another test left half-filled gets
        ' their empty values.
        Dim Bd As New DataTable
        Ta.FillRaw(Bd, "SELECT * FROM Terminales WHERE 1 = 0", True, True)
        Ejecutar(Ta, "UPDATE Terminales SET " & String.Join(", ", New CapaDatos.DsTerminales.TerminalesDataTable().Columns.Cast(Of DataColumn)().
                 Where(Function(c) Not c.AllowDBNull AndAlso c.ColumnName <> "Codigo" AndAlso Bd.Columns.Contains(c.ColumnName)).
                 Select(Function(c) $"{c.ColumnName} = COALESCE({c.ColumnName}, {If(c.DataType Is GetType(String), "''", If(c.DataType Is GetType(Date), "'2000-01-01'", "0"))})")))
        ' Each terminal's day: one document of each type (1 to 6; delivery notes also blocked for
        ' invoicing, of a web order and of a hotel room), a ticket of the shared series N7S, and its
        ' till: 10 in cash from sales and 5 collected.
        For Each Caja In {74D, 75D}
            For Each Tipo In {1D, 3D, 4D, 5D, 6D}
                DocumentoNumerado(Ta, $"N{Caja}", Caja, Tipo, Tipo, Fecha)
            Next
            DocumentoNumerado(Ta, $"N{Caja}", Caja, 31, 3, Fecha, True, "", 2)
            DocumentoNumerado(Ta, $"N{Caja}", Caja, 32, 3, Fecha, True, "101")
            DocumentoNumerado(Ta, "N7S", Caja, Caja, 2, Fecha)
            Ejecutar(Ta, "INSERT INTO Caja_Lineas (Terminal, Fecha, Linea, Turno, FormaPago, Desc_FormaPago, Num_Concepto, Concepto, Entrada_Salida, Importe_Entrada, Importe_Salida, Desglose, Num_Impresiones, Empleado, CRC)" &
                         $" VALUES ({Caja}, '2026-04-14 00:00:00.000', 1, 1, 1, 'EFECTIVO', 1, 'VENTA', 1, 10, 0, 0, 0, 0, 0)",
                         "INSERT INTO Caja_Lineas (Terminal, Fecha, Linea, Turno, FormaPago, Desc_FormaPago, Num_Concepto, Concepto, Entrada_Salida, Importe_Entrada, Importe_Salida, Desglose, Num_Impresiones, Empleado, CRC)" &
                         $" VALUES ({Caja}, '2026-04-14 00:00:00.000', 2, 1, 1, 'EFECTIVO', 102, 'COBRO', 1, 5, 0, 0, 0, 0, 0)",
                         "INSERT INTO Caja_SubLineas (Terminal, Fecha, Linea, SubLinea, Turno, DescripcionFP, Descripcion, Importe, Cod_Cliente, Tipo_Documento, FechaDocumento_Igual_FechaApunte, EnviadoXfusion, CRC, Empleado, FormaPago, SerieTpv, NumeroDoc, Num_Documento)" &
                         $" VALUES ({Caja}, '2026-04-14 00:00:00.000', 2, 1, 1, 'EFECTIVO', 'COBRO', 5, 0, 1, 1, 0, 0, 0, 1, 'N{Caja}', 1, 'N{Caja}-1')")
        Next

        ' The listings of one block per terminal (VAT of tickets, received tickets, invoices and credit
        ' notes, delivery notes, tills, cash takings, the series N7S, ...) for terminals 74 to 75 with
        ' numbering: each block shows the next number of its own terminal (and of its till's shift).
        Dim Uno = {"74:1", "75:1"}
        Dim Ajustes = (ParameterListing.ImpresoraListados, ParameterListing.MostrarHoraImpresion, ParameterListing.CodigoODescripcion)
        Try
            For Each Caso In {(GetType(SalesReports3.IvaByTerminalListing), Uno), (GetType(SalesReports3.IvaSummaryListing), Uno), (GetType(SalesReports3.VatTerminalListing), Uno),
                              (GetType(SalesReports3.CashRegisterListing), {"74:1", "74:41", "75:1", "75:51"}), (GetType(SalesReports3.CashSummaryReport), {":1", ":41", ":1", ":51"}),
                              (GetType(SalesReports3.DetailListingReport), Uno), (GetType(SalesReports3.ListingDataSource), Uno), (GetType(SalesReports3.BillingListingReport), Uno),
                              (GetType(SalesReports3.CashDailyReportData), Uno), (GetType(SalesReports3.IvaListing), Uno), (GetType(SalesReports3.IvaTerminalListing), Uno),
                              (GetType(SalesReports3.ListingDataProvider), Uno), (GetType(SalesReports3.SalesListingPrinter2), {":1", ":1"}), (GetType(SalesReports3.TerminalInvoiceListing), Uno),
                              (GetType(SalesReports3.TerminalSalesReport), Uno), (GetType(SalesReports3.ListingDataLoader), Uno)}
                Ejecutar(Ta, "UPDATE Terminales SET Numeracion_Informes = 0 WHERE Codigo IN (74, 75)")
                Using Listado = CType(Activator.CreateInstance(Caso.Item1), ParameterListing)
                    Dim Turnos As Boolean = Caso.Item1 Is GetType(SalesReports3.CashRegisterListing) OrElse Caso.Item1 Is GetType(SalesReports3.CashSummaryReport)
                    For Each p In {("OpcionListar", CObj("T")), ("Turno", 1D), ("TerminalInicial", 74D), ("TerminalFinal", 75D), ("FechaInicial", Fecha), ("FechaFinal", Fecha), ("Serie", "N7S"),
                                   ("LeerDocumentosPorFecha", 0D), ("HayQueNumerar", True), ("HayQueNumerarDos", Turnos), ("ParamNombreEmp", "")}
                        Listado.AsignarParametro(p.Item1, p.Item2)
                    Next
                    Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
                    Assert.True(Log = "", Log)
                    Assert.Equal(Caso.Item1.Name & " " & String.Join(" ", Caso.Item2), Caso.Item1.Name & " " & String.Join(" ", NumerosPorTerminal(Listado)))
                End Using
                ' Each terminal's listing count went up once.
                Assert.Equal(1, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Terminales WHERE Codigo = 74 AND Numeracion_Informes = 1"))
                Assert.Equal(1, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Terminales WHERE Codigo = 75 AND Numeracion_Informes = 1"))
            Next
        Finally
            ' The VAT listing reads each terminal's print settings into the listings' shared ones.
            ParameterListing.ImpresoraListados = Ajustes.ImpresoraListados
            ParameterListing.MostrarHoraImpresion = Ajustes.MostrarHoraImpresion
            ParameterListing.CodigoODescripcion = Ajustes.CodigoODescripcion
        End Try
    End Sub

    <Fact>
    Public Sub ElResumenDiarioSumaLosDocumentosDeUnTerminalSinFicha()
        Dim Ta = Conectar()
        Dim Fecha = #4/15/2026#
        ' A ticket of terminal 76, a till that has no record in Terminales.
        Ejecutar(Ta, "DELETE FROM Terminales WHERE Codigo = 76", "DELETE FROM Documentos_Cabecera WHERE Serie = 'N76'", "DELETE FROM Caja_Lineas WHERE Terminal = 76", "DELETE FROM Caja_SubLineas WHERE Terminal = 76")
        DocumentoNumerado(Ta, "N76", 76D, 1D, 1D, Fecha)

        Using Listado As New SalesReports3.CashLinesReport
            For Each p In {("OpcionListar", CObj("T")), ("Turno", "T"), ("TerminalInicial", 76D), ("TerminalFinal", 76D), ("FechaInicial", Fecha), ("FechaFinal", Fecha), ("HayQueNumerarDos", False)}
                Listado.AsignarParametro(p.Item1, p.Item2)
            Next
            Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
            Assert.True(Log = "", Log)

            ' One ticket of type 1 for 11, with an empty terminal description.
            Dim Fila = Listado.DatosListado(0).Datos.Select().Single()
            Assert.Equal({"1", "11", "1", ""}, {CStr(Fila("NumericoInt1")), CDec(Fila("Numerico1")).ToString("0"), CDec(Fila("Numerico2")).ToString("0"), CStr(Fila("Cadena3"))})
        End Using
    End Sub

End Class
