Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports Xunit

' BrabeRo, BelsaNor, nordedor and AlvaLio: the jobs they give their callers.
Public Class PiezasBasicasTests

    <Fact>
    Public Sub UnPedidoWebLinkSeSerializaYSeLeeIgual()
        ' The order comes from the shared test data; its id, item count and first item's name are
        ' checked again after a round trip through JSON.
        Dim Pedido = BrabeRo.DatosPruebas.CreateMultichannelOrder()
        Dim Texto = Newtonsoft.Json.JsonConvert.SerializeObject(Pedido)
        Dim Leido = Newtonsoft.Json.JsonConvert.DeserializeObject(Of BrabeRo.WebLink_Comandos_InOut.xwsInputCreateMultichannelOrder)(Texto)
        Assert.Equal("123456789", Leido.Order.MarketplaceOrderId)
        Assert.Equal(Pedido.Order.Items.Count, Leido.Order.Items.Count)
        Assert.Equal(Pedido.Order.Items(0).Name, Leido.Order.Items(0).Name)
        ' Serializing the object read back gives exactly the original text, so the round trip
        ' loses or changes no field.
        Assert.Equal(Newtonsoft.Json.JsonConvert.SerializeObject(Leido), Texto)
    End Sub

    <Fact>
    Public Sub LasVersionesSeNormalizanParaCompararseComoTexto()
        Assert.Equal("00.00", BelsaNor.InfoVersion.NormalizaCadenaVersion(""))
        ' A single part gets ".00" added, and an empty string becomes "00.00".
        Assert.Equal("10.00", BelsaNor.InfoVersion.NormalizaCadenaVersion("10"))
        ' The first two parts are padded to two digits and the third is kept as it is, so versions
        ' can be compared as strings.
        Assert.Equal("06.01.7601", BelsaNor.InfoVersion.NormalizaCadenaVersion("6.1.7601"))
        ' This is a string comparison: "06.02" beats "06.01.7601" because the fourth character,
        ' '2', is greater than '1'.
        Assert.True(BelsaNor.InfoVersion.NormalizaCadenaVersion("6.2") > BelsaNor.InfoVersion.NormalizaCadenaVersion("6.1.7601"))
        ' A machine without the framework keys in its registry lists none.
        Assert.NotNull(BelsaNor.InfoFramework.DameListaFrameworks())
        Dim Fallo As Boolean
        ' A missing key returns the default of 7 and sets Fallo to True through the ByRef
        ' argument.
        Assert.Equal(7, BelsaNor.TorraLiaro.LeerInteger("SOFTWARE\NoExiste\Nada", "Valor", 7, Fallo))
        Assert.True(Fallo)
    End Sub

    <Fact>
    Public Sub LaBalanzaContestaUnaPreguntaPorUdp()
        ' The scale answers on 6666 what the library asks, and its reply reaches the listener on 7777.
        Using Balanza As New UdpClient(New IPEndPoint(IPAddress.Loopback, 6666))
            Dim Funciones As New nordedor.GlobalFunctions
            Dim Escucha As New nordedor.Melrelia_Listener
            ' The listener is given the same GlobalFunctions instance that sends the question.
            Escucha.setGlobalFunc(Funciones)
            Try
                Dim Contesta = Threading.Tasks.Task.Run(
                    Sub()
                        Dim Desde As New IPEndPoint(IPAddress.Any, 0)
                        Dim Pregunta = Encoding.Unicode.GetString(Balanza.Receive(Desde))
                        ' The question is decoded as UTF-16 and answered with its first ";" field
                        ' plus ";5", so "33;" gets the reply "33;5".
                        Dim Respuesta = Encoding.Unicode.GetBytes(Pregunta.Split(";"c)(0) & ";5")
                        ' A scale takes a moment to answer; the library waits for its answer only once the question is out.
                        Threading.Thread.Sleep(1000)
                        Balanza.Send(Respuesta, Respuesta.Length, New IPEndPoint(IPAddress.Loopback, 7777))
                    End Sub)
                Assert.Equal("5", Funciones.Send_Message("33;", "33", 3000))
                ' This waits for the scale task, so an exception inside it is raised here instead
                ' of being lost.
                Assert.True(Contesta.Wait(30000))
                ' A question nobody answers times out with -1.
                Assert.Equal("-1", Funciones.Send_Message("34;", "34", 20))
            Finally
                ' Stopping the listener in Finally ends it even when an assertion fails.
                Escucha.ThStop()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnPrecioLlegaAlArticuloDeUnaSubrama()
        Dim Tarifa As New AlvaLio.VentaTarifa
        Dim Rama = Tarifa.AddVentaAgrupacion("Programas", 0, 1)
        Dim Programa As New AlvaLio.VentaItem With {.IdFacturacion = 10, .Descripcion = "Programa"}
        Dim Modulo As New AlvaLio.VentaItem With {.IdFacturacion = 20, .Descripcion = "Módulo"}
        ' Modulo sits inside Programa's own grouping, two levels below the branch, so the price
        ' has to reach a nested item.
        Programa.Agrupacion.Items.Add(Modulo)
        Rama.Items.Add(Programa)

        Tarifa.AsignaPrecio(20, 100D, 10D, 90D)

        Dim Hallado = Tarifa.LocalizaItemVenta(20)
        Assert.Equal("Módulo", Hallado.Descripcion)
        Assert.Equal(90D, Hallado.PrecioSinIvaConDto)
        ' Passing False makes the same lookup return Nothing for the nested item.
        Assert.Null(Tarifa.LocalizaItemVenta(20, False))
    End Sub

End Class
