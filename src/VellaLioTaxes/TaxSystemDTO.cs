/*
 * Keeps one configured tax engine bundle per seller, keyed by NIF, fiscal control version and test
 * mode, and answers lookups by seller info, NIF or tax registry. AddSeller validates the seller
 * for the current local date and rejects a duplicate key. It then updates the certificate expiry
 * counters, builds and configures an engine through TaxEngineFactory, and stores the bundle. The
 * first key stored for a NIF becomes that NIF's default. Lookups rebuild keys in the same format.
 * A tax-registry lookup that misses retries by registering a copy of a matching seller with its
 * test mode flipped.
 */
using System.Diagnostics.CodeAnalysis;
using VellaLio.Infrastructure;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.TaxSystem;

namespace VellaLio.Taxes;

public class TaxSystemDTO
{
    public readonly SoftwareManufacturer SoftwareManufacturer;
    public readonly SoftwareInfo SoftwareInfo;
    public readonly SoftwareInstallation SoftwareInstallation;
    public readonly SellerInfo SellerInfo;
    public readonly TaxEngine? TaxEngine;
    public readonly bool FCR;

    public TaxSystemDTO(SoftwareManufacturer softwareManufacturer, SoftwareInfo softwareInfo, SoftwareInstallation softwareInstallation, SellerInfo sellerInfo, TaxEngine taxEngine, bool FCR)
    {
        this.SoftwareManufacturer = softwareManufacturer;
        SoftwareInfo = softwareInfo;
        SoftwareInstallation = softwareInstallation;
        SellerInfo = sellerInfo;
        TaxEngine = taxEngine;
        this.FCR = FCR;
    }
}

public class TaxSystemDTO_SET
{
    private readonly SoftwareManufacturer sm;
    private readonly SoftwareInfo softwareInfo;
    private readonly SoftwareInstallation softwareInstallation;
    private readonly TimeProvider timeProvider;
    private readonly ICmdSerialization serialization;
    private readonly bool FCR;

    /// <summary>
    /// Warning window in days. A certificate counts as close to expiry only if it expires after the
    /// current moment and no more than this many days later. For example, with "now" at day 1 12:00
    /// and expiry at day 8 12:00, the gap is 7 days, which is within the default 10, so it counts.
    /// </summary>
    public double CertifExpirationWarningDays { get; internal set; } = 10;
    /// <summary>
    /// The counters and nearest dates below accumulate over every AddSeller call on this instance,
    /// and nothing here resets them.
    /// </summary>
    public int CertificatesCloseToExpiration { get; protected set; } = 0;
    /// <summary>
    /// Starts at MaxValue so that the first qualifying expiry date always replaces it.
    /// </summary>
    public DateTime CertificateNearestExpirationDate { get; protected set; } = DateTime.MaxValue;
    /// <summary>
    /// Counts sellers whose certificate expires, by date only, before their tax control start date.
    /// It also counts sellers with no certificate whose start date is still in the future.
    /// </summary>
    public int FutureCertificatesExpired { get; protected set; } = 0;
    public DateOnly FutureCertificateNearestDate { get; protected set; } = DateOnly.MaxValue;

    //Key= NIF
    //Value= clave de TaxSystemDtoDictionary
    protected readonly Dictionary<string, string> sNIF_DefaultID = new Dictionary<string, string>();

    //Key= NIF -FiscalControlVersionID- TestMode 
    protected readonly Dictionary<string, TaxSystemDTO>
        TaxSystemDtoDictionary = new Dictionary<string, TaxSystemDTO>();

    public TaxSystemDTO_SET(SoftwareManufacturer softwareManufacturer, SoftwareInfo softwareInfo, SoftwareInstallation softwareInstallation, TimeProvider timeProvider, ICmdSerialization serialization, bool FCR)
    {
        sm = softwareManufacturer;
        this.softwareInfo = softwareInfo;
        this.softwareInstallation = softwareInstallation;
        this.serialization = serialization;
        this.timeProvider = timeProvider;
        this.FCR = FCR;
    }

