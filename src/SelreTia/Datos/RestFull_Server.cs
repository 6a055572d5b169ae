// The delivery monitor's data layer; written from its
// callers in SelreTia (EstadosVisualesVM) and from the routes of CapaUtil.ClienteRESTMonitorDeEntrega:
// JSON posted to http://host:9019/MonitorEstados/1.0/{Get|Set|Del|Reset|GetAll}, each request with
// the bearer token that client signs.
using System;
using System.Collections.Generic;
using System.IO;
using System.IdentityModel.Tokens.Jwt;
using System.Net;
using System.Security.Claims;
using System.Text;
using System.Threading;
using LantaZa.EstadoEntrega_Comandos_InOut;
using LantaZa.WebLink_ComandosEncriptados_InOut;
using Microsoft.IdentityModel.Tokens;
using Newtonsoft.Json;
using VisorEntregaDatos;

namespace CapaDatosRestEntrega
{
    /// <summary>Takes the order states the terminals post and keeps them in DataProvider.</summary>
    public class RestFull_Server
    {
        // CapaUtil.ClienteRESTMonitorDeEntrega.MONITOR_ENTREGA_DEFAULT_PORT
        public const int PUERTO_DEFECTO = 9019;
        /// <summary>
        /// The listener is registered under this route segment, and each request path ends in the
        /// command name that follows it.
        /// </summary>
        const string RUTA = "MonitorEstados/1.0/";

        readonly string descripcion;
        readonly ILog mLog;
        /// <summary>
        /// Each request's bearer token is checked by this validator before any command runs.
        /// </summary>
        readonly IIdentityProvider identidades = new ValidadorTokenMonitor();
        /// <summary>
        /// Configuracion creates listener and Iniciar creates hilo; Parar stops the first and waits
        /// for the second.
        /// </summary>
        HttpListener listener;
        Thread hilo;

        public RestFull_Server(string descripcion, ILog log)
        {
            this.descripcion = descripcion;
            mLog = log;
        }

        public void Configuracion()
        {
            listener = new HttpListener();
            listener.Prefixes.Add($"http://*:{PUERTO_DEFECTO}/{RUTA}");
        }

        /// <summary>Starts listening; gives "" when it listens, else what went wrong.</summary>
        public string Iniciar()
        {
            // A second call while already listening returns at once without starting another
            // accept thread.
            if (listener.IsListening) return "";
            try
            {
                listener.Start();
            }
            catch (Exception ex)
            {
                // A start failure, such as the port already being in use, is returned as text
                // rather than thrown, and no thread is started.
                return $"{descripcion}: no se pudo iniciar en el puerto {PUERTO_DEFECTO}: {ex.Message}";
            }
            // The thread is marked as background so it does not keep the process alive at exit.
            hilo = new Thread(Escuchar) { IsBackground = true, Name = descripcion };
            hilo.Start();
            return "";
        }

        public string Parar()
        {
            // Stopping the listener makes the blocked GetContext in Escuchar throw, which ends
            // that loop; Join then waits at most five seconds for the thread.
            if (!listener.IsListening) return $"{descripcion}: parado";
            listener.Stop();
            hilo?.Join(5000);
            return $"{descripcion}: parado";
        }

