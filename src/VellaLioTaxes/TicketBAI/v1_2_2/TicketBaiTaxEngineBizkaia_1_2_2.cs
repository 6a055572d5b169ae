/*
 * Sends TicketBAI invoice records to the Bizkaia LROE web service and writes the server's verdict
 * back onto each record. Configurar must run first: it reads the installed fiscal configuration,
 * picks the test or production URL and builds an HTTP handler carrying the seller's client
 * certificate, and Enviar refuses to send until both exist. RegistroAlta and AplicaCorreccion
 * build the record contents (XML zip, QR, identifiers) through TicketBaiRegistroAlta_1_2_2 and
 * attach an extension through the serialization service. Enviar wraps each record's unzipped
 * TicketBAI XML in a model 140 or model 240 request, zips it and posts it with a JSON header.
 * CheckResultado then reads the response headers and XML body to set the record's cloud fields and
 * the send state.
 */
using VellaLio.Documents.TicketBAI;
using VellaLio.Documents.TicketBAI.v1_2_2;
using VellaLio.Infrastructure;
using VellaLio.Taxes.LROE_Bizkaia;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.TaxSystem;
using VellaLio.Taxes.WebService;
using VellaLio.Taxes.X509Certificate;
using VellaLio.Taxes.TicketBAI.LROE_Bizkaia;
using System.Security.Authentication;
using System.Text;

namespace VellaLio.Taxes.TicketBAI.v1_2_2;

/// <summary>
/// Motor para generar XML TicketBAI - DIPUTACION FORAL DE BIZKAIA, WEB SERVICE [Territorio historico de BIZKAIA]
/// </summary>
public class TicketBaiTaxEngineBizkaia_1_2_2 : TaxEngine
{
	/// <summary>
	/// Stays null until Configurar succeeds; Enviar checks it before sending anything.
	/// </summary>
	private Uri? _TicketBaiUrl;
	/// <summary>
	/// Built once per Configurar call and shared by every HttpClient that Enviar creates, which is
	/// why those clients are created with disposeHandler set to false.
	/// </summary>
	private HttpClientHandler? _httpClientHandler;
	/// <summary>
	/// Used both to attach the extension when records are created and to read it back
	/// (tr.ExtensionGet) when the model 140 body is built.
	/// </summary>
	private ICmdSerialization _Serialization;
	
	/// <summary>
	/// Expression-bodied, so each access builds a new Message; GeneraCuerpo returns it when the
	/// seller type maps to no model.
	/// </summary>
	public static Message ErrorModeloNoDefinido => Message.NewInternalError(Resources.Error_TaxEngineBizkaia_ModeloNoDefinido_Template);
    /// <summary>
    /// User-level error returned by GeneraCuerpo140 when the seller has no default epigraph, which
    /// makes Enviar abort the whole batch.
    /// </summary>
    public static Message ErrorEpigrafeNoDefinido => Message.NewUserError("ERROR-ABORTA-ENVIO", Resources.Error_TaxEngineBizkaia_EpigrafeNoDefinido_Template);
    // Almacenamos los datos del Sistema Fiscal Instalado para agilizar el proceso
    private string _ErrorCode_DuplicateRegister = "";
    /// <summary>
    /// Replaced in Configurar by the set held in the installed configuration.
    /// </summary>
    private HashSet<string> _AvisosRegistrados = new HashSet<string>();
    
    public TicketBaiTaxEngineBizkaia_1_2_2(FiscalControlVersion fiscalControlVersion, TimeProvider timeProvider ,ICmdSerialization serialization)
        : base(fiscalControlVersion, timeProvider)
    {
        // The serialization service is the only dependency kept beyond what the base class
        // receives.
        _Serialization = serialization;
    }

