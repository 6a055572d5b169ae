/*
 * Talks to one HTTP API for the app. A single shared ClienteApi instance is created by whichever
 * IniciarInstancia property is read first. It turns calls for startup data, menu, orders,
 * payments, waiter calls and TPV uploads into requests under api/1.0. Every request goes through
 * FactoryClienteHttp, which adds a Bearer header once Autenticar has stored a token. Bodies and
 * replies are bytes packed and unpacked by the one Paqueteria; only the TPV literals call reads
 * JSON. GetByteArrayAsync and GetStringAsync throw HttpRequestException on an error status, while
 * the POST methods return an error state, false or null instead.
 */
using BrabeRo.WebLink_Comandos_InOut;
using DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos;
using DominioCustomerAndFood.Almacenamiento.Estructuras;
using DominioCustomerAndFood.Almacenamiento.Transporte;
using DominioCustomerAndFood.Conexion.Consultas;
using DominioCustomerAndFood.Conexion.Respuestas;
using DominioCustomerAndFood.PasarelaDePago;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Threading.Tasks;

namespace DominioCustomerAndFood.Conexion
{
    public class ClienteApi
    {
        /// <summary>
        /// Interpolated into the paths of ObtenerComanda, GuardarComandaAsync, the GPS notice and
        /// the two transaction GETs; the other paths spell the segment out, so changing this moves
        /// only those five.
        /// </summary>
        public const string ApiVersion = "1.0";

        /// <summary>
        /// Packs every request body and unpacks every reply for this instance; it is not reassigned
        /// after the constructor.
        /// </summary>
        private Paqueteria _paqueteria;
        /// <summary>
        /// Null until one of the IniciarInstancia properties is read; after that, all of them
        /// return this same object, whatever address they would have used.
        /// </summary>
        public static ClienteApi Instancia => _Instancia;
        private static ClienteApi _Instancia;
        /// <summary>
        /// Text form of the base URI, set once in the constructor; the requests themselves use
        /// _UriBase.
        /// </summary>
        public readonly string BaseAddress;

        /// <summary>
        /// Creates the instance against a local development address only if none exists yet; if the
        /// Docker or Release property was read first, that instance comes back unchanged.
        /// </summary>
        public static ClienteApi IniciarInstanciaDebug
        {
            get
            {
                if (_Instancia == null)
                {
                    _Instancia = new ClienteApi(new Uri("https://localhost:44397/"), new Paqueteria());
                }
                return _Instancia;
            }
        }

        /// <summary>
        /// Same lazy rule as IniciarInstanciaDebug, with a private-network address.
        /// </summary>
        public static ClienteApi IniciarInstanciaDebugDocker
        {
            get
            {
                if (_Instancia == null)
                {
                    _Instancia = new ClienteApi(new Uri("https://10.0.0.116:8082/"), new Paqueteria());
                }
                return _Instancia;
            }
        }


        /// <summary>
        /// Same lazy rule, pointing at the release host.
        /// </summary>
        public static ClienteApi IniciarInstanciaRelease
        {
            get
            {
                if (_Instancia == null)
                {
                    _Instancia = new ClienteApi(new Uri("https://api.pedidos-mesa.example/"), new Paqueteria());
                }
                return _Instancia;
            }
        }


        /// <summary>
        /// Base address given to every HttpClient. Because request paths start with '/', they
        /// resolve from the host root, so any path segment on this URI would be dropped.
        /// </summary>
        private Uri _UriBase { get; }

        /// <summary>
        /// Private, so instances come only from the IniciarInstancia properties; the base URI and
        /// Paqueteria stay fixed for the object's lifetime.
        /// </summary>
        private ClienteApi(Uri uriBase, Paqueteria paqueteria)
        {
            _UriBase = uriBase;
            _paqueteria = paqueteria;
            BaseAddress = uriBase.ToString();
        }

        /// <summary>
        /// Read by FactoryClienteHttp on every call, so a token set by Autenticar applies only to
        /// requests started afterwards; null or empty sends no Authorization header.
        /// </summary>
        private string _JwtToken { get; set; }

