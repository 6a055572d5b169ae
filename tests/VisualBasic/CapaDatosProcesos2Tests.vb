Imports CapaDatosProcesos
Imports CapaUtil
Imports Xunit

' CapaDatosProcesos: the jobs its screens call on the database (the SQL Server stand-in that
' .ci/run starts): a sale totalled and collected in two tenders, the day's cash summed from its
' sales, a listing filled from the database, an articles file imported, and a mistaken line of
' one that the importer's own check refuses.
Public Class CapaDatosProcesos2Tests

    Private Const Terminal As Integer = 57

    ''' <summary>
    ''' The active connection the program's start sets (zClsAplicacion.InicializarConexion), here to the
    ''' back office's database on the stand-in (the start's own checks are not these jobs').
    ''' </summary>
    Private Shared Function Conectar() As zTableAdapter
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
        Return New zTableAdapter With {.MostrarMensajesError = False}
    End Function

    ''' <summary>
    ''' Runs a job with the data layer's message boxes closed (a SQL error waits for a click); what
    ''' comes back is the SQL error log the job left ("" none).
    ''' </summary>
    Private Shared Function ConAvisos(a As Action) As String
        Dim log = zClsAplicacion.Rutas.Logs & "\SQLAdapter.log"
        If IO.File.Exists(log) Then IO.File.Delete(log)
        Using t As New System.Windows.Forms.Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToList()
                                       If f.Modal Then f.Close()
                                   Next
                               End Sub
            t.Start()
            a()
            t.Stop()
        End Using
        Return If(IO.File.Exists(log), String.Join(vbLf, IO.File.ReadAllLines(log).Where(Function(l) l.Contains("Exception:") OrElse l.StartsWith("FROM") OrElse l.StartsWith("WHERE") OrElse l.StartsWith("ComandoSQL"))), "")
    End Function

    Private Shared Sub Ejecutar(Ta As zTableAdapter, ParamArray Sentencias() As String)
        Dim n As Integer
        For Each s In Sentencias
            Assert.True(Ta.EjecutarNonQuery(n, s), s & ": " & Ta.ErrorDescripcion)
        Next
    End Sub

    ''' <summary>Cash (1) and card (2), the terminal's two payment methods.</summary>
    Private Shared Sub FormasDePago(Ta As zTableAdapter)
        Const Resto = ", Sumar_Importe_Aviso_Caja, Pagos_No_Acumulables, Recibo_Bancario, EmitirVencimientos_SinRecibos, Activar_Divisa_Gibraltar, UnaLibra_x_Euros_Gibraltar, Tipo_Pasarela_Web"
        Const Ceros = ", 0, 0, 0, 0, 0, 0, 0"
        Ejecutar(Ta, "DELETE FROM FormasDePago WHERE Codigo IN (1, 2)",
                 "INSERT INTO FormasDePago (Codigo, Descripcion, Tipo_FP, FormaPago_Destino, Tipo_Pasarela, FP_SinCambio, NoAbrirCajon" & Resto & ") VALUES (1, 'EFECTIVO', 0, 0, 0, 0, 1" & Ceros & ")",
                 "INSERT INTO FormasDePago (Codigo, Descripcion, Tipo_FP, FormaPago_Destino, Tipo_Pasarela, FP_SinCambio, NoAbrirCajon" & Resto & ") VALUES (2, 'TARJETA', 0, 0, 0, 1, 1" & Ceros & ")")
    End Sub

    ''' <summary>A saved sale of the terminal's day with its payments (method, amount).</summary>
    Private Shared Function Venta(Numero As Decimal, Fecha As Date, Turno As Decimal, ParamArray Pagos() As Decimal) As DocumentoVenta
        Dim Doc As New DocumentoVenta(False, False, False, False, False, False, False, True)
        Doc.Nuevo("T1", Numero)
        Doc.Cabecera.Serie = "T1"
        Doc.Cabecera.Numero = Numero
        Doc.Cabecera.Terminal = Terminal
        Doc.Cabecera.Fecha = Fecha
        Doc.Cabecera.Turno = Turno
        Doc.Cabecera.Tipo = 1
        For i = 0 To Pagos.Length - 1 Step 2
            Dim Pago = CType(Doc.Lin(8).NewRow, CapaDatos.DsDocumentos.Documentos_PagosRow)
            Pago.Serie = "T1"
            Pago.Numero = Numero
            Pago.Linea = i \ 2 + 1
            Pago.Forma_Pago = Pagos(i)
            Pago.Importe_Pago = Pagos(i + 1)
            Pago.Pago_Aplazado = False
            Pago.Estado = 0
            Pago.Empleado = 7
            Doc.Lin(8).Rows.Add(Pago)
        Next
        Return Doc
    End Function

    <Fact>
    Public Sub LaCajaDelDiaSumaLosCobrosDeSusVentasPorFormaDePago()
        Dim Ta = Conectar()
        FormasDePago(Ta)
        Dim Fecha = #3/5/2026#
        Ejecutar(Ta, $"DELETE FROM Caja_Arqueo WHERE Terminal = {Terminal}", $"DELETE FROM Caja_Lineas WHERE Terminal = {Terminal}", $"DELETE FROM Caja_SubLineas WHERE Terminal = {Terminal}")

        ' Three sales of the day as the till saves them: cash, cash and card, and a cash refund.
        Dim LogSql As String = ConAvisos(Sub()
        CashClosing.RegistrarDocumento(Venta(1, Fecha.AddHours(13), 1, 1, 12.5D))
        CashClosing.RegistrarDocumento(Venta(2, Fecha.AddHours(14), 1, 1, 20D, 2, 30D))
        CashClosing.RegistrarDocumento(Venta(3, Fecha.AddHours(21), 2, 1, -4D))
                                                                 End Sub)
        Assert.True(LogSql = "", LogSql)

        ' The closing reads the day back and sums it by payment method.
        Dim Cierre As New CashClosing(True, True, False, True)
        Assert.True(Cierre.Leer(Terminal, Fecha))
        Dim Formas() As Decimal = Nothing, Nombres() As String = Nothing, Importes() As Decimal = Nothing
        Cierre.LeerVentasFormasPago(Formas, Nombres, Importes)
        Assert.Equal(28.5D, Importes(1))
        Assert.Equal("EFECTIVO", Nombres(1))
        Assert.Equal(30D, Importes(2))
        Assert.Equal("TARJETA", Nombres(2))

        ' What came in and what went out of the sales of shift 1, and of the whole day.
        Dim Entradas As Decimal = 0, Salidas As Decimal = 0
        Cierre.SumarRangoFormasPago(1, CashClosing.CashConcept.FormaPagoInicial, CashClosing.CashConcept.FormaPagoFinal, True, 1D, Entradas)
        Cierre.SumarRangoFormasPago(0, CashClosing.CashConcept.FormaPagoInicial, CashClosing.CashConcept.FormaPagoFinal, False, 2D, Salidas)
        Assert.Equal(62.5D, Entradas)
        Assert.Equal(4D, Salidas)
    End Sub

    ''' <summary>An order line of Unidades of an article at Precio (VAT 10% included).</summary>
    Private Shared Sub Linea(Pedido As Order2, Numero As Decimal, Articulo As Decimal, Unidades As Decimal, Precio As Decimal)
        Dim L = CType(Pedido.Lin(Order2.Tabla.Lineas).NewRow, CapaDatos.DsComandas.Comandas_LineasRow)
        L.Terminal = Terminal
        L.Linea = Numero
        Order2.InitializeLineRow(L)
        L.PLU = Articulo
        L.Unidades = Unidades
        L.Precio = Precio
        L.Codigo_IVA = 2
        L.IVA = 10
        Pedido.RegisterLine(L)
    End Sub

    <Fact>
    Public Sub UnaVentaSeTotalizaYSeCobraEnDosFormasDePago()
        Dim Ta = Conectar()
        FormasDePago(Ta)
        Ejecutar(Ta, $"DELETE FROM Terminales WHERE Codigo = '{Terminal}'",
                 $"INSERT INTO Terminales (Codigo, Descripcion, Forma_Pago1, Forma_Pago2) VALUES ('{Terminal}', 'CAJA', '1', '2')")

        ' The sale: two coffees and a sandwich, totalled with their VAT.
        Dim Pedido As New Order2(True, False, False, False, False, False, False, False, True)
        Pedido.NuevaComanda()
        Pedido.Cabecera.Terminal = Terminal
        Pedido.Cabecera.IVA_Incluido = True
        Linea(Pedido, 1, 101, 2, 1.5D)
        Linea(Pedido, 2, 102, 1, 4.7D)
        Assert.Equal(7.7D, Pedido.Cabecera.Total_Con_Propina)
        Assert.Equal(0.7D, Pedido.Cabecera.Importe_IVA1)
        Assert.Equal(3D, Pedido.Cabecera.Total_Bultos)

        ' The payment screen's request, as the till builds it for the order.
        Dim Caja As PosTerminalConfig = Nothing
        Dim Log As String = ConAvisos(Sub() Caja = New PosTerminalConfig(Terminal, Date.Today, Terminal, True))
        Assert.True(Log = "", Log)
        Assert.False(Caja.HasPendingSync, Caja.TerminalName)
        Dim Peticion As New PaymentRequest With {.Order = Pedido, .Total = Pedido.Cabecera.Total_Con_Propina, .Balance = Pedido.PaidAmount,
            ._ticket = Caja, ._session = New TerminalSeriesCatalog(Terminal),
            .PaymentMethods = Caja.ObtenerFormasPagoTerminal(New ReportTotals.ReportTotalsDetail With {._isPrinted = True})}
        Dim Cobro As New PaymentDistributor(Peticion)

        ' 5 on the card, then 10 handed over in cash for the 2.70 left: 7.30 change.
        Dim Tarjeta = Cobro.CalculatePayments(2, 5D)
        Assert.True(Tarjeta.Single().IsPaid, Tarjeta.Single().Code)
        Assert.Equal(2.7D, Cobro.ImportePendiente())
        Dim Efectivo = Cobro.CalculatePayments(1, 10D)
        Assert.True(Efectivo.Single().IsPaid, Efectivo.Single().Code)
        Assert.Equal(2.7D, Efectivo.Single().Discount)
        Assert.Equal(7.3D, Efectivo.Single().Change)
        Assert.Equal(0D, Cobro.ImportePendiente())

        ' Paid: the two payments go into the order, and it counts as paid.
        Assert.True(Cobro.ConfirmarPagos())
        Dim Pagos = Pedido.Lin(Order2.Tabla.Pagos).Select("", "Linea").Cast(Of CapaDatos.DsComandas.Comandas_PagosRow)().ToList()
        Assert.Equal({2D, 1D}, Pagos.Select(Function(p) p.Forma_Pago).ToArray())
        Assert.Equal({5D, 2.7D}, Pagos.Select(Function(p) p.Importe).ToArray())
        Assert.Equal(10D, Pagos(1).Entregado)
        Assert.Equal(7.7D, Pedido.PaidAmount)
    End Sub

    <Fact>
    Public Sub ElListadoDeFormasDePagoSumaLosCobrosDeCadaDia()
        Dim Ta = Conectar()
        FormasDePago(Ta)
        Ejecutar(Ta, "DELETE FROM Terminales WHERE Codigo IN ('57', '58')", "DELETE FROM Documentos_Pagos WHERE Serie = 'L1'", "DELETE FROM Documentos_Cabecera WHERE Serie = 'L1'")
        ' Three sales of terminal 57 over two days, and one of another terminal the listing leaves out.
        For Each v In {(1, 57, "2026-03-05 00:00:00.000"), (2, 57, "2026-03-05 00:00:00.000"), (3, 57, "2026-03-06 00:00:00.000"), (4, 58, "2026-03-05 00:00:00.000")}
            Ejecutar(Ta, $"INSERT INTO Documentos_Cabecera (Serie, Numero, Tipo, Terminal, Fecha, Turno) VALUES ('L1', {v.Item1}, 1, {v.Item2}, '{v.Item3}', 1)")
        Next
        For Each p In {(1, 1, 1, 10.5D, "2026-03-05 00:00:00.000"), (2, 1, 1, 4D, "2026-03-05 00:00:00.000"), (2, 2, 2, 20D, "2026-03-05 00:00:00.000"), (3, 1, 2, 7.25D, "2026-03-06 00:00:00.000"), (4, 1, 1, 99D, "2026-03-05 00:00:00.000")}
            Ejecutar(Ta, $"INSERT INTO Documentos_Pagos (Serie, Numero, Linea, Forma_Pago, Importe_Pago, Fecha_Pago, Pago_Aplazado, Estado) VALUES ('L1', {p.Item1}, {p.Item2}, {p.Item3}, {p.Item4.ToString(Globalization.CultureInfo.InvariantCulture)}, '{p.Item5}', 0, 0)")
        Next

        ' The listing as the listings screen makes it, for terminal 57 in March, every shift.
        Using Listado = ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1065)
            Listado.AsignarParametro("TerminalInicial", 57D)
            Listado.AsignarParametro("TerminalFinal", 57D)
            Listado.AsignarParametro("FechaInicial", #3/1/2026#)
            Listado.AsignarParametro("FechaFinal", #3/31/2026#)
            Listado.AsignarParametro("Turno", "T")
            Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
            Assert.True(Log = "", Log)

            ' One row a day; the methods are its columns (cash first, then card) with their names.
            Dim Filas = Listado.DatosListado(0).Datos.Select("", "Fecha")
            Assert.Equal(2, Filas.Length)
            Assert.Equal("EFECTIVO", Listado.Parametro("v1"))
            Assert.Equal("TARJETA", Listado.Parametro("v2"))
            Assert.Equal({#3/5/2026#, 14.5D, 20D}, {Filas(0)("Fecha"), Filas(0)("Numerico1"), Filas(0)("Numerico2")})
            Assert.Equal({#3/6/2026#, 0D, 7.25D}, {Filas(1)("Fecha"), Filas(1)("Numerico1"), Filas(1)("Numerico2")})
        End Using
    End Sub

    <Fact>
    Public Sub ElListadoDeLineasValoraElCosteDeCadaLineaPorSusUnidades()
        Dim Ta = Conectar()
        Ejecutar(Ta, "DELETE FROM Documentos_Lineas WHERE Serie = 'L3'")
        ' Two till lines of article 301 (unit costs 2 last price and 1.5 average): 3 units for 30 and 1 unit for 10.
        Dim Lineas As New CapaDatos.DsDocumentos.Documentos_LineasDataTable
        For Each v In {(1D, 3D, 30D), (2D, 1D, 10D)}
            Dim L = Lineas.NewDocumentos_LineasRow()
            L.Serie = "L3" : L.Numero = 1 : L.Linea = v.Item1 : L.Tipo = 1 : L.Terminal = 61 : L.Fecha = #3/5/2026#
            L.PLU = 301 : L.Descripcion = "CAFE" : L.Unidades = v.Item2 : L.Base = v.Item3 : L.UPC = 2 : L.PMC = 1.5D
            zDatos.ControlaNulosFila(L)
            ' Saved with every field the line's table requires (a GUID for the identifiers).
            Dim Cols = Lineas.Columns.Cast(Of DataColumn)().Where(Function(k) Not k.AllowDBNull OrElse Not L.IsNull(k)).ToList()
            Ta.EjecutarEscalarConParametros($"INSERT INTO Documentos_Lineas ({String.Join(", ", Cols.Select(Function(k) k.ColumnName))}) VALUES ({String.Join(", ", Cols.Select(Function(k) "@" & k.ColumnName))})",
                                            Cols.Select(Function(k) New SqlClient.SqlParameter("@" & k.ColumnName, If(L.IsNull(k), CObj(Guid.NewGuid().ToByteArray()), L(k)))).ToList())
        Next
        Assert.Equal(2, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Documentos_Lineas WHERE Serie = 'L3'"))

        Using Listado = ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1008)
            Listado.AsignarParametro("TerminalInicial", 61D)
            Listado.AsignarParametro("TerminalFinal", 61D)
            Listado.AsignarParametro("FechaInicial", #3/5/2026#)
            Listado.AsignarParametro("FechaFinal", #3/5/2026#)
            Listado.AsignarParametro("SerieInicial", "L3")
            Listado.AsignarParametro("SerieFinal", "L3")
            Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
            Assert.True(Log = "", Log)

            ' 4 units for 40: costs 8 and 6, margins 32 and 34.
            Dim Fila = Listado.DatosListado(0).Datos.Select("Numerico1 = 301").Single()
            Assert.Equal({4D, 40D, 8D, 6D, 32D, 34D}, {"Numerico2", "Numerico3", "Numerico4", "Numerico5", "Numerico6", "Numerico7"}.Select(Function(c) CDec(Fila(c))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ElListadoDeDepartamentosPorEmpleadoNoSumaLasVentasSinEmpleadoAlSiguiente()
        Dim Ta = Conectar()
        IvaYDepartamento(Ta)
        Ejecutar(Ta, "DELETE FROM Documentos_Lineas WHERE Serie = 'L4'")
        ' Two lines of department 1 on terminal 63: one with no employee (0) for 5, one of employee 7 for 3.
        Dim Lineas As New CapaDatos.DsDocumentos.Documentos_LineasDataTable
        For Each v In {(1D, 0D, 2D, 5D), (2D, 7D, 1D, 3D)}
            Dim L = Lineas.NewDocumentos_LineasRow()
            L.Serie = "L4" : L.Numero = 1 : L.Linea = v.Item1 : L.Tipo = 1 : L.Terminal = 63 : L.Fecha = #3/5/2026#
            L.PLU = 301 : L.Departamento = 1 : L.Empleado = v.Item2 : L.Unidades = v.Item3 : L.Total_Con_Rec_Dto = v.Item4
            zDatos.ControlaNulosFila(L)
            Dim Cols = Lineas.Columns.Cast(Of DataColumn)().Where(Function(k) Not k.AllowDBNull OrElse Not L.IsNull(k)).ToList()
            Ta.EjecutarEscalarConParametros($"INSERT INTO Documentos_Lineas ({String.Join(", ", Cols.Select(Function(k) k.ColumnName))}) VALUES ({String.Join(", ", Cols.Select(Function(k) "@" & k.ColumnName))})",
                                            Cols.Select(Function(k) New SqlClient.SqlParameter("@" & k.ColumnName, If(L.IsNull(k), CObj(Guid.NewGuid().ToByteArray()), L(k)))).ToList())
        Next
        Assert.Equal(2, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Documentos_Lineas WHERE Serie = 'L4'"))

        Using Listado = ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1027)
            For Each p In {("OpcionListar", CObj("T")), ("Turno", "T"), ("TerminalInicial", 63D), ("TerminalFinal", 63D), ("FechaInicial", #3/5/2026#), ("FechaFinal", #3/5/2026#), ("IvaIncluido", False), ("ConFiltro", False)}
                Listado.AsignarParametro(p.Item1, p.Item2)
            Next
            Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
            Assert.True(Log = "", Log)

            ' One row per employee of the department: 2 units for 5 with no employee, 1 unit for 3 of employee 7.
            Dim Filas = Listado.DatosListado(0).Datos.Select("Numerico4 = 1", "Numerico3")
            Assert.Equal({"0:2:5", "7:1:3"}, Filas.Select(Function(f) $"{CDec(f("Numerico3")):0}:{CDec(f("Numerico1")):0}:{CDec(f("Numerico2")):0}").ToArray())
        End Using
    End Sub

    ''' <summary>The import settings of the articles file (short layout, ";"), as its screen keeps them.</summary>
    Private Shared Function Importacion(Fichero As String, Rapport As String) As CapaDatos.DsImportaciones.DTImportRow
        Dim Ds As New CapaDatos.DsImportaciones
        Dim R = Ds.DTImport.NewDTImportRow()
        Rellenar(R)
        R.Codigo = 1
        R.FicheroArticulos = Fichero
        R.FicheroRapport = Rapport
        R.Rapport = True
        R.TipoArticulos = 1
        R.Separador = ";"
        R.ArtCrearIVAC = False
        R.ArtCrearIVAV = False
        R.ArtCrearProveedor = False
        R.ArtCrearFamilia = False
        R.ArtCrearSubfamilia = False
        R.ArtCrearDepartamento = False
        R.ArtCrearDescrAbrev = True
        R.ArtCrearDescrGraf = False
        R.ArtInventariable = True
        R.ArtArticuloTPV = True
        R.ArtPrecioModif = False
        R.ArtVendible = True
        Ds.DTImport.AddDTImportRow(R)
        Return R
    End Function

    ''' <summary>Every field of a new row at its empty value (0, "", False, the minimum date).</summary>
    Private Shared Sub Rellenar(R As DataRow)
        For Each c As DataColumn In R.Table.Columns
            If c.DataType Is GetType(String) Then
                R(c) = ""
            ElseIf c.DataType Is GetType(Boolean) Then
                R(c) = False
            ElseIf c.DataType Is GetType(Date) Then
                R(c) = zSQL.FechaMinima
            ElseIf c.DataType.IsValueType Then
                R(c) = Convert.ChangeType(0, c.DataType)
            End If
        Next
    End Sub

    ''' <summary>The tax rate (10%) and the department an articles file names.</summary>
    Private Shared Sub IvaYDepartamento(Ta As zTableAdapter)
        Ejecutar(Ta, "DELETE FROM Iva WHERE Codigo = 2", "INSERT INTO Iva (Codigo, Iva, Recargo) VALUES (2, 10, 0)",
                 "DELETE FROM Departamentos WHERE Codigo = 1", "INSERT INTO Departamentos (Codigo, Descripcion, Con_SubDepartamentos) VALUES (1, 'BEBIDAS', 0)")
    End Sub

    ''' <summary>An article already in the catalogue, with its base unit (coefficient 1).</summary>
    Private Shared Sub Articulo(Ta As zTableAdapter, Codigo As Decimal, Descripcion As String, Pvp As Decimal)
        Dim Tabla As New CapaDatos.DsArticulos.ArticulosDataTable
        Dim R = Tabla.NewArticulosRow()
        Rellenar(R)
        R.Codigo = Codigo
        R.Descripcion = Descripcion
        R.PVP1 = Pvp
        R.Codigo_IVA_Venta = 2
        R.Cod_IVA_Compra = 2
        R.Cod_Depto_Venta = 1
        Tabla.AddArticulosRow(R)
        Assert.True(Ta.Update(Tabla, "*", "Articulos") = 1, Ta.ErrorDescripcion)
        Ejecutar(Ta, $"INSERT INTO Articulos_Coeficientes (Codigo, Numero, Descripcion, Coeficiente, UPC, UDto) VALUES ({Codigo}, 1, 'UNIDAD', 1, 0, 0)")
    End Sub

    <Fact>
    Public Sub UnFicheroDeArticulosActualizaLosMarcadosParaSobrescribirYRespetaLosDemas()
        Dim Ta = Conectar()
        IvaYDepartamento(Ta)
        ' A new article's defaults read the installation's general parameters.
        BackOfficeTests.Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
        Ejecutar(Ta, "DELETE FROM Articulos_Coeficientes WHERE Codigo IN (90001, 90002, 90004)", "DELETE FROM Articulos WHERE Codigo IN (90001, 90002, 90004)")
        Articulo(Ta, 90001, "AGUA", 1D)
        Articulo(Ta, 90002, "ZUMO", 2D)
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "imp_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Carpeta)
        Dim Fichero = IO.Path.Combine(Carpeta, "articulos.txt")
        ' The water's line asks to overwrite it (S), the juice's does not (N); the tea is new.
        IO.File.WriteAllText(Fichero, "90001;AGUA MINERAL;0,40;1;1,50;10;S" & vbCrLf & "90002;ZUMO NARANJA;0,90;1;3,20;10;N" & vbCrLf & "90004;TE VERDE;0,30;1;1,80;10;N" & vbCrLf)

        Dim Log As String = ConAvisos(Sub() ArticleImporter2.ImportArticles(Importacion(Fichero, IO.Path.Combine(Carpeta, "rapport.txt")), False))
        Assert.True(Log = "", Log)
        ' Only the juice's line is reported (not to be overwritten).
        Dim Rapport = IO.File.ReadAllLines(IO.Path.Combine(Carpeta, "rapport.txt")).Where(Function(l) l.Trim() <> "").ToArray()
        Assert.True(Rapport.Length = 1, String.Join(" | ", Rapport))

        Dim Articulos As New DataTable
        Ta.Fill(Articulos, "Codigo, Descripcion, PVP1", "Articulos", "Codigo IN (90001, 90002, 90004)", "Codigo")
        Assert.Equal({"AGUA MINERAL", "ZUMO", "TE VERDE"}, Articulos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Descripcion")).Trim()).ToArray())
        Assert.Equal({1.5D, 2D, 1.8D}, Articulos.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("PVP1"))).ToArray())
        ' Its cost goes to the base unit too; the new tea gets its base unit (coefficient 1) with its cost.
        Assert.Equal(0.4D, CDec(Ta.EjecutarEscalar("SELECT UPC FROM Articulos_Coeficientes WHERE Codigo = 90001 AND Numero = 1")))
        Assert.Equal(1D, CDec(Ta.EjecutarEscalar("SELECT Coeficiente FROM Articulos_Coeficientes WHERE Codigo = 90004 AND Numero = 1")))
        Assert.Equal(0.3D, CDec(Ta.EjecutarEscalar("SELECT UPC FROM Articulos_Coeficientes WHERE Codigo = 90004 AND Numero = 1")))
        IO.Directory.Delete(Carpeta, True)
    End Sub

    <Fact>
    Public Sub UnaLineaConLetrasEnElCodigoSeRechazaYSeAnotaSinDarNadaDeAlta()
        Dim Ta = Conectar()
        IvaYDepartamento(Ta)
        Ejecutar(Ta, "DELETE FROM Articulos WHERE Codigo = 90003")
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "imp_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Carpeta)
        Dim Fichero = IO.Path.Combine(Carpeta, "articulos.txt")
        Dim Rapport = IO.Path.Combine(Carpeta, "rapport.txt")
        IO.File.WriteAllText(Fichero, "9O003;CAFE;1;1;1,20;10;N" & vbCrLf)

        Dim Log As String = ConAvisos(Sub() ArticleImporter2.ImportArticles(Importacion(Fichero, Rapport), False))
        Assert.True(Log = "", Log)

        Assert.Equal(0, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Articulos WHERE Descripcion = 'CAFE'"))
        ' The report of the import names the refusal: one line, for the one line of the file.
        Assert.Single(IO.File.ReadAllLines(Rapport).Where(Function(l) l.Trim() <> ""))
        IO.Directory.Delete(Carpeta, True)
    End Sub

    <Fact>
    Public Sub UnFicheroDeCallesConFinesDeLineaLFDaDeAltaTodasSusCalles()
        Dim Ta = Conectar()
        Ejecutar(Ta, "DELETE FROM Calles WHERE Codigo IN (901001, 901002)", "DELETE FROM Zonas WHERE Codigo = 901", "DELETE FROM Poblaciones WHERE Codigo = '08901'",
                 "INSERT INTO Zonas (Codigo, Descripcion, Tipo_Oferta, Tipo_Precio_Oferta, Dto_Oferta) VALUES (901, 'CENTRO', 1, 0, 0)",
                 "INSERT INTO Poblaciones (Codigo, Poblacion, Provincia) VALUES ('08901', 'VILA', '')")
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "imp_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Carpeta)
        Dim Fichero = IO.Path.Combine(Carpeta, "calles.txt")
        ' Two streets, each line ended by a bare line feed.
        IO.File.WriteAllText(Fichero, "901001;901;CALLE MAYOR;2;98;1;99;08901;VILA" & vbLf & "901002;901;CALLE NOVA;2;50;1;51;08901;VILA" & vbLf)
        Dim Ds As New CapaDatos.DsImportaciones
        Dim R = Ds.DTImport.NewDTImportRow()
        Rellenar(R)
        R.Codigo = 1
        R.FicheroCalles = Fichero
        R.FicheroRapport = IO.Path.Combine(Carpeta, "rapport.txt")
        R.Rapport = True
        R.Separador = ";"
        Ds.DTImport.AddDTImportRow(R)

        Dim Log As String = ConAvisos(Sub() ArticleImporter2.ImportStreets(R, False))
        Assert.True(Log = "", Log)
        Dim Calles As New DataTable
        Ta.Fill(Calles, "Codigo, Nombre_Calle, Poblacion", "Calles", "Codigo IN (901001, 901002)", "Codigo")
        Assert.Equal({"CALLE MAYOR|VILA", "CALLE NOVA|VILA"}, Calles.Rows.Cast(Of DataRow)().Select(Function(c) CStr(c("Nombre_Calle")).Trim() & "|" & CStr(c("Poblacion")).Trim()).ToArray())
        IO.Directory.Delete(Carpeta, True)
    End Sub

End Class
