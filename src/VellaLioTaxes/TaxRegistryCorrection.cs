/*
 * Pairs a record identifier with the identifier of a tax registry.
 */
using VellaLio.Infrastructure;

namespace VellaLio.Taxes;

public class TaxRegistryCorrection
{
    public int ID { get; set; }
    public int TaxRegistryId { get; set; }
}
