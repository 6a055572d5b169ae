// Stand-in for the tax agency's VERI*FACTU web service (SistemaFacturacion, SOAP 1.1), which can't be had here.
// It listens on 127.0.0.1 and answers what VellaLioTaxes's engine sends (VeriFactuTaxEngine_1_0_1 through
// sfPortTypeVerifactuClient): a RegFactuSistemaFacturacion is answered line by line from the records sent
// (each invoice's identity, Alta/Anulacion, Correcto; a record already received with the same identity is
// answered as a duplicate), the submission code (CSV) is a digest of the body received; a
// ConsultaFactuSistemaFacturacion is answered with the fingerprint (Huella) of the record received before.
// Written from the callers and the published schemas' element names; the engine reads its address from the
// setting VELLALIO_VERIFACTU_URL.
using System.Net;
using System.Security.Cryptography;
using System.Text;
using System.Xml.Linq;

namespace VeriFactuServiceStandIn
{
    public sealed class VeriFactuService : IDisposable
    {
        static readonly XNamespace Soap = "http://schemas.xmlsoap.org/soap/envelope/";
        const string Base = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/";
        static readonly XNamespace SF = Base + "SuministroInformacion.xsd";
        static readonly XNamespace RespSum = Base + "RespuestaSuministro.xsd";
        static readonly XNamespace RespConsLR = Base + "RespuestaConsultaLR.xsd";

        readonly HttpListener listener = new HttpListener();
        /// <summary>
        /// Records are held in memory only, so the service knows just the Altas received since this
        /// process started.
        /// </summary>
        readonly Dictionary<string, string> received = new Dictionary<string, string>(); // NIF|NumSerie|Fecha -> Huella
        readonly Thread worker;

        /// <summary>Address to give the engine (setting VELLALIO_VERIFACTU_URL).</summary>
        public string Url { get; }

        /// <summary>Bodies of the requests received, in order.</summary>
        public List<string> Requests { get; } = new List<string>();

        /// <summary>
        /// The service listens on plain HTTP on the loopback address and asks for no client
        /// certificate, whereas the agency's service is reached over HTTPS with a certificate.
        /// </summary>
        public VeriFactuService(int port)
        {
            Url = "http://127.0.0.1:" + port + "/wlpl/TIKE-CONT/ws/SistemaFacturacion/VerifactuSOAP";
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            worker = new Thread(Serve) { IsBackground = true };
            worker.Start();
        }

