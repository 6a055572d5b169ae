// Interfaces that VellaLioTaxes and RenverelNet name but no file of Back end declares.
// Written from their implementations (TaxSystem/*Memory.cs, EntityFramework/TaxRegistryListContextFake.cs,
// RenverelNet's Renverel_Net contexts and TaxSystemManagerDependencies) and from TaxSystemManager's calls.
using VellaLio.Infrastructure;
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.TaxSystem;

/// <summary>Chain of invoice records of one seller: the last record's data, kept where the caller keeps it.</summary>
public interface IChainingInfoContext : IDisposable
{
    string InstallationID { get; }
    string SellerNIF { get; }
    ChainingInfo? ChainingInfo { get; set; }
    Result SaveChanges();
}

/// <summary>Chain of event records of one seller.</summary>
public interface IChainingTaxEventInfoContext : IDisposable
{
    string InstallationID { get; }
    string SellerNIF { get; }
    ChainingTaxEventInfo ChainingInfo { get; set; }
    Result SaveChanges();
}

/// <summary>A loaded list of invoice records, saved back with SaveChanges.</summary>
public interface ITaxRegistryListContext : IDisposable
{
    List<TaxRegistry>? TaxRegistryList { get; }
    Result SaveChanges();
}

/// <summary>A loaded list of event records, saved back with SaveChanges.</summary>
public interface ITaxEventRegistryListContext : IDisposable
{
    List<TaxEventRegistry> TaxEventRegistryList { get; }
    Result SaveChanges();
}

/// <summary>Where a TaxSystemManager loads and stores its records.</summary>
public interface ITaxSystemManagerDependencies
{
    ICmdSerialization Serialization { get; }
    Result<IChainingInfoContext> ChainingInfo_DB_Load(string installationID, string sellerNIF);
    Result<IChainingTaxEventInfoContext> ChainingTaxEventInfo_DB_Load(string installationID, string sellerNIF);
    Result TaxRegistry_DB_Add(TaxRegistry registry);
    Result<ITaxRegistryListContext> TaxRegistry_DB_Load(bool tracking, string sellerNIF, bool? pending, TaxSendingMode? taxSendingMode, string ownerID, string serie, DateTime? initialDateTime, DateTime? finalDateTime, int id_Exacto, string codigoRequerimiento, string installationID = null);
    void EventInfoToUI(List<string> eventInfoList);
    Result TaxEventRegistry_DB_Add(TaxEventRegistry taxEventRegistry);
    Result<ITaxEventRegistryListContext> TaxEventRegistry_DB_Load(bool loadEventRegistryList, string installationIdentifier, string sellerNIF, DateTime? startTimestamp, DateTime? endTimestamp, int idTaxEventRegistry, TaxEventType? eventype, bool last);
    Result<TaxEventInfoSummary> Summary_DB_Load(string installationID, string sellerNIF, DateTime fechaInicial, DateTime fechaFinal);
}
