/*
 * Implements the TicketBAI 1.2.2 tax engine for Gipuzkoa and Araba. Configurar must succeed before
 * Enviar. It picks the test or production LROE URLs, loads the warning and duplicate error codes,
 * and builds an HTTP handler carrying the seller's client certificate. Enviar posts each
 * registry's stored zipped XML in order, choosing the submission or correction URL by the
 * registry's CloudStatus. ProcesarLineaRespuesta reads each 200 reply back into the registry's
 * cloud fields. Building and correcting registries is delegated to TicketBaiRegistroAlta_1_2_2,
 * and event registration and pseudo-duplicate correction return a not-implemented error.
 */
using VellaLio.Documents.TicketBAI.v1_2_2;
using VellaLio.Infrastructure;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.TaxSystem;
using VellaLio.Taxes.WebService;
using System.Net;
using System.Net.Http.Headers;
using System.Security.Authentication;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using TaxSystemDTO = VellaLio.Taxes.TaxSystemDTO;

namespace VellaLio.Taxes.TicketBAI.v1_2_2;

public class TicketBaiTaxEngineGipuzkoaAraba_1_2_2 : TaxEngine
{
    public TicketBaiTaxEngineGipuzkoaAraba_1_2_2(FiscalControlVersion fiscalControlVersion, TimeProvider timeProvider) :
        base(fiscalControlVersion, timeProvider)
    {
    }
 
    /// <summary>
    /// These stay null until Configurar runs; Enviar refuses to send while any of them is null.
    /// </summary>
    private Uri _urlLroe_alta = null!;
    private Uri _urlLroe_correcion = null!;
    private HttpClientHandler _httpClientHandler = null!;
    private string _duplicateRegisterErrorCode = "";
    /// <summary>
    /// A returned error code outside this set marks the reply as a warning. A code inside it does
    /// not change the outcome.
    /// </summary>
    HashSet<string> _wrongErrorCodesList = new HashSet<string>();
    public override Result Configurar(
        SellerInfo sellerInfo, 
        SellerInfoOnDate sellerInfoOnDate
    )
    {
        // Checks run in order and stop at the first failure. Fields set by an earlier successful
        // call are left as they were.
        if (sellerInfo is null) return Resources.Error_SellerInfoNull.ToResult();
        if (sellerInfoOnDate is null) return Resources.Error_SellerSinCertificado(sellerInfo.SellerNIF).ToResult();
        if (sellerInfoOnDate.CertificateInfo is null) 
            return Resources.Error_SellerSinCertificado(sellerInfo.SellerNIF).ToResult();
        if (FiscalControlVersion.TicketBaiVersionConfig is null) return Resources.Error_TaxSystemNotDefined.ToResult();
        _wrongErrorCodesList = FiscalControlVersion.TicketBaiVersionConfig.CodigosAviso;
        _duplicateRegisterErrorCode = FiscalControlVersion.DuplicateRegisterErrorCode;
        TicketBaiVersionConfig cfg = FiscalControlVersion.TicketBaiVersionConfig;
        if (sellerInfo.TaxControlTestMode)
        {
            _urlLroe_alta = new Uri(cfg.URL_LROE_AltaPruebas);
            _urlLroe_correcion = new Uri(cfg.URL_LROE_CorreccionPruebas);
        }
        else
        {
            _urlLroe_alta = new Uri(cfg.URL_LROE_AltaProduccion);
            _urlLroe_correcion = new Uri(cfg.URL_LROE_CorreccionProduccion);
        }
        // Restricts the connection to TLS 1.2 and sends only the certificate added below as the
        // client certificate.
        _httpClientHandler = new HttpClientHandler
        {
            UseDefaultCredentials = true,
            ClientCertificateOptions = ClientCertificateOption.Manual,
            SslProtocols = SslProtocols.Tls12,
            AutomaticDecompression = DecompressionMethods.GZip | DecompressionMethods.Deflate,
        };

        _httpClientHandler.ClientCertificates.Add((System.Security.Cryptography.X509Certificates.X509Certificate)sellerInfoOnDate.CertificateInfo.Certificate!);

        return Result.OK_static;
    }