        /// <summary>
        /// Stores the JWT without checking it; passing null or empty turns Bearer authentication
        /// off for later requests.
        /// </summary>
        public void Autenticar(string jwtToken)
        {
            _JwtToken = jwtToken;
        }

        /// <summary>
        /// Fetches startup configuration for a venue, with codigoLocal appended to the query as
        /// given. A non-success status surfaces as HttpRequestException from GetByteArrayAsync
        /// rather than as an error result.
        /// </summary>
        public async Task<EstructuraConfiguracionArranqueApp> DameDatosArranqueAppAsync(string codigoLocal)
        {
            var bytes = await FactoryClienteHttp().GetByteArrayAsync("/api/1.0/app/GetDatosArranqueApp/?codigoLocal=" + codigoLocal);
            return _paqueteria.Desempaquetar<EstructuraConfiguracionArranqueApp>(bytes);
        }

        /// <summary>
        /// Same GET-and-unpack pattern for the menu of one venue, room and language; the three
        /// codes go into the query in that order.
        /// </summary>
        public async Task<EstructuraConfiguracionCarta> DameDatosCartaAsync(string codigoLocal, string codigoSalon, string codigoIdioma)
        {
            var bytes = await FactoryClienteHttp().GetByteArrayAsync("/api/1.0/app/GetDatosCarta/?codigoLocal=" + codigoLocal + "&codigoSalon=" + codigoSalon + "&codigoIdioma=" + codigoIdioma);
            return _paqueteria.Desempaquetar<EstructuraConfiguracionCarta>(bytes);
        }

        /// <summary>
        /// Query values are formatted by interpolation: bools become True or False and enums their
        /// member name, so esComandaSoloCobro true sends esComandaSoloCobro=True. Errors throw
        /// instead of returning a state; callers read EstadoProceso from the unpacked reply.
        /// </summary>
        public async Task<RespuestaObtenerComanda> ObtenerComanda(int codigoIdioma, string codigoLocal, int codigoSalon, int codigoMesa, bool esComandaSoloCobro, EnumOrderEndType enumOrderEndType)
        {
            var bytes = await FactoryClienteHttp().GetByteArrayAsync($"/api/{ApiVersion}/app/GetComanda/?codigoIdioma={codigoIdioma}&codigoLocal={codigoLocal}&codigoSalon={codigoSalon}&codigoMesa={codigoMesa}&esComandaSoloCobro={esComandaSoloCobro}&enumOrderEndType={enumOrderEndType}");
            return _paqueteria.Desempaquetar<RespuestaObtenerComanda>(bytes);
        }

        /// <summary>
        /// Packs the order into the body and posts it, with venue, article profile and end type in
        /// the query. A non-success status gives a locally built reply with EstadoProceso
        /// ErrorConectandoConLaApi; otherwise the server's packed reply is returned. Network
        /// failures and timeouts still throw.
        /// </summary>
        public async Task<RespuestaGuardarComanda> GuardarComandaAsync(string codigoLocal, int codigoPerfilArticulos, EnumOrderEndType orderEndType, DatosComanda datosComanda)
        {
            var content = new ByteArrayContent(_paqueteria.Empaquetar(datosComanda));
            // Marks the body as raw bytes; the same header is set on every packed POST in this
            // class.
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");

            var response = await FactoryClienteHttp().PostAsync($"/api/{ApiVersion}/app/UpdateComanda/?codigoLocal={codigoLocal}&codigoPerfilArticulos={codigoPerfilArticulos}&orderEndType={orderEndType}", content);
            if (!response.IsSuccessStatusCode)
            {
                return new RespuestaGuardarComanda() { EstadoProceso = RespuestaGuardarComanda.EnumEstadoProceso.ErrorConectandoConLaApi };
            }
            var bytes = await response.Content.ReadAsByteArrayAsync();
            return _paqueteria.Desempaquetar<RespuestaGuardarComanda>(bytes);
        }

