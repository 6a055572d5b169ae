Imports CapaDatosProcesos
Imports CapaUtil
Imports Xunit

' CapaDatosProcesos: a refund taken back on the method the sale was paid with, and an
' appointment moved in a planning onto another's slot.
Partial Public Class CapaDatosProcesos2Tests

    Private Const TerminalPagos As Integer = 73

    <Fact>
    Public Sub UnaDevolucionMenorQueElCobroEnSuFormaDePagoSeRechaza()
        Dim Ta = Conectar()
        FormasDePago(Ta)
        Ejecutar(Ta, $"DELETE FROM Terminales WHERE Codigo = '{TerminalPagos}'",
                 $"INSERT INTO Terminales (Codigo, Descripcion, Forma_Pago1, Forma_Pago2) VALUES ('{TerminalPagos}', 'CAJA', '1', '2')")
        Dim Caja As PosTerminalConfig = Nothing
        Dim Log As String = ConAvisos(Sub() Caja = New PosTerminalConfig(TerminalPagos, Date.Today, TerminalPagos, True))
        Assert.True(Log = "", Log)

        ' A refund ticket of -25 for a sale of 25 paid in cash (method 1).
        Dim Cobro = New CapaDatos.DsDocumentos.Documentos_PagosDataTable().NewDocumentos_PagosRow()
        Cobro.Forma_Pago = 1
        Cobro.Importe_Pago = 25D
        Cobro.IdPago = ""
        Cobro.MetaInfo = ""
        Dim Devolucion As New PaymentDistributor(New PaymentRequest With {.Total = -25D, .Balance = 0D, .DocumentPayment = Cobro,
            ._ticket = Caja, ._session = New TerminalSeriesCatalog(TerminalPagos),
            .PaymentMethods = Caja.ObtenerFormasPagoTerminal(New ReportTotals.ReportTotalsDetail With {._isPrinted = True})})

        ' -20 in cash is not what was paid: refused, and nothing is given back.
        Dim Menor = Devolucion.CalculatePayments(1, -20D).Single()
        Assert.False(Menor.IsPaid)
        Assert.Equal(-20D, Menor.Discount)
        Assert.Equal(-25D, Devolucion.ImportePendiente())

        ' -25 gives the whole payment back.
        Dim Entera = Devolucion.CalculatePayments(1, -25D).Single()
        Assert.True(Entera.IsPaid, Entera.Code)
        Assert.Equal(-25D, Entera.Discount)
        Assert.Equal(0D, Devolucion.ImportePendiente())
    End Sub

    <Fact>
    Public Sub UnaCitaMovidaSobreOtraDeSuServicioSeRechaza()
        Dim Ta = Conectar()
        zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True
        Dim Fecha = #7/3/2026#
        ' Planning 73: five half hours (lines 1 to 5) for two employees, whose lines 10 and 20 are
        ' the grid's columns 1 and 2. Ana has 9:00 at column 1, Luis 10:00 at column 2.
        Ejecutar(Ta, "DELETE FROM Planning WHERE Codigo = 73", "DELETE FROM Planning_Horario WHERE Codigo = 73",
                 "DELETE FROM Planning_Servicios_Empleados WHERE Codigo = 73", "DELETE FROM Planning_Cita WHERE CodPlanning = 73",
                 "DELETE FROM Planning_Cita_Articulo WHERE CodPlanning = 73",
                 "INSERT INTO Planning (Codigo, Descripcion, HorariosVisibles, ServiciosVisibles) VALUES (73, 'PELUQUERIA', 5, 2)")
        Dim Bloqueos = Enumerable.Range(1, 20)
        For Each e In {(10, 1, "EVA"), (20, 2, "PEPE")}
            Ejecutar(Ta, $"INSERT INTO Planning_Servicios_Empleados (Codigo, Linea, Codigo_Servicio_Empleado, Descripcion, {String.Join(", ", Bloqueos.Select(Function(b) $"Bloqueo_{b}"))}) VALUES (73, {e.Item1}, {e.Item2}, '{e.Item3}', {String.Join(", ", Bloqueos.Select(Function(b) "''"))})")
        Next
        For Each h In {(1, "9:00"), (2, "9:30"), (3, "10:00"), (4, "10:30"), (5, "11:00"), (6, "11:30")}
            Ejecutar(Ta, $"INSERT INTO Planning_Horario (Codigo, Linea, Descripcion) VALUES (73, {h.Item1}, '{h.Item2}')")
        Next
        For Each c In {(1, 10, 2, "ANA"), (3, 20, 4, "LUIS")}
            Ejecutar(Ta, $"INSERT INTO Planning_Cita (CodPlanning, LinHorario, LinServicioEmpleado, Fecha, LinHorarioFin, LinServicioEmpleadoFin, NombreCliente, Descripcion) VALUES (73, {c.Item1}, {c.Item2}, '2026-07-03 00:00:00.000', {c.Item3}, {c.Item2}, '{c.Item4}', 'CORTE')")
        Next

        ' Ana's appointment dragged from column 1, row 1 onto Luis's: column 2, row 3.
        Dim Resultado As ModifyPlanningElementCommand = Nothing
        Dim Log As String = ConAvisos(Sub() Resultado = New PlanningBooker().CheckLockMessage(73, Fecha, New LantaZa.WebLink_ComandosEncriptados_InOut.ModifyPlanningElement_Weblink With {
            .Column = 1, .InitialRow = 1, .FinalRow = 1, .NewColumn = 2, .NewInitialRow = 3, .NewFinalRow = 3, .Text = "CORTE",
            .Articles = New List(Of LantaZa.WebLink_ComandosEncriptados_InOut.PlanningElement_ArticleOrderLine)})
                                                         )
        Assert.True(Log = "", Log)
        Assert.Equal(ModifyPlanningElementStep.ElementChanged, Resultado.GetStatus())
        Assert.Equal(2, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Planning_Cita WHERE CodPlanning = 73 AND LinHorario IN (1, 3)"))
    End Sub

End Class
