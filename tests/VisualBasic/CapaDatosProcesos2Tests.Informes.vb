Imports CapaDatosProcesos
Imports CapaUtil
Imports Xunit

' CapaDatosProcesos: listings and cash closings filled from the database (terminals 77 to 79,
' series R7x, articles 9773xx).
Partial Public Class CapaDatosProcesos2Tests

    ''' <summary>A till line saved with every field its table requires; Ajustar sets its own fields.</summary>
    Private Shared Sub LineaInformes(Ta As zTableAdapter, Ajustar As Action(Of CapaDatos.DsDocumentos.Documentos_LineasRow))
        Dim Lineas As New CapaDatos.DsDocumentos.Documentos_LineasDataTable
        Dim L = Lineas.NewDocumentos_LineasRow()
        L.Linea = 1 : L.Tipo = 1
        Ajustar(L)
        zDatos.ControlaNulosFila(L)
        Ajustar(L)
        Dim Cols = Lineas.Columns.Cast(Of DataColumn)().Where(Function(k) Not k.AllowDBNull OrElse Not L.IsNull(k)).ToList()
        Ta.EjecutarEscalarConParametros($"INSERT INTO Documentos_Lineas ({String.Join(", ", Cols.Select(Function(k) k.ColumnName))}) VALUES ({String.Join(", ", Cols.Select(Function(k) "@" & k.ColumnName))})",
                                        Cols.Select(Function(k) New SqlClient.SqlParameter("@" & k.ColumnName, If(L.IsNull(k), CObj(Guid.NewGuid().ToByteArray()), L(k)))).ToList())
    End Sub

    ''' <summary>The day of terminal Caja with its cash lines (line, shift, payment method, concept, in, out).</summary>
    Private Shared Sub CajaInformes(Ta As zTableAdapter, Caja As Integer, Fecha As String, ParamArray Lineas() As (Integer, Integer, Integer, Integer, Decimal, Decimal))
        Ejecutar(Ta, $"DELETE FROM Caja_Arqueo WHERE Terminal = {Caja}", $"DELETE FROM Caja_Lineas WHERE Terminal = {Caja}", $"DELETE FROM Caja_SubLineas WHERE Terminal = {Caja}",
                 $"DELETE FROM Caja_LineasArqueo WHERE Terminal = {Caja}")
        Dim Arqueo As New CapaDatos.DsCaja.Caja_ArqueoDataTable
        Dim R = Arqueo.NewCaja_ArqueoRow()
        Rellenar(R)
        R.Terminal = Caja
        R.Fecha = Date.Parse(Fecha, Globalization.CultureInfo.InvariantCulture)
        Arqueo.AddCaja_ArqueoRow(R)
        Assert.True(Ta.Update(Arqueo, "*", "Caja_Arqueo") = 1, Ta.ErrorDescripcion)
        For Each l In Lineas
            Ejecutar(Ta, $"INSERT INTO Caja_Lineas (Terminal, Fecha, Linea, Turno, FormaPago, Desc_FormaPago, Num_Concepto, Concepto, Importe_Entrada, Importe_Salida) VALUES ({Caja}, '{Fecha}', {l.Item1}, {l.Item2}, {l.Item3}, 'FP{l.Item3}', {l.Item4}, '1 R7', {l.Item5.ToString(Globalization.CultureInfo.InvariantCulture)}, {l.Item6.ToString(Globalization.CultureInfo.InvariantCulture)})")
        Next
    End Sub

    ''' <summary>Terminal Codigo (of local Local) with every other field at its empty value.</summary>
    Private Shared Sub TerminalInformes(Ta As zTableAdapter, Codigo As Integer, Local As Decimal)
        Ejecutar(Ta, $"DELETE FROM Terminales WHERE Codigo = {Codigo}")
        Dim Terminales As New CapaDatos.DsTerminales.TerminalesDataTable
        Dim R = Terminales.NewTerminalesRow()
        Rellenar(R)
        R.Codigo = Codigo
        R.Descripcion = $"CAJA R{Codigo}"
        R.Codigo_Local = Local
        Terminales.AddTerminalesRow(R)
        Assert.True(Ta.Update(Terminales, "*", "Terminales") = 1, Ta.ErrorDescripcion)
    End Sub

    <Fact>
    Public Sub ElCierreDeCajaYElDeTurnoNoSumanLasEntradasALasSalidas()
        Dim Ta = Conectar()
        ' Shift 1 of terminal 77: a voucher inflow of 5, a currency exchange of 6 and a cash withdrawal of 3.
        CajaInformes(Ta, 77, "2026-04-07 00:00:00.000", (1, 1, 0, 112, 5D, 0D), (2, 1, 0, 109, 6D, 0D), (3, 1, 0, 203, 0D, 3D))

        ' The cash closings (vouchers among the inflows) and the shift closing (the currency exchange among them).
        For Each Cierre In {(CType(New SalesReports3.CashClosingPrinter(), ReportUtilCRXI.zClsListadoCrystal), 11D), (New SalesReports3.CashCountDataLoader(), 11D), (ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1005), 6D)}
            Using Listado = Cierre.Item1
                For Each p In {("FECHA", CObj(#4/7/2026#)), ("TERMINAL", 77D), ("TURNO", 1D), ("FechaInicial", #4/7/2026#), ("TerminalInicial", 77D), ("Turno", 1D), ("DEPOSITO", 0D), ("HayQueNumerarDos", False)}
                    Listado.AsignarParametro(p.Item1, p.Item2)
                Next
                Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
                Assert.True(Log = "", Log)
                ' Inflows and outflows: the withdrawal alone goes out.
                Dim Fila = Listado.DatosListado(0).Datos.Rows(0)
                Assert.Equal({Cierre.Item2, -3D}, {CDec(Fila("Numerico9")), CDec(Fila("Numerico10"))})
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ElResumenDeCajaTomaDelArchivoSoloLasLineasDelTurnoYConceptosListados()
        Dim Ta = Conectar()
        TerminalInformes(Ta, 78, 0)
        ' The terminal's last (archived) day: cash sales of 10 in shift 1 and 20 in shift 2, a withdrawal of 4
        ' and electronic money of 7 in shift 1.
        CajaInformes(Ta, 78, "2026-04-08 00:00:00.000", (1, 1, 1, 1, 10D, 0D), (2, 2, 1, 1, 20D, 0D), (3, 1, 1, 203, 0D, 4D), (4, 1, 2, 999, 7D, 0D))

        Dim Antes = ParameterListing.CierreCentralizado
        ParameterListing.CierreCentralizado = True
        Try
            Using Listado As New SalesReports3.CashSummaryReport()
                For Each p In {("OpcionListar", CObj("T")), ("Turno", "1"), ("TerminalInicial", 78D), ("TerminalFinal", 78D), ("FechaInicial", #4/1/2026#), ("FechaFinal", #4/30/2026#), ("HayQueNumerarDos", False)}
                    Listado.AsignarParametro(p.Item1, p.Item2)
                Next
                Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
                Assert.True(Log = "", Log)

                ' The shift's cash lines without electronic money, and its cash sales by payment method.
                Dim Caja = Listado.DatosListado.Single(Function(d) d.Nombre = "xResumenCaja").Datos.Select("", "Linea")
                Assert.Equal({1D, 3D}, Caja.Select(Function(f) CDec(f("Linea"))).ToArray())
                Dim Formas = Listado.DatosListado.Single(Function(d) d.Nombre = "xResumenFP").Datos.Select("", "Codigo")
                Assert.Equal({"1:10"}, Formas.Select(Function(f) $"{CDec(f("Numerico3")):0}:{CDec(f("Numerico2")):0}").ToArray())
            End Using
        Finally
            ParameterListing.CierreCentralizado = Antes
        End Try
    End Sub

    <Fact>
    Public Sub LasVentasDeArticulosPorLocalListanUnAuxiliarSinDescripcion()
        Dim Ta = Conectar()
        IvaYDepartamento(Ta)
        TerminalInformes(Ta, 79, 979)
        Ejecutar(Ta, "DELETE FROM Locales WHERE Codigo = 979", "INSERT INTO Locales (Codigo, Descripcion) VALUES (979, 'LOCAL R79')",
                 "DELETE FROM Documentos_Lineas WHERE Serie = 'R79'")
        ' A combined line of article 977301 with the auxiliary article 977302 of department 1, whose description is empty (NULL).
        LineaInformes(Ta, Sub(L)
                              L.Serie = "R79" : L.Numero = 1 : L.Terminal = 79 : L.Fecha = #4/9/2026# : L.PLU = 977301 : L.Departamento = 1 : L.Unidades = 2
                              L.PLU_Aux_Combinado = 977302 : L.Departamento_Aux_Combinado = 1
                          End Sub)
        Ejecutar(Ta, "UPDATE Documentos_Lineas SET Descripcion_Auxiliar = NULL WHERE Serie = 'R79'")

        Using Listado = ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1033)
            For Each p In {("LocalIni", CObj(979D)), ("LocalFin", 979D), ("FechaIni", #4/9/2026#), ("FechaFin", #4/9/2026#), ("DeparIni", 1D), ("DeparFin", 1D), ("ArtiIni", 977301D), ("ArtiFin", 977399D)}
                Listado.AsignarParametro(p.Item1, p.Item2)
            Next
            Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
            Assert.True(Log = "", Log)

            ' The article and its auxiliary, each with its 2 units in the local's column; the auxiliary has no name.
            Dim Filas = Listado.DatosListado(0).Datos.Select("", "Codigo")
            Assert.Equal({"977301:2:BEBIDAS:", "977302:2:BEBIDAS:"}, Filas.Select(Function(f) $"{CDec(f("Numerico7")):0}:{CDec(f("Numerico1")):0}:{f("Cadena1")}:{f("Cadena2")}").ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub LasLineasPorSubclienteJuntanCadaSubclienteEnUnGrupo()
        Dim Ta = Conectar()
        Ejecutar(Ta, "DELETE FROM Clientes WHERE Codigo = 97701", "DELETE FROM Documentos_Cabecera WHERE Serie = 'R77'", "DELETE FROM Documentos_Lineas WHERE Serie = 'R77'")
        Dim Clientes As New CapaDatos.DsClientes.ClientesDataTable
        Dim Cliente = Clientes.NewClientesRow()
        Rellenar(Cliente)
        Cliente.Codigo = 97701 : Cliente.Nombre_Fiscal = "CLIENTE R77" : Cliente.Tipo_Cliente = 1
        Clientes.AddClientesRow(Cliente)
        Assert.True(Ta.Update(Clientes, "*", "Clientes") = 1, Ta.ErrorDescripcion)
        ' The customer's own sale (subcustomer 0) and those of subcustomers 1 and 2, on terminals 77 to 79: by
        ' terminal, subcustomer 1 comes before and after subcustomer 2.
        For Each d In {(1, 77, 1, 1D, 2D), (2, 78, 2, 1D, 2D), (3, 79, 1, 2D, 4D), (4, 78, 0, 5D, 10D)}
            Dim Cabeceras As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            Dim C = Cabeceras.NewDocumentos_CabeceraRow()
            Rellenar(C)
            For Each k In Cabeceras.Columns.Cast(Of DataColumn)().Where(Function(t) t.DataType Is GetType(Byte()))
                C(k) = Guid.NewGuid().ToByteArray()
            Next
            C.Serie = "R77" : C.Numero = d.Item1 : C.Tipo = 1 : C.Terminal = d.Item2 : C.Fecha = #4/10/2026# : C.Turno = 1
            C.Codigo_Cliente = 97701 : C.SubCliente = d.Item3 : C.Servicio_Domicilio = False
            Cabeceras.AddDocumentos_CabeceraRow(C)
            Assert.True(Ta.Update(Cabeceras, "*", "Documentos_Cabecera") = 1, Ta.ErrorDescripcion)
            LineaInformes(Ta, Sub(L)
                                  L.Serie = "R77" : L.Numero = d.Item1 : L.Terminal = d.Item2 : L.Fecha = #4/10/2026# : L.PLU = 977303 : L.Descripcion = "TE"
                                  L.Unidades = d.Item4 : L.Total_Real_Linea = d.Item5
                              End Sub)
        Next

        Using Listado = ReportFactory.CreateReport(ReportFactory.ReportKind.Kind175)
            For Each p In {("ClienteInicial", CObj(97701D)), ("ClienteFinal", 97701D), ("TermInicial", 77D), ("TermFinal", 79D), ("FechaInicial", #4/10/2026#), ("FechaFinal", #4/10/2026#), ("TipoInicial", 1D), ("TipoFinal", 1D)}
                Listado.AsignarParametro(p.Item1, p.Item2)
            Next
            Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
            Assert.True(Log = "", Log)

            ' One group a subcustomer (group:subcustomer:units:amount).
            Dim Filas = Listado.DatosListado(0).Datos.Select("Numerico2 = 977303", "Codigo")
            Assert.Equal({"1:0:5:10", "2:1:3:6", "3:2:1:2"}, Filas.Select(Function(f) $"{CDec(f("Codigo")):0}:{CDec(f("Numerico5")):0}:{CDec(f("Numerico3")):0}:{CDec(f("Numerico4")):0}").ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub LasVentasDePluEnDosPeriodosNumeranSusFilasYOmitenLasDeCeroUnidades()
        Dim Ta = Conectar()
        IvaYDepartamento(Ta)
        Ejecutar(Ta, "DELETE FROM Articulos_Coeficientes WHERE Codigo IN (977311, 977312)", "DELETE FROM Articulos WHERE Codigo IN (977311, 977312)",
                 "DELETE FROM Documentos_Menus WHERE Serie = 'R78'", "DELETE FROM Documentos_Suplementos WHERE Serie = 'R78'")
        Articulo(Ta, 977311, "MENU R7", 10D)
        Articulo(Ta, 977312, "POSTRE R7", 3D)
        ' Menus: 2 of 977311 in the first period and 3 in the second; 977312 sold and returned (nets 0).
        ' Supplements: 4 of 977312 in the first period.
        For Each m In {("Menus", 1, 977311, "2026-04-10", 2D), ("Menus", 2, 977311, "2026-04-20", 3D), ("Menus", 3, 977312, "2026-04-10", 1D), ("Menus", 4, 977312, "2026-04-10", -1D), ("Suplementos", 1, 977312, "2026-04-11", 4D)}
            Ejecutar(Ta, $"INSERT INTO Documentos_{m.Item1} (Serie, Numero, Linea_Documentos, Linea, Terminal, Fecha, PLU, Unidades) VALUES ('R78', {m.Item2}, 1, 1, 78, '{m.Item4} 00:00:00.000', {m.Item3}, {m.Item5.ToString(Globalization.CultureInfo.InvariantCulture)})")
        Next

        Using Listado = ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1014)
            For Each p In {("SerieInicial", CObj("R78")), ("SerieFinal", "R78"), ("FechaInicial", #4/10/2026#), ("FechaFinal", #4/15/2026#), ("FechaInicial2", #4/16/2026#), ("FechaFinal2", #4/30/2026#),
                           ("PluInicial", 977311D), ("PluFinal", 977312D), ("DeparInicial", 1D), ("DeparFinal", 1D), ("TerminalInicial", 78D), ("TerminalFinal", 78D)}
                Listado.AsignarParametro(p.Item1, p.Item2)
            Next
            Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
            Assert.True(Log = "", Log)

            ' Numbered rows (number:article:first period:second period), none for the menu that nets 0.
            Dim Filas = Listado.DatosListado(0).Datos.Select("", "Numerico1, Codigo")
            Assert.Equal({"1:977311:2:3", "2:977312:4:0"}, Filas.Select(Function(f) $"{CDec(f("Codigo")):0}:{CDec(f("Numerico1")):0}:{CDec(f("Numerico2")):0}:{CDec(f("Numerico3")):0}").ToArray())
        End Using
    End Sub

End Class