        /// <summary>
        /// Copies every argument into one InPagarComanda, packs it and posts it, with nothing in
        /// the query. On a non-success status, the local reply sets EstadoComanda to
        /// ErrorConectandoConLaApi.
        /// </summary>
        public async Task<RespuestaPagarComanda> PagarComandaAsync(EnumPaymentGatewayType pasarelaDePago, string codigoLocal, int codigoPerfilArticulos, EnumOrderEndType orderEndType, DatosComanda comanda, decimal importe, DatosTarjeta tarjeta, Uri uriRedireccion_OK, Uri uriRedireccion_KO, bool isTesting, long idFormaDePagoBDP, bool permitirPedirPagarPorSeparado)
        {
            InPagarComanda inPagarComanda = new InPagarComanda()
            {
                CodigoLocal = codigoLocal,
                CodigoPerfilArticulos = codigoPerfilArticulos,
                Importe = importe,
                OrderEndType = orderEndType,
                Comanda = comanda,
                Tarjeta = tarjeta,
                UrlRedireccion_OK = uriRedireccion_OK,
                UrlRedireccion_KO = uriRedireccion_KO,
                IsTesting = isTesting,
                IdFormaDePagoBDP = idFormaDePagoBDP,
                PermitirPedirPagarPorSeparado = permitirPedirPagarPorSeparado,
                PasarelaDePago = pasarelaDePago
            };

            var content = new ByteArrayContent(_paqueteria.Empaquetar(inPagarComanda));
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");

            var response = await FactoryClienteHttp().PostAsync("/api/1.0/app/PagarComanda", content);

            if (!response.IsSuccessStatusCode)
            {
                return new RespuestaPagarComanda() { EstadoComanda = RespuestaPagarComanda.EnumEstadoProceso.ErrorConectandoConLaApi };
            }

            var bytes = await response.Content.ReadAsByteArrayAsync();
            return _paqueteria.Desempaquetar<RespuestaPagarComanda>(bytes);
        }

        /// <summary>
        /// Same GET-and-unpack pattern for the venue's translation set.
        /// </summary>
        public async Task<EstructuraConfiguracionTraducciones> ObtenerTraducciones(string codigoLocal)
        {
            var bytes = await FactoryClienteHttp().GetByteArrayAsync("/api/1.0/app/GetTraducciones/?codigoLocal=" + codigoLocal);
            return _paqueteria.Desempaquetar<EstructuraConfiguracionTraducciones>(bytes);
        }

        /// <summary>
        /// Wraps venue, room, table and free-text message in InCallWaiter. A non-success status
        /// yields EstadoProceso ErrorConectandoConLaApi, which
        /// RespuestaLlamarAlCamarero.DameMensaProceso turns into the server-connection text.
        /// </summary>
        public async Task<RespuestaLlamarAlCamarero> LlamarAlCamareroAsync(string codigoLocal, int codigoSalon, int codigoMesa, string mensajeAdicional)
        {
            InCallWaiter inCallWaiter = new InCallWaiter() { CodigoLocal = codigoLocal, CodigoSalon = codigoSalon, CodigoMesa = codigoMesa, MensajeAdicional = mensajeAdicional };

            var content = new ByteArrayContent(_paqueteria.Empaquetar(inCallWaiter));
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");

            var response = await FactoryClienteHttp().PostAsync("/api/1.0/app/CallWaiter", content);

            if (!response.IsSuccessStatusCode)
            {
                return new RespuestaLlamarAlCamarero() { EstadoProceso = RespuestaLlamarAlCamarero.EnumEstadoProceso.ErrorConectandoConLaApi };
            }

            var bytes = await response.Content.ReadAsByteArrayAsync();
            return _paqueteria.Desempaquetar<RespuestaLlamarAlCamarero>(bytes);
        }

        /// <summary>
        /// The response is discarded. GetAsync throws only on a transport failure or timeout, not
        /// on an error status.
        /// </summary>
        public async Task AvisarTPV_ClienteConComandaFueraDelRangoGPS(string codigoLocal, int codigoSalon, int codigoMesa)
        {
            await FactoryClienteHttp().GetAsync($"/api/{ApiVersion}/app/NotifyTpvCustomerOutOfGpsRange/?codigoLocal={codigoLocal}&codigoSalon={codigoSalon}&codigoMesa={codigoMesa}");
        }

