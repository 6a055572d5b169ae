Imports System.IO
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports AEAT
Imports AEAT.SuministroFactEmitidas
Imports ServicioSII
Imports Xunit

''' <summary>
''' Runs the program's SII client against ServidorSII on the local machine, checking both the XML
''' text it sends and how it reads the server's replies.
''' </summary>
Public Class AEATTests

    ''' <summary>
    ''' Builds one issued-invoice record of type F2 under the general regime, with the tax year and
    ''' period taken from Fecha; Importe goes out with two decimals, so 121D becomes 121.00, and the
    ''' description passes through CadenaCodificada.
    ''' </summary>
    Private Shared Function Registro(NIF As String, Numero As String, Fecha As Date, Importe As Decimal) As LRfacturasEmitidasType
        Return New LRfacturasEmitidasType With {
            .PeriodoLiquidacion = New RegistroSiiPeriodoLiquidacion With {.Ejercicio = SII_Convertir.Ejercicio(Fecha), .Periodo = SII_Convertir.Periodo(Fecha)},
            .IDFactura = New IDFacturaExpedidaType With {
                .IDEmisorFactura = New IDFacturaExpedidaTypeIDEmisorFactura With {.NIF = NIF},
                .NumSerieFacturaEmisor = Numero,
                .FechaExpedicionFacturaEmisor = SII_Convertir.FechaToString(Fecha)},
            .FacturaExpedida = New FacturaExpedidaType With {
                .TipoFactura = ClaveTipoFacturaType.F2,
                .ClaveRegimenEspecialOTrascendencia = SII_Convertir.ModoRegimenSII(SII_Convertir.TipoRegimen.T01_RegimenGeneral),
                .ImporteTotal = SII_Convertir.NumeroToString(Importe, 2),
                .DescripcionOperacion = SII_Convertir.CadenaCodificada("Venta & servicio")}}
    End Function

    ''' <summary>The client the program makes, with the holder's certificate to present.</summary>
    Private Shared Function Cliente() As siiSOAPClient
        ' The program's own factory builds the client, with the same arguments the endpoint check
        ' below uses; the test certificate from the Datos folder beside the test binaries is then
        ' attached to it.
        Dim C = SII_Factory.ClienteSoapFacturasEmitidas(True, SII_Convertir.TipoCertificadoDigital.Normal)
        C.ClientCredentials.ClientCertificate.Certificate = New X509Certificate2(Path.Combine(AppContext.BaseDirectory, "Datos", "CertificadoPruebas.pfx"), "pruebas")
        Return C
    End Function

    <Fact>
    Public Sub SuministroFacturasEmitidas_SeEnviaAlServicioYSeLeeSuRespuesta()
        ' The settings URL and the certificate callback are process-wide, so the Finally block
        ' puts them back before Using disposes the server.
        Using Servidor As New ServidorSII()
            ' The factory reads the service address from this setting, as the endpoint assertion
            ' below confirms.
            AEAT.My.MySettings.Default.SII_UrlServicio = Servidor.Url
            ' The stand-in's own certificate for 127.0.0.1 is the one trusted.
            ServicePointManager.ServerCertificateValidationCallback = Function(o, Certificado, Cadena, Errores) ServidorSII.Certificado.Equals(New X509Certificate2(Certificado))
            Try
                Dim Direccion = SII_Factory.GetServiceEndpoint(True, SII_Convertir.TipoCertificadoDigital.Normal)
                Assert.Equal(New Uri(Servidor.Url), Direccion.Uri)

                Dim Envio As New SuministroLRFacturasEmitidas With {
                    .Cabecera = New CabeceraSii With {
                        .IDVersionSii = VersionSiiType.Item11,
                        .Titular = New PersonaFisicaJuridicaESType With {.NombreRazon = "COMERCIO DE PRUEBAS", .NIF = "B12345674"},
                        .TipoComunicacion = SII_Convertir.ModoComunicacion(SII_Convertir.TipoComunicacion.A0_Altas)},
                    .RegistroLRFacturasEmitidas = {
                        Registro("B12345674", "T-0001", New Date(2024, 3, 5), 121D),
                        Registro("A99999999", "T-0002", New Date(2024, 3, 5), 60.5D)}}

                ' Each send uses a new client, which is closed right after its reply is read.
                Dim Cliente1 = Cliente()
                Dim Respuesta As RespuestaLRFEmitidasType = Cliente1.SuministroLRFacturasEmitidas(Envio)
                Cliente1.Close()

                ' Recibidos holds the raw text the server got: ImporteTotal 121.00 from 121D, and
                ' the ampersand escaped twice, once into &amp; by CadenaCodificada and once more
                ' by XML serialization.
                Assert.Contains(">121.00</ImporteTotal>", Servidor.Recibidos(0))
                Assert.Contains("Venta &amp;amp; servicio", Servidor.Recibidos(0))
                ' The first record is accepted and the second refused, so the send as a whole is
                ' only partially correct.
                Assert.Equal(EstadoEnvioType.ParcialmenteCorrecto, Respuesta.EstadoEnvio)
                Assert.Equal("B12345674", Respuesta.Cabecera.Titular.NIF)
                Assert.Equal(16, Respuesta.CSV.Length)
                ' There is one response line per record, in the same order as the records were
                ' sent.
                Assert.Equal(2, Respuesta.RespuestaLinea.Length)
                Assert.Equal("T-0001", Respuesta.RespuestaLinea(0).IDFactura.NumSerieFacturaEmisor)
                Assert.Equal(SII_Convertir.TipoEstadoRegistro.Correcto, SII_Convertir.ModoEstadoRegistro(Respuesta.RespuestaLinea(0).EstadoRegistro))
                Assert.Equal(SII_Convertir.TipoEstadoRegistro.Incorrecto, SII_Convertir.ModoEstadoRegistro(Respuesta.RespuestaLinea(1).EstadoRegistro))
                ' The second record's issuer NIF differs from the holder's, and that line is
                ' expected to carry code 1117.
                Assert.Equal("1117", Respuesta.RespuestaLinea(1).CodigoErrorRegistro)

                ' The same invoice sent again is refused as a duplicate.
                Dim Cliente2 = Cliente()
                ' Only the first, already accepted record goes out again, under the same header.
                Envio.RegistroLRFacturasEmitidas = {Envio.RegistroLRFacturasEmitidas(0)}
                Dim Repetida = Cliente2.SuministroLRFacturasEmitidas(Envio)
                Cliente2.Close()
                ' This time the whole send is incorrect, and its single line carries code 3000.
                Assert.Equal(EstadoEnvioType.Incorrecto, Repetida.EstadoEnvio)
                Assert.Equal("3000", Repetida.RespuestaLinea(0).CodigoErrorRegistro)
            Finally
                ' Runs even when an assertion fails, so later tests get an empty URL and the
                ' default certificate check.
                AEAT.My.MySettings.Default.SII_UrlServicio = ""
                ServicePointManager.ServerCertificateValidationCallback = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnEstadoSinTextoQuedaNoProcesado()
        ' A record state of Nothing maps to NoProcesado and does not throw.
        Dim SinEstado As String = Nothing
        Assert.Equal(SII_Convertir.TipoEstadoRegistro.NoProcesado, SII_Convertir.ModoEstadoRegistro(SinEstado))
    End Sub

End Class