        void Escuchar()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                // These three exceptions are what GetContext throws once the listener is stopped
                // or closed, so any of them ends the loop quietly.
                try { ctx = listener.GetContext(); }
                catch (HttpListenerException) { return; }
                catch (ObjectDisposedException) { return; }
                catch (InvalidOperationException) { return; }
                // Each request is handled on the thread pool so a slow one does not hold up
                // accepting the next; handlers may run at the same time, and DataProvider's lock
                // serialises their access to the states.
                ThreadPool.QueueUserWorkItem(_ => Responder(ctx));
            }
        }

        void Responder(HttpListenerContext ctx)
        {
            try
            {
                // The client sends "Bearer <token>"; without a valid one nothing is done.
                var autorizacion = ctx.Request.Headers["Authorization"] ?? "";
                // A missing header, a different scheme or a token the validator rejects all give
                // 401 before the body is read.
                if (!autorizacion.StartsWith("Bearer ") || identidades.GetUserIdentity(autorizacion.Substring("Bearer ".Length)) == null)
                {
                    ctx.Response.StatusCode = 401;
                    ctx.Response.Close();
                    return;
                }
                string cuerpo;
                using (var lector = new StreamReader(ctx.Request.InputStream, Encoding.UTF8))
                    cuerpo = lector.ReadToEnd();
                // The last path segment becomes the command: "/MonitorEstados/1.0/Set/" trims to
                // "/MonitorEstados/1.0/Set", which yields "Set".
                var comando = ctx.Request.Url.AbsolutePath.TrimEnd('/');
                comando = comando.Substring(comando.LastIndexOf('/') + 1);
                object respuesta = Ejecutar(comando, cuerpo);
                // Null from Ejecutar means an unknown command, except for Get, where it means no
                // order matched; that case still answers 200 with the JSON body null.
                if (respuesta == null && comando != "Get")
                {
                    ctx.Response.StatusCode = 404;
                }
                else
                {
                    var bytes = Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(respuesta));
                    ctx.Response.ContentType = "application/json";
                    ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
                }
            }
            catch (Exception ex)
            {
                // Malformed JSON or any other failure is logged and answered with 400.
                mLog?.AnyadirMensaje($"{descripcion}: {ex.Message}");
                ctx.Response.StatusCode = 400;
            }
            // Close can throw once the listener has stopped or the response is already closed;
            // both cases are ignored so the pool thread ends normally.
            try { ctx.Response.Close(); } catch (HttpListenerException) { } catch (ObjectDisposedException) { }
        }

        /// <summary>
        /// Every call goes to the single DataProvider instance. Set, Del and Reset answer with a
        /// new xwsOutputStandard, while Get and GetAll answer with the states themselves.
        /// </summary>
        object Ejecutar(string comando, string cuerpo)
        {
            var datos = DataProvider.Instancia();
            switch (comando)
            {
                case "Get":
                    return datos.GetEstado(JsonConvert.DeserializeObject<wsInOutEstadoVisualEntrega>(cuerpo));
                case "GetAll":
                    return datos.GetAllEstados();
                case "Set":
                    datos.SetEstado(JsonConvert.DeserializeObject<wsInOutEstadoVisualEntrega>(cuerpo));
                    return new xwsOutputStandard();
                case "Del":
                    datos.DeleteEstado(JsonConvert.DeserializeObject<wsInOutEstadoVisualEntrega>(cuerpo));
                    return new xwsOutputStandard();
                case "Reset":
                    // Reset replaces every held state with the posted list.
                    datos.ResetEstados(JsonConvert.DeserializeObject<List<wsInOutEstadoVisualEntrega>>(cuerpo));
                    return new xwsOutputStandard();
                // Any other segment, including a differently cased name such as "set", gives null
                // and therefore 404.
                default:
                    return null;
            }
        }
    }

    /// <summary>
    /// Checks the token CapaUtil.ClienteRESTMonitorDeEntrega signs: HS256 with the key both sides
    /// hold, issued by "avisos_cocina" for "monitorcocina", and still in date.
    /// </summary>
    class ValidadorTokenMonitor : IIdentityProvider
    {
        /// <summary>
        /// A token passes only when its signature, issuer and audience match these parameters; the
        /// other checks are left at the library's defaults.
        /// </summary>
        static readonly TokenValidationParameters parametros = new TokenValidationParameters
        {
            IssuerSigningKey = new SymmetricSecurityKey(Encoding.UTF8.GetBytes("CLAVE_SECRETA_JWT_MONITOR_ENTREGA_AQUI")),
            ValidIssuer = "avisos_cocina",
            ValidAudience = "monitorcocina",
        };

        public ClaimsPrincipal GetUserIdentity(string jwt)
        {
            try
            {
                // ValidateToken throws on any failed check, so a null return means the token was
                // rejected.
                return new JwtSecurityTokenHandler().ValidateToken(jwt, parametros, out _);
            }
            catch (Exception)
            {
                return null;
            }
        }
    }
}