    /// <summary>
    /// Se ejecuta al seleccionar un Sistema Fiscal donde hemos configurado que se activa este Motor
    /// </summary>
    public override Result Configurar(SellerInfo sellerInfo, SellerInfoOnDate? sellerInfoOnDate)
    {
        // Each missing prerequisite returns its own error before any field is changed, so a failed
        // call leaves an earlier configuration in place.
        if (sellerInfo == null) return Resources.Error_SellerInfoNull.ToResult();
        // A missing dated seller record is reported as a missing certificate, the same error as
        // the next check.
        if (sellerInfoOnDate == null) return Resources.Error_SellerSinCertificado(sellerInfo.SellerNIF).ToResult();
        if (sellerInfoOnDate.CertificateInfo == null) return Resources.Error_SellerSinCertificado(sellerInfo.SellerNIF).ToResult();

        // Checked before any config field is read, because the next lines dereference
        // TicketBaiVersionConfig.
        if (FiscalControlVersion.TicketBaiVersionConfig == null) return Resources.Error_TaxSystemNotDefined.ToResult();

        // Ya está todo en el Sistema Fiscal Instalado
        _AvisosRegistrados = FiscalControlVersion.TicketBaiVersionConfig.CodigosAviso;
        // CheckResultado compares the record's error code with this value to detect a
        // duplicate-register warning.
        _ErrorCode_DuplicateRegister = FiscalControlVersion.DuplicateRegisterErrorCode;
			
        var config = FiscalControlVersion.TicketBaiVersionConfig;
        // Only an explicit true selects the test endpoint; any other value sends to production.
        _TicketBaiUrl =  (sellerInfo.TaxControlTestMode == true) ? new Uri(config.URL_LROE_AltaPruebas) : new Uri(config.URL_LROE_AltaProduccion);

        // Client certificate is supplied by hand, the protocol is pinned to TLS 1.2, and gzip or
        // deflate responses are decompressed automatically.
        _httpClientHandler = new HttpClientHandler() 
        {
	        UseDefaultCredentials = true,
	        ClientCertificateOptions = ClientCertificateOption.Manual,
	        SslProtocols = SslProtocols.Tls12,
	        AutomaticDecompression = System.Net.DecompressionMethods.GZip | System.Net.DecompressionMethods.Deflate
        };
        // The seller's certificate authenticates the client in the TLS handshake; without it the
        // LROE service cannot identify the sender.
        _httpClientHandler.ClientCertificates.Add(sellerInfoOnDate.CertificateInfo.Certificate);

        return Result.OK_static;
    }
    
