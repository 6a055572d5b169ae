// Stand-in for the tax agency's SII web service (SuministroLRFacturasEmitidas). It is not the
// agency's service: it answers the SOAP submissions the AEAT client sends, on 127.0.0.1 over plain
// HTTP, with an answer computed from what was sent. Rules it applies to each invoice record: the
// issuer's NIF must be the holder's NIF of the header, and an invoice (issuer, series/number, date)
// already accepted by this server is refused as a duplicate. Other operations get a SOAP fault.
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Security.Cryptography;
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

        readonly HttpListener listener = new HttpListener();
        readonly Thread hilo;
        readonly HashSet<string> aceptadas = new HashSet<string>();

        /// <summary>Address to give the client (the SII path on this machine).</summary>
        public string Url { get; }

        /// <summary>Bodies of the requests received, in order.</summary>
        public List<string> Recibidos { get; } = new List<string>();

        public ServidorSII()
        {
            var libre = new TcpListener(IPAddress.Loopback, 0);
            libre.Start();
            int puerto = ((IPEndPoint)libre.LocalEndpoint).Port;
            libre.Stop();
            Url = "http://127.0.0.1:" + puerto + "/wlpl/SSII-FACT/ws/fe/SiiFactFEV1SOAP";
            listener.Prefixes.Add("http://127.0.0.1:" + puerto + "/");
            listener.Start();
            hilo = new Thread(Atender) { IsBackground = true };
            hilo.Start();
        }

        void Atender()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); } catch { return; }
                string cuerpo;
                using (var r = new StreamReader(ctx.Request.InputStream, Encoding.UTF8)) cuerpo = r.ReadToEnd();
                lock (Recibidos) Recibidos.Add(cuerpo);
                int estado = 200;
                XDocument respuesta;
                try
                {
                    var op = XDocument.Parse(cuerpo).Root.Element(Env + "Body").Elements().First();
                    if (op.Name.LocalName == "SuministroLRFacturasEmitidas") respuesta = Sobre(Suministro(op, cuerpo));
                    else { estado = 500; respuesta = Fallo("Operación no atendida: " + op.Name.LocalName); }
                }
                catch (Exception ex) { estado = 500; respuesta = Fallo(ex.Message); }
                var bytes = Encoding.UTF8.GetBytes(respuesta.ToString(SaveOptions.DisableFormatting));
                ctx.Response.StatusCode = estado;
                ctx.Response.ContentType = "text/xml; charset=utf-8";
                ctx.Response.ContentLength64 = bytes.Length;
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
                ctx.Response.Close();
            }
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
            listener.Close();
            hilo.Join(2000);
        }
    }
}
