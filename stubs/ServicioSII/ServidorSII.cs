// Stand-in for the tax agency's SII web service (SuministroLRFacturasEmitidas). It is not the
// agency's service: it answers the SOAP submissions the AEAT client sends, on 127.0.0.1 over HTTPS
// (its own certificate for 127.0.0.1, ServidorSII.pfx, which the client must trust; a client
// certificate must be presented, as the agency asks), with an answer computed from what was sent.
// Rules it applies to each invoice record: the issuer's NIF must be the holder's NIF of the header,
// and an invoice (issuer, series/number, date) already accepted by this server is refused as a
// duplicate. Other operations get a SOAP fault.
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Authentication;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Threading;
using System.Xml.Linq;
using System.Collections.Generic;

namespace ServicioSII
{
    public sealed class ServidorSII : IDisposable
    {
        const string Base = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/";
        static readonly XNamespace Env = "http://schemas.xmlsoap.org/soap/envelope/";
        static readonly XNamespace Sii = Base + "SuministroInformacion.xsd";
        static readonly XNamespace SiiLR = Base + "SuministroLR.xsd";
        static readonly XNamespace SiiR = Base + "RespuestaSuministro.xsd";

        readonly TcpListener listener = new TcpListener(IPAddress.Loopback, 0);
        readonly Thread hilo;
        /// <summary>
        /// Accepted invoice keys are kept only in this object's memory, so a new server accepts
        /// again an invoice an earlier one took, whereas the agency keeps every invoice it has
        /// accepted.
        /// </summary>
        readonly HashSet<string> aceptadas = new HashSet<string>();

        /// <summary>The server's certificate (for 127.0.0.1).</summary>
        public static X509Certificate2 Certificado { get; } = CargarCertificado();

        /// <summary>Address to give the client (the SII path on this machine).</summary>
        public string Url { get; }

        /// <summary>Bodies of the requests received, in order.</summary>
        public List<string> Recibidos { get; } = new List<string>();

        public ServidorSII()
        {
            listener.Start();
            Url = "https://127.0.0.1:" + ((IPEndPoint)listener.LocalEndpoint).Port + "/wlpl/SSII-FACT/ws/fe/SiiFactFEV1SOAP";
            hilo = new Thread(Atender) { IsBackground = true };
            hilo.Start();
        }

        static X509Certificate2 CargarCertificado()
        {
            using (var s = typeof(ServidorSII).Assembly.GetManifestResourceStream("ServicioSII.ServidorSII.pfx"))
            using (var m = new MemoryStream())
            {
                s.CopyTo(m);
                return new X509Certificate2(m.ToArray(), "", X509KeyStorageFlags.Exportable);
            }
        }

        void Atender()
        {
            while (true)
            {
                TcpClient cliente;
                try { cliente = listener.AcceptTcpClient(); } catch { return; }
                ThreadPool.QueueUserWorkItem(_ => Conversar(cliente));
            }
        }

        // One request a connection: TLS asking for the client's certificate, the HTTP request
        // (headers, a Content-Length body), the answer, then the connection closes.
        void Conversar(TcpClient cliente)
        {
            using (cliente)
            using (var ssl = new SslStream(cliente.GetStream(), false, (o, certificado, cadena, errores) => certificado != null))
            {
                try
                {
                    // Any client certificate that is presented is accepted, because the validation
                    // callback only checks that it is not null and ignores the chain and its
                    // errors, whereas the agency's service admits only certificates it recognises.
                    ssl.AuthenticateAsServer(Certificado, true, SslProtocols.Tls12, false);
                    var cabeceras = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
                    LeerLinea(ssl);
                    for (var linea = LeerLinea(ssl); linea != ""; linea = LeerLinea(ssl))
                        cabeceras[linea.Substring(0, linea.IndexOf(':'))] = linea.Substring(linea.IndexOf(':') + 1).Trim();
                    if (cabeceras.TryGetValue("Expect", out var espera) && espera == "100-continue")
                        Escribir(ssl, "HTTP/1.1 100 Continue\r\n\r\n");
                    var datos = new byte[int.Parse(cabeceras["Content-Length"])];
                    for (int leidos = 0, n; leidos < datos.Length; leidos += n)
                        if ((n = ssl.Read(datos, leidos, datos.Length - leidos)) == 0) throw new EndOfStreamException();
                    var (estado, respuesta) = Responder(Encoding.UTF8.GetString(datos));
                    var bytes = Encoding.UTF8.GetBytes(respuesta.ToString(SaveOptions.DisableFormatting));
                    Escribir(ssl, "HTTP/1.1 " + estado + (estado == 200 ? " OK" : " Internal Server Error") +
                        "\r\nContent-Type: text/xml; charset=utf-8\r\nContent-Length: " + bytes.Length + "\r\nConnection: close\r\n\r\n");
                    ssl.Write(bytes, 0, bytes.Length);
                    ssl.Flush();
                }
                catch (Exception) { }
            }
        }