    public Result AddSeller(SellerInfo? sellerInfo)
    {
        if (sellerInfo is null) return Resources.Error_SellerInfoNull.ToResult();

        // The local clock of the injected TimeProvider drives validation, the expiry checks and
        // the fiscal version chosen for the key.
        var fechaActual = timeProvider.GetLocalNow().DateTime;

        var sellerInfo_OnDate = sellerInfo.ValidateAndGetInfoOnDate(fechaActual);
        if (sellerInfo_OnDate.HasErrors) return sellerInfo_OnDate;
        var sio = sellerInfo_OnDate.Value;

        //Comprobacion de duplicidad
        var defaultTaxSystemDTOKey = GetTaxSystemDTOKey(sellerInfo.SellerNIF, sio.FiscalControlVersionID,
            sellerInfo.TaxControlTestMode);
        // The duplicate check runs before any counter changes, so a repeated seller leaves the
        // counters untouched.
        if (TaxSystemDtoDictionary.ContainsKey(defaultTaxSystemDTOKey))
            return Resources.Error_SellerInfoRepetido.ToResult();

        if (sio.CertificateInfo is { } certificateInfo)
        {
            var certifExpirationDate = certificateInfo.ExpirationDate;
            if (certifExpirationDate > fechaActual &&
                (certifExpirationDate - fechaActual).TotalDays <= CertifExpirationWarningDays)
            {
                CertificatesCloseToExpiration++;
                if (certifExpirationDate < CertificateNearestExpirationDate)
                    CertificateNearestExpirationDate = certifExpirationDate;
            }

            // The expiry date is truncated to a date before it is compared with the start date. An
            // expiry on the start day itself does not count.
            if (DateOnly.FromDateTime(certifExpirationDate) < sellerInfo.TaxControlStartDate)
            {
                FutureCertificatesExpired++;
                if (sellerInfo.TaxControlStartDate < FutureCertificateNearestDate)
                    FutureCertificateNearestDate = sellerInfo.TaxControlStartDate;
            }
        }
        else if (DateOnly.FromDateTime(fechaActual) < sellerInfo.TaxControlStartDate)
        {
            FutureCertificatesExpired++;
            if (sellerInfo.TaxControlStartDate < FutureCertificateNearestDate)
                FutureCertificateNearestDate = sellerInfo.TaxControlStartDate;
        }

        var taxEngine = TaxEngineFactory.Create(sio.FiscalControlVersionID, timeProvider, serialization);

        // A null engine means the factory has none for this fiscal version. The expiry counters
        // updated above keep their new values when this or the configuration step returns an
        // error.
        if (taxEngine is null) return Resources.Error_TaxSystemNotDefined.ToResult();

        var configResult = taxEngine.Configurar(sellerInfo, sio);
        if (configResult.HasErrors) return configResult;

        var tsdto = new TaxSystemDTO(sm, softwareInfo, softwareInstallation, sellerInfo, taxEngine, FCR);

        //Añadir
        if (!TaxSystemDtoDictionary.TryAdd(defaultTaxSystemDTOKey, tsdto))
            return Resources.Error_SellerInfoRepetido.ToResult();

        // Only the first key added for a NIF becomes its default. Later versions or test modes for
        // the same NIF do not replace it in TryGetTaxSystemDTOByNIF.
        if (!sNIF_DefaultID.ContainsKey(sellerInfo.SellerNIF))
            sNIF_DefaultID.Add(sellerInfo.SellerNIF, defaultTaxSystemDTOKey);

        // The shared installation's seller count grows only after the bundle has been stored.
        softwareInstallation.NumTaxSellers++;

        //Todo ha ido bien
        return Result.OK_static;
    }

    /// <summary>
    /// The fiscal version is taken from the seller at the current local date. That date must match
    /// the version the seller was registered under for the key to be found.
    /// </summary>
    public bool TryGetTaxSystemDTOBySellerInfo(SellerInfo? sellerInfo,
        [MaybeNullWhen(false)] out TaxSystemDTO value)
    {
        value = null;
        if (sellerInfo is not { } si) return false;

        var fechaActual = timeProvider.GetLocalNow().DateTime;

        var fiscalControlVersionID = sellerInfo.FiscalControlVersionID(fechaActual);
        var sellerDTO_Key =
            GetTaxSystemDTOKey(sellerInfo.SellerNIF, fiscalControlVersionID, sellerInfo.TaxControlTestMode);
        return TaxSystemDtoDictionary.TryGetValue(sellerDTO_Key, out value);
    }

    /// <summary>
    /// Resolves through the NIF's default key, that is, the first bundle added for that NIF. An
    /// unknown NIF returns false.
    /// </summary>
    public bool TryGetTaxSystemDTOByNIF(string sNIF,
        [MaybeNullWhen(false)] out TaxSystemDTO value)
    {
        value = null;
        if (sNIF_DefaultID.TryGetValue(sNIF, out var defaultTaxSystemDTOKey) && defaultTaxSystemDTOKey is not null)
            return TaxSystemDtoDictionary.TryGetValue(defaultTaxSystemDTOKey, out value);
        return false;
    }

    /// <summary>
    /// First tries the registry's exact key. On a miss, it finds a stored seller with the same NIF
    /// and version, whatever its test mode. It registers a copy of that seller with the test mode
    /// inverted and looks the copy up. The result of AddSeller is ignored, so success depends only
    /// on that final lookup.
    /// </summary>
    public bool TryGetTaxSystemDTOByTaxRegistry(TaxRegistry taxRegistry,
        [MaybeNullWhen(false)] out TaxSystemDTO value)
    {
        value = null;
        var defaultTaxSystemDTOKey = GetTaxSystemDTOKey(taxRegistry.SellerNIF, taxRegistry.FiscalControlVersionID,
            taxRegistry.TestMode);
        if (TaxSystemDtoDictionary.TryGetValue(defaultTaxSystemDTOKey, out value))
            return true;

        //buscamos el sellerInfo
        var si = GetSellerInfo(taxRegistry.SellerNIF, taxRegistry.FiscalControlVersionID);
        if (si is null) return false;

        var si_clonado = si.Clone();
        // The flag is flipped only on the value returned by Clone, so the new registration targets
        // the other test-mode variant of the key.
        si_clonado.TaxControlTestMode = !si_clonado.TaxControlTestMode;

        AddSeller(si_clonado);

        //Ahora el SI es correcto 
        return TryGetTaxSystemDTOBySellerInfo(si_clonado, out value);
    }

    /// <summary>
    /// For example, NIF "A1", version value 2 and test mode true give "A1-2-True", because the bool
    /// prints as True or False.
    /// </summary>
    private static string GetTaxSystemDTOKey(string NIF, FiscalControlVersionID fiscalControlVersionID, bool testMode)
        => $"{NIF}-{(int)fiscalControlVersionID}-{testMode}";

    /// <summary>
    /// A linear scan that returns the first match in dictionary enumeration order, ignoring test
    /// mode. The version is compared as computed for the current local date.
    /// </summary>
    private SellerInfo? GetSellerInfo(string NIF, FiscalControlVersionID fiscalControlVersionID)
    {
        var fechaActual = timeProvider.GetLocalNow().DateTime;

        foreach (var dto in TaxSystemDtoDictionary.Values)
        {
            if (dto.SellerInfo.SellerNIF == NIF &&
                dto.SellerInfo.FiscalControlVersionID(fechaActual) == fiscalControlVersionID)
                return dto.SellerInfo;
        }
        return null;
    }
}