    public override Result<TaxRegistry> RegistroAlta(
        FiscalDocument fiscalDocument, 
        TaxSystemDTO taxSystemDTO
    )
    {
        return TicketBaiRegistroAlta_1_2_2.RegistroAlta(fiscalDocument, taxSystemDTO);
    }

    public override Result AplicaCorreccion(
        TaxRegistry taxRegistryInicial, 
        FiscalDocument fiscalDocument, 
        TaxSystemDTO taxSystemDTO
    )
    {
        // The argument order differs from AplicaCorreccion: the initial registry is passed last.
        return TicketBaiRegistroAlta_1_2_2.RegistroZuzendu(fiscalDocument, taxSystemDTO, taxRegistryInicial);
    }
    
    public override async Task<Result<TaxWebResponse>> Enviar(TaxWebRequest webRequest)
    {
        if (_urlLroe_alta == null || _urlLroe_correcion == null || _httpClientHandler == null)
            return Resources.Error_TaxSystemNotDefined.ToResult<TaxWebResponse>();

        // If TaxRegistryLines is empty, this initial state is returned unchanged with
        // EstadoGlobalEnvio SinEnvios.
        TaxWebResponse webRespuesta = new TaxWebResponse
        {
            SegundosSiguienteEnvio = 0,
            EstadoGlobalEnvio = EstadoEnvio.SinEnvios,
            FueraDeMargen = false,
            RegistrosModificados = 0,
            ErroresComunicacion = false,
            ErroresComunicacionMsg = ""
        };

        // The handler is not disposed with the client, so the configured certificate handler can
        // be reused by later Enviar calls.
        using var httpClient = new HttpClient(_httpClientHandler, false);
        
        try
        {
            
            foreach (TaxRegistry taxRegistry in webRequest.TaxRegistryLines) 

            {
                var url = _urlLroe_alta;
                // Every status other than Unsent, including earlier rejections, is sent to the
                // correction URL.
                if (taxRegistry.CloudStatus != CloudStatus.Unsent)
                    url = _urlLroe_correcion;
                
                var request = BuilRequest(url, taxRegistry);
                // An error here returns without the partial response, so counts gathered for
                // earlier lines are lost.
                if (request.HasErrors) return request.ToNoValueResult<TaxWebResponse>();
                using (request.Value)
                {
                    using (var response = await httpClient.SendAsync(request.Value))
                    {
                        // Only 200 is processed. Any other status flags a communication error and
                        // stops the loop, so the remaining registries are not sent and keep their
                        // fields.
                        if (response.StatusCode == HttpStatusCode.OK)
                        {
                            var estado = await ProcesarLineaRespuesta(response, taxRegistry);
                            webRespuesta.IxverenEstadoParcial(estado);
                            // This counts every 200 reply, even when ProcesarLineaRespuesta
                            // returned SinEnvios because the reply lacked EstadoEnvio.
                            webRespuesta.RegistrosModificados++;
                        }
                        else
                        {
                            webRespuesta.ErroresComunicacion = true;
                            break;
                        }
                    }
                }
            }
        }
        catch (Exception ex)
        {
            // Registries handled before the exception keep their updated fields. The response is
            // still returned as a success result carrying the error flag.
            webRespuesta.ErroresComunicacion = true;
            webRespuesta.ErroresComunicacionMsg = ex.Message;
        }
        return new ResultBuilder<TaxWebResponse>(webRespuesta);
    }

    /// <summary>
    /// Unzips the stored registry XML and posts it as UTF-8 application/xml. An unzip exception is
    /// not caught here and reaches Enviar's catch.
    /// </summary>
    private Result<HttpRequestMessage> BuilRequest(Uri uri, TaxRegistry taxRegistry)
    {
        var xml = ZipUtils.UnzipBytes(taxRegistry.XmlZipRegistry);
        var request = new HttpRequestMessage(HttpMethod.Post, uri)
        {
            Content = new StringContent(xml, Encoding.UTF8, new MediaTypeHeaderValue("application/xml")
            {
                CharSet = "utf-8"
            })
        };
        return new ResultBuilder<HttpRequestMessage>(request);
    }
    