        static string LeerLinea(Stream s)
        {
            var b = new List<byte>();
            for (int c = s.ReadByte(); c != '\n'; c = s.ReadByte())
            {
                if (c < 0) throw new EndOfStreamException();
                if (c != '\r') b.Add((byte)c);
            }
            return Encoding.ASCII.GetString(b.ToArray());
        }

        static void Escribir(Stream s, string texto)
        {
            var b = Encoding.ASCII.GetBytes(texto);
            s.Write(b, 0, b.Length);
        }

        (int, XDocument) Responder(string cuerpo)
        {
            lock (Recibidos) Recibidos.Add(cuerpo);
            try
            {
                var op = XDocument.Parse(cuerpo).Root.Element(Env + "Body").Elements().First();
                if (op.Name.LocalName == "SuministroLRFacturasEmitidas") return (200, Sobre(Suministro(op, cuerpo)));
                return (500, Fallo("Operación no atendida: " + op.Name.LocalName));
            }
            catch (Exception ex) { return (500, Fallo(ex.Message)); }
        }

        XElement Suministro(XElement op, string cuerpo)
        {
            var cabecera = op.Element(Sii + "Cabecera");
            string titular = (string)cabecera?.Element(Sii + "Titular")?.Element(Sii + "NIF");
            var lineas = new List<XElement>();
            int correctas = 0;
            foreach (var registro in op.Elements(SiiLR + "RegistroLRFacturasEmitidas"))
            {
                var id = registro.Element(SiiLR + "IDFactura");
                string nif = (string)id?.Element(Sii + "IDEmisorFactura")?.Element(Sii + "NIF");
                string clave = nif + "|" + (string)id?.Element(Sii + "NumSerieFacturaEmisor") + "|" + (string)id?.Element(Sii + "FechaExpedicionFacturaEmisor");
                var linea = new XElement(SiiR + "RespuestaLinea", new XElement(SiiR + "IDFactura", id?.Elements()));
                // Only these two checks are made and every other field of the record passes
                // unread, whereas the agency's service checks each record against its schemas and
                // many more rules, each with its own error code.
                if (nif != titular)
                    Error(linea, "1117", "El NIF del emisor de la factura no es el del titular");
                else if (!aceptadas.Add(clave))
                    Error(linea, "3000", "Registro de factura duplicado");
                else
                {
                    linea.Add(new XElement(SiiR + "EstadoRegistro", "Correcto"));
                    correctas++;
                }
                lineas.Add(linea);
            }
            string estado = correctas == lineas.Count ? "Correcto" : correctas == 0 ? "Incorrecto" : "ParcialmenteCorrecto";
            // The answer's wrapper takes the namespace the request's wrapper came in (Mono's WCF client
            // writes and reads it unqualified; the schema's is SuministroLR.xsd / RespuestaSuministro.xsd).
            XNamespace envoltorio = op.Name.Namespace == XNamespace.None ? XNamespace.None : SiiR;
            var r = new XElement(envoltorio + "RespuestaLRFacturasEmitidas",
                new XAttribute(XNamespace.Xmlns + "siiR", SiiR.NamespaceName),
                new XAttribute(XNamespace.Xmlns + "sii", Sii.NamespaceName));
            if (correctas > 0) r.Add(new XElement(SiiR + "CSV", Csv(cuerpo)));
            r.Add(new XElement(SiiR + "Cabecera", cabecera?.Elements()));
            r.Add(new XElement(SiiR + "EstadoEnvio", estado));
            r.Add(lineas);
            return r;
        }

        static void Error(XElement linea, string codigo, string texto)
        {
            linea.Add(new XElement(SiiR + "EstadoRegistro", "Incorrecto"),
                      new XElement(SiiR + "CodigoErrorRegistro", codigo),
                      new XElement(SiiR + "DescripcionErrorRegistro", texto));
        }

        static string Csv(string cuerpo)
        {
            using (var sha = SHA1.Create())
                return BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(cuerpo))).Replace("-", "").Substring(0, 16);
        }

        static XDocument Sobre(XElement contenido) =>
            new XDocument(new XElement(Env + "Envelope", new XAttribute(XNamespace.Xmlns + "env", Env.NamespaceName),
                new XElement(Env + "Body", contenido)));

        static XDocument Fallo(string texto) =>
            Sobre(new XElement(Env + "Fault", new XElement("faultcode", "env:Client"), new XElement("faultstring", texto)));

        public void Dispose()
        {
            listener.Stop();
            hilo.Join(2000);
        }
    }
}