        /// <summary>
        /// Looks up a payment transaction by requestID for the given gateway; the gateway enum is
        /// sent by its member name.
        /// </summary>
        public async Task<RespuestaObtenerInformacionTransaccion> ObtererInformacionTransaccionAsync(string codigoLocal, string requestID, EnumPaymentGatewayType tipoPasarelaDePago)
        {
            var bytes = await FactoryClienteHttp().GetByteArrayAsync($"/api/{ApiVersion}/app/GetInformacionTransaccion/?codigoLocal={codigoLocal}&requestID={requestID}&tipoPasarelaDePago={tipoPasarelaDePago}");
            return _paqueteria.Desempaquetar<RespuestaObtenerInformacionTransaccion>(bytes);
        }

        /// <summary>
        /// Same query shape as ObtererInformacionTransaccionAsync, but with a different endpoint
        /// and reply type.
        /// </summary>
        public async Task<RespuestaValidarTransaccion> ValidarTransaccionAsync(string codigoLocal, string requestID, EnumPaymentGatewayType tipoPasarelaDePago)
        {
            var bytes = await FactoryClienteHttp().GetByteArrayAsync($"/api/{ApiVersion}/app/ValidateTransaccion/?codigoLocal={codigoLocal}&requestID={requestID}&tipoPasarelaDePago={tipoPasarelaDePago}");
            return _paqueteria.Desempaquetar<RespuestaValidarTransaccion>(bytes);
        }

        /// <summary>
        /// Sends the gateway data and signature in a packed body instead of the query. A
        /// non-success status maps to ErrorConectandoConLaApi in the same reply type the lookup GET
        /// returns.
        /// </summary>
        public async Task<RespuestaObtenerInformacionTransaccion> DecodificarInformacionTransaccionAsync(string codigoLocal, string transactionData, string transactionSignature, EnumPaymentGatewayType tipoPasarelaDePago)
        {
            InDecodePaymentTransactionInfo inPagarComanda = new InDecodePaymentTransactionInfo()
            {
                CodigoLocal = codigoLocal,
                PaymentGetway = tipoPasarelaDePago,
                TransactionData = transactionData,
                TransactionSignature = transactionSignature
            };

            var content = new ByteArrayContent(_paqueteria.Empaquetar(inPagarComanda));
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");

            var response = await FactoryClienteHttp().PostAsync("/api/1.0/app/DecodePaymentTransactionInfo", content);

            if (!response.IsSuccessStatusCode)
            {
                return new RespuestaObtenerInformacionTransaccion() { EstadoProceso = RespuestaObtenerInformacionTransaccion.EnumEstadoProceso.ErrorConectandoConLaApi };
            }

            var bytes = await response.Content.ReadAsByteArrayAsync();
            return _paqueteria.Desempaquetar<RespuestaObtenerInformacionTransaccion>(bytes);
        }

        #region TPV

        /// <summary>
        /// The only JSON reply in this class. Json.NET parses each key as a decimal, so a key that
        /// is not a number makes deserialization throw.
        /// </summary>
        public async Task<Dictionary<decimal, string>> TPV_DameLiteralesAplicacion()
        {
            var reponseString = await FactoryClienteHttp().GetStringAsync("/api/1.0/tpv/DameLiteralesAplicacion");

            return JsonConvert.DeserializeObject<Dictionary<decimal, string>>(reponseString);
        }

        /// <summary>
        /// Posts packed startup data with the TPV version in the query and reports only whether the
        /// status was a success; the reply body is ignored.
        /// </summary>
        public async Task<bool> TPV_GrabarDatosArranqueAsync(string versionTpv, EstructuraConfiguracionArranqueApp datosConfiguracionArranqueApp)
        {
            var content = new ByteArrayContent(_paqueteria.Empaquetar(datosConfiguracionArranqueApp));
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");
            var response = await FactoryClienteHttp().PostAsync("/api/1.0/tpv/UpdateDatosArranqueApp/?versionTpv=" + versionTpv, content);

            return response.IsSuccessStatusCode;
        }