    /// <summary>
    /// Crea el Registro de Alta en el TaxControlType para la factura emitida
    /// Solo genera el contenedor TaxRegistry.DocumentIdentifier, FiscalQR y XmlZipFile, pero no actualiza TaxRegistry.Pending.  
    /// </summary>
    public override Result<TaxRegistry> RegistroAlta(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
    {
        // Creation is delegated entirely; this engine only adds the extension on top.
        var newTaxRegistry = TicketBaiRegistroAlta_1_2_2.RegistroAlta(fiscalDocument, taxSystemDTO);
        // The extension is appended only on success; an error result is returned unchanged to the
        // caller.
        if (newTaxRegistry.IsOK)
        {
            _Serialization.AppendTicketBaiExtension(newTaxRegistry.Value, fiscalDocument, taxSystemDTO.SellerInfo);
        }

        return newTaxRegistry;
    }

    /// <summary>
    /// Recibe un FiscalDocument (que representa un FacturaRectificativa) a añadir en la Cadena
    /// Inicializa el XmlZipFile con el XMl de FiscalDocument, calcula DocumentIdentifier y FisicalQR.
    /// </summary>
    public override Result AplicaCorreccion(TaxRegistry taxRegistryInicial, FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
    {
        // 1º Calcula TaxRegistryType con PreviousDocumentIdentifier rellenado.
        var taxRegistry2 = TicketBaiRegistroAlta_1_2_2.RegistroAlta(fiscalDocument, taxSystemDTO);
        // On failure the initial record is returned untouched, so no partial correction is
        // applied.
        if (taxRegistry2.HasErrors) return taxRegistry2;

        var taxRegistry = taxRegistry2.Value;
        // Completo datos de TaxRegistryInicial (que guardaremos en el DetalleTaxRegistryType)
        {
            taxRegistryInicial.Pending = true;          // Marcamos al registro TaxRegistryInicial como Pendiente de envío
            // Clearing ExternalSync together with Pending marks the corrected record as not yet
            // synchronised.
            taxRegistryInicial.ExternalSync = false;


            // The freshly built record is only a carrier: its XML, QR and identifiers are copied
            // onto the initial record, which is the one kept, and the carrier itself is discarded.
            taxRegistryInicial.XmlZipRegistry = taxRegistry.XmlZipRegistry;
            taxRegistryInicial.QR = taxRegistry.QR;
            taxRegistryInicial.DocumentIdentifier = taxRegistry.DocumentIdentifier;
            taxRegistryInicial.DocumentIdentifierSub1 = taxRegistry.DocumentIdentifierSub1;
            taxRegistryInicial.DocumentIdentifierSub2 = taxRegistry.DocumentIdentifierSub2;
        }

        // Appended after the copy so the extension is built on the initial record that now holds
        // the corrected data.
        _Serialization.AppendTicketBaiExtension(taxRegistryInicial, fiscalDocument, taxSystemDTO.SellerInfo);
        
        return Result.OK_static;
    }

    /// <summary>
    /// Envía un conjuntos de registro a través del Interfaz propio del Sistema Fiscal.
    /// Método asíncrono, si necesita realizar operaciones (muchas) de red, transmisión de datos, etc. que no bloqueen la ejecución.
    /// </summary>
    public override async Task<Result<TaxWebResponse>> Enviar(TaxWebRequest webRequest)
    {
        // Guards against Enviar being called before a successful Configurar.
        if (_TicketBaiUrl == null || _httpClientHandler == null) return Resources.Error_TaxSystemNotDefined.ToResult<TaxWebResponse>();    // Generic Error: "The Tax System is not defined."

        // Construcción del objeto de resultado
        var taxWebResponse = new TaxWebResponse()
        {
            SegundosSiguienteEnvio = 0,
            EstadoGlobalEnvio = EstadoEnvio.SinEnvios,
            FueraDeMargen = false,
            RegistrosModificados = 0,
            ErroresComunicacion = false,
            ErroresComunicacionMsg = "",
        };

        // Ejecución del envío...
        using var httpClient = new HttpClient(_httpClientHandler, false);

        // The try covers the whole loop, so any exception stops the remaining records and is
        // reported as a communication error rather than thrown.
        try
        {
            var sellerInfo = webRequest.TaxSystemDTO.SellerInfo;

            // Recorro lso registros a enviar...
            foreach (var taxRegistry in webRequest.TaxRegistryLines)
            {
                // PASO 1. - Genero el cuerpo del envío
                var cuerpo = GeneraCuerpo(taxRegistry, sellerInfo);
                // A body that cannot be built aborts the whole call with that error; records
                // already sent in this loop keep the fields CheckResultado wrote on them.
                if (cuerpo.HasErrors) return cuerpo.ToNoValueResult<TaxWebResponse>();

                // PASO 2. - Comprimo el cuerpo y compongo la petición
                var zipBinaryBinder = ZipUtils.ZipString(cuerpo.Value);
                // Declared with using inside the loop, so each request and its content are
                // disposed at the end of its iteration.
                using var httpRequestMessage = AddHeaders(_TicketBaiUrl, zipBinaryBinder, taxRegistry, sellerInfo);

                // No cancellation token is passed, so a send can only end on completion, an
                // exception or the client's own timeout.
                using var httpResponseMessage = await httpClient.SendAsync(httpRequestMessage, CancellationToken.None);
                // CheckResultado runs before the status test so that a non-OK response still
                // writes the HTTP status and the header dump onto the record.
                var envioStatus = await CheckResultado(httpResponseMessage, taxRegistry, sellerInfo);
                // The first non-OK HTTP status stops the batch; that record is not counted and
                // later records are not sent.
                if (httpResponseMessage.StatusCode != System.Net.HttpStatusCode.OK)
                {
                    taxWebResponse.ErroresComunicacion = true;
                    break;
                }

                // Only records that got an HTTP OK reach here and are counted in
                // RegistrosModificados.
                taxWebResponse.IxverenEstadoParcial(envioStatus);
                taxWebResponse.RegistrosModificados++;
            }
        }
        catch(Exception e)
        {
            // The result is still a success result carrying the response; callers must look at
            // ErroresComunicacion and ErroresComunicacionMsg.
            taxWebResponse.ErroresComunicacion = true;
            taxWebResponse.ErroresComunicacionMsg = e.Message;
        }

        return new ResultBuilder<TaxWebResponse>(taxWebResponse);
    }
    
    private System.Net.Http.HttpRequestMessage AddHeaders(Uri uri, byte[] zipBinaryBinder, TaxRegistry taxRegistry, SellerInfo sellerInfo)
    {
	    // Ejercicio comes from the record's generation year, and missing surnames are sent as
	    // empty strings.
	    var appendHeaderJSON = new AppendHeaderBizkaia_JSON()
	    {
		    Apartado = Resources.AppendHeaderBizkaia_Apartado_Apertura,
		    NIF = sellerInfo.SellerNIF,
		    NombreORazonSocial = sellerInfo.Name,
		    Apellido1 = sellerInfo.Surname1 ?? "",
		    Apellido2 = sellerInfo.Surname2 ?? "",
		    Modelo = GetModelNumber(sellerInfo),
		    Ejercicio = taxRegistry.GenerationDateTime.Year.ToString(),
	    };

	    var httpContent = new ByteArrayContent(zipBinaryBinder);
	    // The zip body is labelled with a utf-8 charset and a utf-8 content encoding, and
	    // ContentLength is set from the zipped byte count.
	    httpContent.Headers.ContentType = new System.Net.Http.Headers.MediaTypeHeaderValue("application/zip", "utf-8");
	    httpContent.Headers.ContentLength = zipBinaryBinder.Length;
	    httpContent.Headers.ContentEncoding.Add("utf-8");
	    httpContent.Headers.Add("Nombre-Pdf", "Zipbundle");
	    httpContent.Headers.Add("Package-Id", "Zipbundle");
	    // The JSON built from appendHeaderJSON travels in the Aph-Text-Json header, not in the
	    // body.
	    httpContent.Headers.Add("Aph-Text-Json", appendHeaderJSON.ComponerJSON());
			
	    // Posted to the URL chosen in Configurar; the request also sends a utf-8 Accept-Encoding
	    // value.
	    return new HttpRequestMessage(HttpMethod.Post, uri)
	    {
		    Content = httpContent,
		    Headers =
		    {
			    AcceptEncoding = { new System.Net.Http.Headers.StringWithQualityHeaderValue("utf-8") }
		    },
	    };
    }
    
    // Analiza la respuesta para determinar cual ha sido el resultado de una respuesta del servidor 
    private async Task<EstadoEnvio> CheckResultado(System.Net.Http.HttpResponseMessage httpResponseMessage, TaxRegistry taxRegistry, SellerInfo sellerInfo)
    {
        // A missing header becomes an empty string, so the checks below never see null from these
        // four values.
        string errorCode = TryGetValueOfHeader(httpResponseMessage, "error_code");
        string errorMessage = TryGetValueOfHeader(httpResponseMessage, "error_message");
        string trackingCode = TryGetValueOfHeader(httpResponseMessage, "tracking_code");
        string statusCode = TryGetValueOfHeader(httpResponseMessage, "status_code");
        
        // Si la respuesta HTTP no es correcta hubo un error de comunicacion con el servidor del estado !!!!
        if (httpResponseMessage.StatusCode != System.Net.HttpStatusCode.OK)
        {
	        // The HTTP status name becomes the error code and the status_code header is stored as
	        // the tracking code; Pending is left as it was.
	        taxRegistry.CloudErrorCode = httpResponseMessage.StatusCode.ToString();
	        taxRegistry.CloudErrorMessage = BuildDump(errorCode, errorMessage, trackingCode, statusCode);
	        taxRegistry.CloudTrackingCode = statusCode;
	        return EstadoEnvio.SinEnvios;
        }


        // Defaults used when the body is empty, cannot be parsed or holds no records.
        var tsErrorValue = EstadoEnvio.SinEnvios;
        var tsErrorCode = "";
        var tsErrorMessage = "";
        var tsPresentationDate = "";
        var tsAvisoDuplicado = false;
        
        // Tercero: Actualizo al contenido de los datos de respuesta al envío en taxRegistry
        var room = GetModelNumber(sellerInfo);
        // An issuer type with no model returns SinEnvios without touching the record; from Enviar
        // this cannot happen, because GeneraCuerpo already fails for that case.
        if (room == "") return EstadoEnvio.SinEnvios;
        
        var response = await httpResponseMessage.Content.ReadAsStringAsync();
        if (!string.IsNullOrEmpty(response))
        {
	        var registroFacturaConSGList = new List<RegistroFacturaConSGType>();
	        // Model number "504" reads the model 240 response type; any other model reads the
	        // model 140 response.
	        if (room == "504")
	        {
		        var result = XmlUtils.XmlDocumentToObject<LROEPJ240FacturasEmitidasConSGAltaRespuesta>(response);
		        // A parse failure is not reported; the list stays empty and the defaults above
		        // remain.
		        if (result.IsOK)
		        {
			        var respuesta = result.Value;
			        tsPresentationDate = respuesta?.DatosPresentacion?.FechaPresentacion ?? "";
			        registroFacturaConSGList = respuesta?.Registros ?? new List<RegistroFacturaConSGType>();
		        }
	        }
	        else
	        {
		        var result = XmlUtils.XmlDocumentToObject<LROEPF140IngresosConFacturaConSGAltaRespuesta>(response);
		        if (result.IsOK)
		        {
			        var respuesta = result.Value;
			        tsPresentationDate = respuesta?.DatosPresentacion?.FechaPresentacion ?? "";
			        registroFacturaConSGList = respuesta?.Registros ?? new List<RegistroFacturaConSGType>();
		        }
	        }

	        // Only the first record is read, matching the single invoice each request carries.
	        if (registroFacturaConSGList != null && registroFacturaConSGList.Count >= 1)
	        {
		        var registroFactura = registroFacturaConSGList[0];

		        // Maps the record's state; an Anulado or unknown state yields SinEnvios, which
		        // later lets the header-level result take over.
		        tsErrorValue = GetEstado(registroFactura.SituacionRegistro.EstadoRegistro);
		        tsErrorCode = registroFactura.SituacionRegistro.CodigoErrorRegistro;
		        tsErrorMessage = registroFactura.SituacionRegistro.DescripcionErrorRegistroES;

		        // Control de Avisos  & Errores Particulares
		        if (tsErrorCode == _ErrorCode_DuplicateRegister)
		        {
			        // Es AvisoDuplicado
			        tsAvisoDuplicado = true;
		        }
	        }
        }

        // Cuarto. Calculo el estado del Envío
		
        // 1º Solo puede empeorar el estado obtenido !!!!
        var estadoEnvio2 = GetEstado(errorCode);
        // A missing or unrecognised error_code header yields SinEnvios and returns before any
        // record field is written, even if the body held a result.
        if (estadoEnvio2 == EstadoEnvio.SinEnvios) return EstadoEnvio.SinEnvios;
        // When the header reports a failure and the body gave no record state, the header data is
        // stored, the presentation time is the local now, and Pending stays true.
        if (estadoEnvio2 != EstadoEnvio.Correcto  &&  tsErrorValue == EstadoEnvio.SinEnvios)
        {
	        taxRegistry.CloudErrorCode = errorMessage;
	        taxRegistry.CloudErrorMessage = BuildDump(errorCode, errorMessage, trackingCode, statusCode);
	        taxRegistry.CloudTrackingCode = statusCode;
	        taxRegistry.CloudPresentationDate = DateTime.Now;
	        return estadoEnvio2;
        }

        // Ya hemos modificado el TaxRegistry
        taxRegistry.Pending = false;
        taxRegistry.ComputeClodstatus(tsErrorValue);        // Actualiza el status de cloud, como si fuera el estado en TicketBai versión 1.0
        
        // Applied after ComputeClodstatus so the duplicate warning overrides the status computed
        // from the record state.
        if (tsAvisoDuplicado)
        {
			taxRegistry.CloudStatus = CloudStatus.StatusAcceptedDuplicadaTime;      // Aviso Duplicado modifica el estado final del documento
        }

        // Expects a timestamp with milliseconds and a zone offset; any other format or an empty
        // date falls back to the current local time.
        if (!DateTime.TryParseExact(tsPresentationDate, "yyyy-MM-ddTHH:mm:ss.fffK", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.AssumeLocal, out var presentationDate))
            presentationDate = DateTime.Now;
        
        // Codes and messages from the body may be null, so they are stored as empty strings.
        taxRegistry.CloudErrorCode = tsErrorCode ?? "";
        taxRegistry.CloudErrorMessage = tsErrorMessage ?? "";
        taxRegistry.CloudTrackingCode = statusCode ?? "";
        taxRegistry.CloudPresentationDate = presentationDate;

        // 2º Y, si no ha habido errores secundarios se obtiene el principal
        return (tsErrorValue != EstadoEnvio.SinEnvios) ? tsErrorValue : estadoEnvio2;
    }


    #region  TRATAMIENTO DE RECEPCION (SOLO WEB SERVICE, NO PARA DESATENDIDO OFFLINE)
    // Devuelve "" si no estaba definida la cabecera
    private string TryGetValueOfHeader(System.Net.Http.HttpResponseMessage httpResponseMessage, string headerKey)
    {
        // Only the first value of a repeated header is used.
        if (httpResponseMessage.Headers.TryGetValues(headerKey, out var values))
        {
            return values.First();
        }
        return "";
    }
    #endregion

    /// <summary>
    /// CUERPO DEL ENVÍO FACTURAS ******************************************************************************
    /// </summary>
    private Result<string> GeneraCuerpo(TaxRegistry tr, SellerInfo _)
    {
        // An unknown issuer type stops here with ErrorModeloNoDefinido, before any request is
        // built.
        var model = GetModelNumber(_);
        if (model == "") return ErrorModeloNoDefinido.ToResult<string>();

        // Persons get the model 140 income body; every other type with a model gets the model 240
        // invoice body.
        return model == "504" ? GeneraCuerpo504(tr, _) : GeneraCuerpo140(tr, _);
    }


    #region CUERPO_BIZKAIA_MODELO_140
    private Result<string> GeneraCuerpo140(TaxRegistry tr, SellerInfo sellerInfo)
    {
        // Model 140 needs the seller's default epigraph; a blank one aborts the send.
        if (string.IsNullOrWhiteSpace(sellerInfo.ES_BI_EpigrafePorDefecto )) 
            return ErrorEpigrafeNoDefinido.ToResult<string>();

        // Epigraph details come from the extension attached at creation; with no extension or no
        // epigraphs the Renta list is sent empty.
        var epigrafeExtension = tr.ExtensionGet(_Serialization);

        var lstEpigrafes = new List<DetalleRentaIngresosType>();

        if (epigrafeExtension != null && epigrafeExtension.InfoEpigrafes != null)
        {
            foreach (var epigrafe in epigrafeExtension.InfoEpigrafes)
            {
                // Flags an IRPF amount that differs from the income amount, e.g. ImporteIngreso
                // 100 and ImporteIngresoIRPF 80 gives Sí.
                var ImporteIngresoIRPF2 = epigrafe.ImporteIngresoIRPF != epigrafe.ImporteIngreso;

                // CausaIngresoIRPFDiferenteBaseImpoIVA is set to Item07 for every epigraph,
                // including those whose flag is No.
                var detalleRentaIngresosType = new DetalleRentaIngresosType
                {
                    Epigrafe = epigrafe.Epigrafe,
                    CriterioCobrosYPagos = sellerInfo.ES_BI_CriterioCobrosYPagos ? SiNoEnum.Sí : SiNoEnum.No,
                    IngresoAComputarIRPFDiferenteBaseImpoIVA = ImporteIngresoIRPF2 ? SiNoEnum.Sí : SiNoEnum.No,
                    ImporteIngresoIRPF = epigrafe.ImporteIngresoIRPF.ToTicketBaiString2D(),
                    CausaIngresoIRPFDiferenteBaseImpoIVA = CausaIngresoIRPFDiferenteBaseImpoIVAEnum.Item07
                };
                lstEpigrafes.Add(detalleRentaIngresosType);
            }
        }


        var lROEPF140IngresosConFacturaConSGAltaPeticion = new LROEPF140IngresosConFacturaConSGAltaPeticion();

        // Model 140, chapter I, operation A00, with the fiscal year taken from the record's
        // generation date.
        var cabecera = new Cabecera140Type()
        {                       // Modelo 140, Capitulo I, Operacion A00
            Modelo = Modelo140Enum.Item140,
            Capitulo = CapituloModelo140Enum.Item1,
            Operacion = OperacionEnum.A00,
            Version = IDVersionEnum.Item10,
            Ejercicio = tr.GenerationDateTime.Year,
            ObligadoTributario = new NIFPersonaType()
            {
                NIF = sellerInfo.SellerNIF,
                ApellidosNombreRazonSocial = sellerInfo.GetFullName(),
            }
        };
        lROEPF140IngresosConFacturaConSGAltaPeticion.Cabecera = cabecera;

        var ingresoCodificado = new IngresoConSGCodificadoType()
        {
            TicketBai = System.Text.Encoding.UTF8.GetBytes(ZipUtils.UnzipBytes(tr.XmlZipRegistry)),
            Renta = lstEpigrafes,
        };
        // Each request carries exactly one income entry, which is why CheckResultado reads only
        // the first response record.
        lROEPF140IngresosConFacturaConSGAltaPeticion.Ingresos = new List<IngresoConSGCodificadoType>(1) { ingresoCodificado };

        // The result of serialization is returned as is, so a serialization error reaches Enviar
        // as a failed body.
        return XmlUtils.ObjectToXmlString(lROEPF140IngresosConFacturaConSGAltaPeticion);
    }
    #endregion

    
    #region CUERPO_BIZKAIA_MODELO_504
    private Result<string> GeneraCuerpo504(TaxRegistry tr, SellerInfo sellerInfo)
    {
        // Used for sellers whose model number is "504"; no epigraph data is sent for this model.
        var sLROEPJ240FacturasEmitidasConSGAltaPeticion = new LROEPJ240FacturasEmitidasConSGAltaPeticion();

        var cabecera = new Cabecera240Type()
        {                        // Modelo 240, Capitulo I, Operacion A00
            Modelo = Modelo240Enum.Item240,
            Capitulo = CapituloModelo240Enum.Item1,
            Operacion = OperacionEnum.A00,
            Version = IDVersionEnum.Item10,
            Ejercicio = tr.GenerationDateTime.Year,
            ObligadoTributario = new NIFPersonaType()
            {
                NIF = sellerInfo.SellerNIF,
                ApellidosNombreRazonSocial = sellerInfo.GetFullName(),
            }
        };
        sLROEPJ240FacturasEmitidasConSGAltaPeticion.Cabecera = cabecera;

        // Only the TicketBAI bytes are filled; the invoice data travels inside that embedded XML.
        var factura = new DetalleEmitidaConSGCodificadoType()
        {
            TicketBai = System.Text.Encoding.UTF8.GetBytes(ZipUtils.UnzipBytes(tr.XmlZipRegistry)),
        };
        
        // A single invoice per request, as with model 140.
        sLROEPJ240FacturasEmitidasConSGAltaPeticion.FacturasEmitidas = new List<DetalleEmitidaConSGCodificadoType>(1)
        {
            factura
        };

        return XmlUtils.ObjectToXmlString(sLROEPJ240FacturasEmitidasConSGAltaPeticion);
    }
    #endregion
    
    
    #region HTTP REQUEST

    // --- 1. AppendHeader y número de Modelo ------------------

    // Obtiene el número de modelo en función del "Modelo de facturacion definido en el sistema fiscal instalado"
    private string GetModelNumber(SellerInfo sellerInfo) => sellerInfo.Type switch
    {
        InvoiceIssuerType.Person => "140",
        InvoiceIssuerType.LegalEntity  => "504",
        InvoiceIssuerType.CommunityOfGoods => "504",
        _ =>  ""    // Error
    };

    /// <summary>
    /// Maps the per-record state from the response body; Anulado is treated like an unknown state
    /// and yields SinEnvios.
    /// </summary>
    private EstadoEnvio GetEstado(VellaLio.Taxes.LROE_Bizkaia.EstadoRegistroEnum from) =>
        from switch
        {
            EstadoRegistroEnum.Correcto => EstadoEnvio.Correcto,
            EstadoRegistroEnum.AceptadoConErrores => EstadoEnvio.ParcialmenteCorrecto,
            EstadoRegistroEnum.Incorrecto => EstadoEnvio.Incorrecto,
            EstadoRegistroEnum.Anulado => EstadoEnvio.SinEnvios, 
            _ =>  EstadoEnvio.SinEnvios,
        };


    /// <summary>
    /// Maps the error_code header by exact, case-sensitive match; an empty or unknown value yields
    /// SinEnvios, which makes CheckResultado return early.
    /// </summary>
    private EstadoEnvio GetEstado(string from) => from switch
    {
        "Correcto" => EstadoEnvio.Correcto,
        "Correcto_Con_Error" => EstadoEnvio.ParcialmenteCorrecto,
        "Incorrecto" => EstadoEnvio.Incorrecto,
        _ => EstadoEnvio.SinEnvios,
    };

	#endregion

    /// <summary>
    /// Builds four lines of name = value pairs, stored as the record's error message when a send
    /// fails at HTTP or header level.
    /// </summary>
    private string BuildDump(string codeError, string errorMessage, string trackingCode, string statusCode)
    {
        var sb = new StringBuilder();
        sb.AppendLine($"CodigoError = {codeError}");
        sb.AppendLine($"MensajeError = {errorMessage}");
        sb.AppendLine($"CodigoTrackInformacion = {trackingCode}");
        sb.AppendLine($"StatusCode = {statusCode}");
        return sb.ToString();
    }
    
    
    #region NO IMPLEMENTADOS (DE MOMENTO)

    /// <summary>
    /// Event records are not supported by this engine and always return the not-implemented error.
    /// </summary>
    public override Result<TaxEventRegistry> RegistroAltaEvento(DateTimeOffset generationDateTime, TaxEventInfo eventInfo, TaxSystemDTO taxSystemInfo)
    {
        return Resources.Error_NotImplemented.ToResult<TaxEventRegistry>();
    }


    /// <summary>
    /// Pseudo-duplicate correction always returns the not-implemented error, so callers get a
    /// failed result instead of an exception.
    /// </summary>
    public override Result CorrigePseudoDuplicado(TaxRegistry taxRegistryInicial, TaxSystemDTO taxSystemDTO)
    {
        return Resources.Error_NotImplemented.ToResult();
    }

    #endregion
} // END TicketBaiTaxEngineBizkaia_1_2_2