        void Serve()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); }
                catch (HttpListenerException) { return; }
                catch (ObjectDisposedException) { return; }
                try
                {
                    string body;
                    using (var r = new StreamReader(ctx.Request.InputStream, Encoding.UTF8)) body = r.ReadToEnd();
                    string answer;
                    lock (received)
                    {
                        Requests.Add(body);
                        answer = Answer(body);
                    }
                    var bytes = Encoding.UTF8.GetBytes(answer);
                    ctx.Response.StatusCode = 200;
                    ctx.Response.ContentType = "text/xml; charset=utf-8";
                    ctx.Response.ContentLength64 = bytes.Length;
                    ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
                }
                catch (Exception ex)
                {
                    // Any failure is answered with status 500 and the exception message as plain
                    // text, not as a SOAP fault.
                    ctx.Response.StatusCode = 500;
                    var bytes = Encoding.UTF8.GetBytes(ex.Message);
                    ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
                }
                finally { ctx.Response.Close(); }
            }
        }

        static XElement Child(XElement e, string localName) => e?.Elements().FirstOrDefault(x => x.Name.LocalName == localName);
        static string Text(XElement e, string localName) => Child(e, localName)?.Value ?? "";

        string Answer(string body)
        {
            var doc = XDocument.Parse(body);
            var content = doc.Root.Element(Soap + "Body").Elements().First();
            XElement result = content.Name.LocalName == "ConsultaFactuSistemaFacturacion" ? Consulta(content) : Registro(content, body);
            return new XDocument(new XElement(Soap + "Envelope", new XAttribute(XNamespace.Xmlns + "env", Soap),
                new XElement(Soap + "Body", result))).ToString(SaveOptions.DisableFormatting);
        }

        /// <summary>
        /// No field of a record is validated and no fingerprint chain or signature is checked. Each
        /// record is answered Correcto unless an Alta repeats an identity already received. An
        /// Anulacion is accepted whether or not its invoice was registered, and it leaves the
        /// stored record in place.
        /// </summary>
        XElement Registro(XElement content, string body)
        {
            var obligado = Child(Child(content, "Cabecera"), "ObligadoEmision");
            string csv = "SI" + Convert.ToHexString(SHA256.HashData(Encoding.UTF8.GetBytes(body))).Substring(0, 14);
            var lines = new List<XElement>();
            foreach (var registro in content.Elements().Where(e => e.Name.LocalName == "RegistroFactura"))
            {
                var record = registro.Elements().First();
                bool alta = record.Name.LocalName == "RegistroAlta";
                var id = Child(record, "IDFactura");
                string nif = alta ? Text(id, "IDEmisorFactura") : Text(id, "IDEmisorFacturaAnulada");
                string num = alta ? Text(id, "NumSerieFactura") : Text(id, "NumSerieFacturaAnulada");
                string fecha = alta ? Text(id, "FechaExpedicionFactura") : Text(id, "FechaExpedicionFacturaAnulada");
                string key = nif + "|" + num + "|" + fecha;
                bool duplicate = alta && received.ContainsKey(key);

                var line = new XElement(RespSum + "RespuestaLinea",
                    new XElement(RespSum + "IDFactura",
                        new XElement(SF + "IDEmisorFactura", nif),
                        new XElement(SF + "NumSerieFactura", num),
                        new XElement(SF + "FechaExpedicionFactura", fecha)),
                    new XElement(RespSum + "Operacion",
                        new XElement(SF + "TipoOperacion", alta ? "Alta" : "Anulacion")),
                    new XElement(RespSum + "EstadoRegistro", duplicate ? "Incorrecto" : "Correcto"));
                if (duplicate)
                {
                    line.Add(new XElement(RespSum + "CodigoErrorRegistro", "3000"),
                        new XElement(RespSum + "DescripcionErrorRegistro", "Registro de facturación duplicado."));
                }
                else if (alta)
                {
                    received[key] = Text(record, "Huella");
                }
                lines.Add(line);
            }
            string estado = lines.All(l => Child(l, "EstadoRegistro").Value == "Correcto") ? "Correcto"
                : lines.Any(l => Child(l, "EstadoRegistro").Value == "Correcto") ? "ParcialmenteCorrecto" : "Incorrecto";
            return new XElement(RespSum + "RespuestaRegFactuSistemaFacturacion",
                new XElement(RespSum + "CSV", csv),
                new XElement(RespSum + "DatosPresentacion",
                    new XElement(SF + "NIFPresentador", Text(obligado, "NIF")),
                    new XElement(SF + "TimestampPresentacion", DateTimeOffset.Now.ToString("yyyy-MM-ddTHH:mm:sszzz"))),
                new XElement(RespSum + "TiempoEsperaEnvio", "60"),
                new XElement(RespSum + "EstadoEnvio", estado),
                lines);
        }

        XElement Consulta(XElement content)
        {
            var cabecera = Child(content, "Cabecera");
            var filtro = Child(content, "FiltroConsulta");
            string key = Text(Child(cabecera, "ObligadoEmision"), "NIF") + "|" + Text(filtro, "NumSerieFactura") + "|"
                + Text(Child(filtro, "FechaExpedicionFactura"), "FechaExpedicionFactura");
            bool found = received.TryGetValue(key, out string huella);
            var result = new XElement(RespConsLR + "RespuestaConsultaFactuSistemaFacturacion",
                new XElement(RespConsLR + "ResultadoConsulta", found ? "ConDatos" : "SinDatos"));
            if (found)
            {
                result.Add(new XElement(RespConsLR + "RegistroRespuestaConsultaFactuSistemaFacturacion",
                    new XElement(RespConsLR + "DatosRegistroFacturacion",
                        new XElement(RespConsLR + "Huella", huella))));
            }
            return result;
        }

        public void Dispose()
        {
            listener.Stop();
            listener.Close();
            worker.Join(2000);
        }
    }

    static class Program
    {
        // dotnet VeriFactuService.dll [port]: serves until Enter or the process ends.
        static void Main(string[] args)
        {
            int port = args.Length > 0 ? int.Parse(args[0]) : 8731;
            using var service = new VeriFactuService(port);
            Console.WriteLine(service.Url);
            if (Console.IsInputRedirected) Thread.Sleep(Timeout.Infinite);
            Console.ReadLine();
        }
    }
}
