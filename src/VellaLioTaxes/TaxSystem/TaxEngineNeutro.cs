/*
 * Implements TaxEngine as a neutral engine that registers, configures and sends nothing of its
 * own.
 */
using VellaLio.Infrastructure;

using VellaLio.Taxes.Shared;

using VellaLio.Taxes.WebService;

namespace VellaLio.Taxes.TaxSystem;

public class TaxEngineNeutro(FiscalControlVersion fiscalControlVersion, TimeProvider timeProvider) : TaxEngine(fiscalControlVersion, timeProvider) {

    /// <summary>
    /// The registry comes only from TaxRegistry.RegistroNeutro on the document, and taxSystemDTO is
    /// ignored.
    /// </summary>
    public override Result<TaxRegistry> RegistroAlta(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
       => new ResultBuilder<TaxRegistry>(TaxRegistry.RegistroNeutro(fiscalDocument));

    /// <summary>
    /// Task.FromResult returns an already completed task holding the shared no-send response, so no
    /// request is made.
    /// </summary>
    public override Task<Result<TaxWebResponse>> Enviar(TaxWebRequest webRequest)
        => Task.FromResult<Result<TaxWebResponse>>(TaxWebResponse.ResultSinEnvios);

    public override Result Configurar(SellerInfo sellerInfo, SellerInfoOnDate sellerInfoOnDate)
        => Result.OK_static;

    public override Result AplicaCorreccion(TaxRegistry taxRegistryInicial, FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
        => Result.OK_static;

    /// <summary>
    /// Event registration and pseudo-duplicate correction return a not-implemented error result
    /// rather than succeeding, so callers see a failure here.
    /// </summary>
    public override Result<TaxEventRegistry> RegistroAltaEvento(DateTimeOffset generationDateTime, TaxEventInfo eventInfo, TaxSystemDTO taxSystemInfo)
        => Resources.Error_NotImplemented.ToResult<TaxEventRegistry>();

    public override Result CorrigePseudoDuplicado(TaxRegistry taxRegistryInicial, TaxSystemDTO taxSystemDTO)
        => Resources.Error_NotImplemented.ToResult();
}