        /// <summary>
        /// Same success-flag pattern for the venue connection settings.
        /// </summary>
        public async Task<bool> TPV_GrabarDatosConexionEstablecimientoAsync(string versionTpv, EstructuraConfiguracionConexionEstablecimiento datosConexion)
        {
            var content = new ByteArrayContent(_paqueteria.Empaquetar(datosConexion));
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");
            var response = await FactoryClienteHttp().PostAsync("/api/1.0/tpv/UpdateDatosConexionEstablecimiento/?versionTpv=" + versionTpv, content);

            return response.IsSuccessStatusCode;
        }

        /// <summary>
        /// Same success-flag pattern; the room and language codes join the version in the query.
        /// </summary>
        public async Task<bool> TPV_GrabarDatosCartaAsync(string versionTpv, string codigoSalon, string codigoIdioma, EstructuraConfiguracionCarta datosConfiguracionCarta)
        {
            var content = new ByteArrayContent(_paqueteria.Empaquetar(datosConfiguracionCarta));
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");
            var response = await FactoryClienteHttp().PostAsync($"/api/1.0/tpv/UpdateDatosCarta/?versionTpv={versionTpv}&codigoSalon={codigoSalon}&codigoIdioma={codigoIdioma}", content);

            return response.IsSuccessStatusCode;
        }

        public async Task<bool> TPV_GrabarTraduccionesAsync(string versionTpv, EstructuraConfiguracionTraducciones datosConfiguracionTraducciones)
        {
            var content = new ByteArrayContent(_paqueteria.Empaquetar(datosConfiguracionTraducciones));
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");
            var response = await FactoryClienteHttp().PostAsync("/api/1.0/tpv/UpdateTraducciones/?versionTpv=" + versionTpv, content);

            return response.IsSuccessStatusCode;
        }

        /// <summary>
        /// Uploads images with a longer timeout. It returns null, not an error reply, on a
        /// non-success status, so callers must check before reading the result.
        /// </summary>
        public async Task<RespuestaSubirImagenes> TPV_GuardarImagenesAsync(InSubirImagenes inSubirImagenes)
        {
            var content = new ByteArrayContent(_paqueteria.Empaquetar(inSubirImagenes));
            content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/octet-stream");
            var client = FactoryClienteHttp();
            // Must be set before this client sends its first request, since HttpClient rejects
            // timeout changes after that. It replaces the 20-second default only for this upload.
            client.Timeout = TimeSpan.FromMinutes(5);
            var response = await client.PostAsync("/api/1.0/tpv/SubirImagenes", content);
            if (response.IsSuccessStatusCode)
            {
                var bytes = await response.Content.ReadAsByteArrayAsync();
                return _paqueteria.Desempaquetar<RespuestaSubirImagenes>(bytes);
            }
            else
            {
                return null;
            }
        }

        /// <summary>
        /// Issues a GET to the delete endpoint and returns the success flag; transport failures
        /// throw.
        /// </summary>
        public async Task<bool> TPV_BorrarTodo()
        {
            var response = await FactoryClienteHttp().GetAsync($"/api/1.0/tpv/BorrarTodo");
            return response.IsSuccessStatusCode;
        }

        #endregion TPV

        /// <summary>
        /// One handler shared by every HttpClient this instance creates, so connections are pooled
        /// across calls.
        /// </summary>
        private readonly HttpClientHandler _manejadorHttp = new HttpClientHandler();

        /// <summary>
        /// Builds a new client per call on the shared handler; disposeHandler false means disposing
        /// a client would leave the handler usable for later ones. Each client starts with the base
        /// URI and a 20-second timeout, and gets a Bearer header only when a token is present.
        /// </summary>
        private HttpClient FactoryClienteHttp()
        {
            var clienteHttp = new HttpClient(_manejadorHttp, false)
            {
                BaseAddress = _UriBase,
                Timeout = TimeSpan.FromSeconds(20)
            };

            if (!String.IsNullOrEmpty(_JwtToken))
            {
                clienteHttp.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", _JwtToken);
            }

            return clienteHttp;
        }
    }
}
