/*
 * Keeps one seller's chaining tax-event info in memory and writes it into a caller-supplied
 * dictionary keyed by seller NIF. SaveChanges stores the current ChainingInfo under SellerNIF, and
 * Dispose resets the fields and releases the dictionary.
 */
using VellaLio.Infrastructure;

namespace VellaLio.Taxes.TaxSystem;

public class ChainingTaxEventInfoContextMemory : IChainingTaxEventInfoContext
{
    /// <summary>
    /// This dictionary is the shared store. SaveChanges mutates this same instance, so saved values
    /// are visible to whoever supplied it.
    /// </summary>
    public required Dictionary<string, VellaLio.Taxes.Shared.ChainingTaxEventInfo> ChainingInfoByNIF;

    public required string InstallationID
    {
        get => _installationID;
        set => _installationID = value;
    }

    private string _installationID = "";

    public required string SellerNIF 
    {
        get => _sellerNIF;
        set => _sellerNIF = value;
    }

    private string _sellerNIF = "";

    public required Shared.ChainingTaxEventInfo? ChainingInfo  
    {
        get => _chainingInfo;
        set => _chainingInfo = value;
    }
    private Shared.ChainingTaxEventInfo? _chainingInfo;
    
    public Result SaveChanges()
    {
        // It is null once Dispose has run. SaveChanges then does nothing but still reports OK.
        if (ChainingInfoByNIF is not null)
        {
            // A null value is not saved, and any earlier entry for the seller stays unchanged.
            if (this.ChainingInfo is not null)
            {
                // Overwrites the seller's entry if present, otherwise adds it; either way one
                // entry per NIF.
                if (ChainingInfoByNIF.ContainsKey(SellerNIF))
                    ChainingInfoByNIF[SellerNIF] =  ChainingInfo!;
                else
                    ChainingInfoByNIF.Add(SellerNIF, ChainingInfo!);
            }   
        }
        return Result.OK_static;
    }


    public void Dispose()
    {
        InstallationID = "";
        SellerNIF = "";
        ChainingInfo = null;
        // Saved entries survive in the caller's dictionary; only this object's reference is
        // cleared.
        ChainingInfoByNIF = null!;
    }
}