    private async Task<EstadoEnvio> ProcesarLineaRespuesta(HttpResponseMessage response, TaxRegistry taxRegistry)
    {
        EstadoEnvio estado = EstadoEnvio.SinEnvios;
        string? respuestaXml = await response.Content.ReadAsStringAsync();
        string? _fechaHoraPresentacion = XmlUtils.ExtraerValorCampo(respuestaXml, "p1:FechaHoraPresentacion");
        string? _estadoEnvio = XmlUtils.ExtraerValorCampo(respuestaXml, "p1:EstadoEnvio");
        string? _identificadorPresentacion = XmlUtils.ExtraerValorCampo(respuestaXml, "p1:IdentificadorPresentacion");
        string? _nRC = XmlUtils.ExtraerValorCampo(respuestaXml, "p1:NumRegistroAcuseRecibo");
        bool isDuplicated = false;
        bool isWarning = false;
        string? accumulatedErrorCode = null;
        string? accumulatedErrorMessage = null;
        int pos = 0;
        // The loop ends only when a Codigo or Descripcion lookup returns null, so it depends on
        // pos moving forward between calls.
        while (true)
        {
            string? erroCode = XmlUtils.ExtraerValorCampo(respuestaXml, "p1:Codigo", ref pos)!;
            string? erroMessage = XmlUtils.ExtraerValorCampo(respuestaXml, "p1:Descripcion", ref pos)!;
            if (erroCode is null || erroMessage is null) break;
            if (erroCode == _duplicateRegisterErrorCode)
                isDuplicated = true;
            
            if (!_wrongErrorCodesList.Contains(erroCode))
                isWarning = true;
            
            // The first error supplies both code and message, and later errors are appended to the
            // message. Example: errors A "x" then B "y" give code "A" and message "x;B:y".
            if (accumulatedErrorCode == null)
            {
                accumulatedErrorCode = erroCode;
                accumulatedErrorMessage = erroMessage;
            }
            else
                accumulatedErrorMessage += ";" + erroCode + ":" + erroMessage;

        }

        // Without both fields, the registry is left untouched and still pending, and any parsed
        // errors are discarded.
        if (_estadoEnvio is null || _identificadorPresentacion is null)
            return EstadoEnvio.SinEnvios;

        taxRegistry.Pending = false;
        // "Correcto" with no warning gives Correcto, and "Correcto" with any warning gives
        // ParcialmenteCorrecto. Every other EstadoEnvio value gives Incorrecto.
        if (_estadoEnvio == "Correcto" && !isWarning)
            estado = EstadoEnvio.Correcto;
        else if (_estadoEnvio == "Correcto" && isWarning != false)
            estado = EstadoEnvio.ParcialmenteCorrecto;
        else
            estado = EstadoEnvio.Incorrecto;
        taxRegistry.ComputeClodstatus(estado);
        // A duplicate code overrides the status that ComputeClodstatus set, whatever the state
        // was.
        if (isDuplicated)
            taxRegistry.CloudStatus = CloudStatus.StatusAcceptedDuplicadaTime;
        taxRegistry.CloudErrorCode = accumulatedErrorCode ?? "";
        taxRegistry.CloudErrorMessage = accumulatedErrorMessage ?? "";
        taxRegistry.CloudTrackingCode = _nRC ?? "";
        DateTime presentationDate = DateTime.Now;
        if (!string.IsNullOrEmpty(_fechaHoraPresentacion))
        {
            // Expects a comma before the milliseconds. If parsing fails, TryParseExact sets
            // presentationDate to DateTime.MinValue, not to the current time.
            DateTime.TryParseExact(_fechaHoraPresentacion, "dd-MM-yyyy'T'HH:mm:ss,fff", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.AssumeLocal, out presentationDate);
        }
        taxRegistry.CloudPresentationDate = presentationDate;
        return estado;
    }

    public override Result<TaxEventRegistry> RegistroAltaEvento(DateTimeOffset generationDateTime, TaxEventInfo eventInfo, TaxSystemDTO taxSystemInfo)
    {
        // Always returns the not-implemented error; no event registry is built.
        return Resources.Error_NotImplemented.ToResult<TaxEventRegistry>();
    }

    public override Result CorrigePseudoDuplicado(TaxRegistry taxRegistryInicial, TaxSystemDTO taxSystemDTO)
    { 
        return Resources.Error_NotImplemented.ToResult();
    }
}
