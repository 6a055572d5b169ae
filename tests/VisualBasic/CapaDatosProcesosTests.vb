Imports System.Net
Imports System.Net.Sockets
Imports CapaDatosProcesos
Imports CapaDatosProcesos.PasarelasPago.Impresion
Imports CapaUtil
Imports Xunit

' CapaDatosProcesos: the processes behind the till's screens.
Public Class CapaDatosProcesosTests

    Private Shared Function PuertoLibre() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim puerto = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return puerto
    End Function

    <Fact>
    Public Sub UnCobroConTarjetaPasaPorLaAppDeGlobalPaymentsYNoSeDevuelveMasDeLoCobrado()
        ' The card reader's payment app (its stand-in), at the address the gateway row gives.
        Using app As New GlobalPaymentsAppStandIn.GlobalPaymentsApp(PuertoLibre())
            Dim pasarela As New GlobalPaymentsGateway(app.Server, New LogEnListOfString, TipoImpresionUnReciboEnVenta.NoImprimir, TipoImpresionUnReciboEnVenta.NoImprimir) With {
                .Printer = New StatusDisplayForm()}
            Assert.True(pasarela.ProcessPayment(12.5D, "T1-57"), pasarela.GetStatusMessage())
            Dim venta = pasarela.CurrentResult
            Assert.Equal(12.5D, venta.Amount)
            Assert.Equal(PaymentGatewayManager.Operacion.Venta, venta.Operation)
            Assert.NotEmpty(venta.ProviderReference)

            ' More than the sale is declined; part of it goes back against its transaction number.
            Assert.False(pasarela.ProcessRefund(20D, venta, "T1-57"))
            Assert.True(pasarela.ProcessRefund(2.5D, venta, "T1-57"), pasarela.GetStatusMessage())
            Assert.Equal(PaymentGatewayManager.Operacion.Devolucion, pasarela.CurrentResult.Operation)
            Assert.Equal(2.5D, pasarela.CurrentResult.Amount)
        End Using
    End Sub

End Class
