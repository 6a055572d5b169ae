/*
 * Defines the abstract contract that every fiscal-control engine implements: building registries
 * for documents and events, applying corrections, configuring seller data and sending web
 * requests. Each operation reports its outcome through Result types instead of throwing. Each
 * engine keeps the FiscalControlVersion and TimeProvider it was built with in readonly public
 * fields.
 */
using VellaLio.Infrastructure;

using VellaLio.Taxes.Shared;

using VellaLio.Taxes.WebService;

namespace VellaLio.Taxes.TaxSystem;

public abstract class TaxEngine(FiscalControlVersion fiscalControlVersion, TimeProvider timeProvider) {

    public readonly FiscalControlVersion FiscalControlVersion = fiscalControlVersion;

    public readonly TimeProvider EngineTimeProvider = timeProvider;

    public abstract Result<TaxRegistry> RegistroAlta(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO);

    public abstract Result AplicaCorreccion(TaxRegistry taxRegistryInicial, FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO);

    public abstract Task<Result<TaxWebResponse>> Enviar(TaxWebRequest webRequest);

    public abstract Result Configurar(SellerInfo sellerInfo, SellerInfoOnDate sellerInfoOnDate);

    public abstract Result<TaxEventRegistry> RegistroAltaEvento(DateTimeOffset generationDateTime, TaxEventInfo eventInfo, TaxSystemDTO taxSystemInfo);

    public abstract Result CorrigePseudoDuplicado(TaxRegistry taxRegistryInicial, TaxSystemDTO taxSystemDTO);

    /// <summary>
    /// Turns a caught exception into an error Message under one shared resource text.
    /// </summary>
    public static Message ErrorExcepcion(Exception ex)
        => Message.NewExceptionError(Resources.TaxEngineErrorExcepcion, ex);
}
