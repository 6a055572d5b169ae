Imports CapaDatos
Imports TPVVending
Imports Xunit

' 024 TPVVending: the self-service vending screen's order.
Public Class TPVVendingTests

    ' The order keeps a table adapter on the active connection, which the program's start
    ' (RuntimeState.Iniciar, through zClsAplicacion.InicializarConexion) sets: here the SQL stand-in's.
    Public Sub New()
        Dim ds As New CapaUtil.DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New CapaUtil.zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(CapaUtil.zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
    End Sub

    Private Shared Function Articulo(ByVal Tabla As DsArticulosTPVVending.VistaVendingArticulosPerfilDataTable, ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal) As DsArticulosTPVVending.VistaVendingArticulosPerfilRow
        Dim Fila As DsArticulosTPVVending.VistaVendingArticulosPerfilRow = Tabla.NewVistaVendingArticulosPerfilRow()
        Fila.Cod_Articulo = Codigo
        Fila.Descripcion = Descripcion
        Fila("PVP1") = PVP1
        Fila("PVP2") = PVP2
        Tabla.Rows.Add(Fila)
        Return Fila
    End Function

    <Fact>
    Public Sub UnPedidoConUnPackYUnSuplementoSeTotalizaYSePagaConTarjetaEnLaPasarelaDelTerminal()
        Dim Pantalla As New DsComandas
        Dim Pedido As New PrepaidCardSaleProcessor(New VendingTerminal(1), Pantalla)
        Dim Mensaje As String = ""
        Pedido.InicializarVariables(CapaUtil.ModTiposTpv.TiposComanda.Venta, 0, 0, 1, Date.Today, 0, True, Mensaje)

        Dim Perfil As New DsArticulosTPVVending.VistaVendingArticulosPerfilDataTable
        ' Price type 2 of the mode: the articles' PVP2.
        Dim Pack As DsComandas.Comandas_LineasRow = Pedido.AddArticleLine(Articulo(Perfil, 500, "MENU", 9D, 8.5D), 2)
        Pack.Tipo_Desglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.Pack
        Pedido.AddArticleLine(Articulo(Perfil, 7, "AGUA", 1.5D, 1.2D), 2)

        ' The pack's supplement (a larger drink) counts in the pack's line.
        Dim Suplemento As DsComandas.Comandas_SuplementosRow = Pantalla.Comandas_Suplementos.NewComandas_SuplementosRow()
        Suplemento.Linea_Comandas = Pack.Linea
        Suplemento.Linea = 1
        Suplemento.Unidades = 1
        Suplemento.Precio = 0.75D
        Suplemento.Precio_Sin_Invita = 0.75D
        Suplemento.Puntos_Regalo = 0
        Pedido.Escribir_Tabla(Suplemento)
        Pedido.GrabarLinea()

        Assert.Equal(9.25D, Pack.Total_Linea)
        Assert.Equal(10.45D, Pedido.Cabecera.Total_Con_Propina)
        Assert.Equal(New List(Of CapaUtil.IModificadorLinea.enumBotonesOpciones) From {CapaUtil.IModificadorLinea.enumBotonesOpciones.UnidadesIncrementar, CapaUtil.IModificadorLinea.enumBotonesOpciones.UnidadesDecrementar, CapaUtil.IModificadorLinea.enumBotonesOpciones.Anular, CapaUtil.IModificadorLinea.enumBotonesOpciones.Edicion},
                     Pedido.ConfigurarVisibilidad(Pack))

        ' Paid by card through the terminal's gateway line (type 28: the card reader's payment app,
        ' its stand-in at the line's address); an order emptied to 0 is refused there.
        Using App As New GlobalPaymentsAppStandIn.GlobalPaymentsApp(PuertoLibre())
            Dim Ta As New CapaUtil.zTableAdapter
            Dim n As Integer
            Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Config_VisaPayLink_HTTP_Lineas WHERE Terminal = 24"))
            Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Config_VisaPaylink WHERE Terminal = 24"))
            Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Config_VisaPaylink (Terminal) VALUES (24)"))
            Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Config_VisaPayLink_HTTP_Lineas (Terminal, Linea, Tipo, Servidor, Descripcion, Activo, ReciboClienteTipoImp, ReciboEstablecimientoTipoImp) " &
                                               $"VALUES (24, 1, 28, '{App.Server}', 'DATAFONO', 1, 0, 0)"))
            Dim Pagos As New VendingPaymentEvents(24)
            Dim Pago As z.ActionResult = Pagos.Establecer_FormasPago2("T24-1", Pedido.Cabecera.Total_Con_Propina)
            Assert.Equal(z.ActionStatus.Ok, Pago.Status)
            Assert.NotEmpty(Pago.Result)

            ' Removing the pack takes its supplement with it; an empty order pays nothing.
            Pedido.BorrarLinea(Pack)
            Assert.Equal(1.2D, Pedido.Cabecera.Total_Con_Propina)
            Assert.Empty(Pantalla.Comandas_Suplementos.Select())
            Pedido.DecrementarUnidades(Pantalla.Comandas_Lineas.Select()(0))
            Assert.Equal(0D, Pedido.Cabecera.Total_Con_Propina)
            Assert.Equal(z.ActionStatus.Cancel, Pagos.Establecer_FormasPago2("T24-2", Pedido.Cabecera.Total_Con_Propina).Status)
        End Using
    End Sub

    Private Shared Function PuertoLibre() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim puerto As Integer = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return puerto
    End Function

End Class
