/*
 * Walks a set of tax registries in ascending ID order, unzipping each stored XML into both a typed
 * alta record and an XML document, and checks each record against the one read before it. ReadNext
 * moves the cursor and shifts the current pair into the previous slots; Validate drives ReadNext
 * to the end and gathers the anomalies ValidateIntegrity reports.
 */
using VellaLio.Taxes.Schemas.VeriFactu_1_0_1;
using VellaLio.Infrastructure.EFCore.Mapping;

namespace VellaLio.Taxes.VeriFactu.ValidadorNO_VF;

public class TaxRegistryListValidator : ReaderCursor<RegistroFacturacionAltaType>
{
    #region Constructor
    public TaxRegistryListValidator(IEnumerable<TaxRegistry> listTaxRegistry)
    {
        // Building the stack from descending IDs leaves the lowest ID on top, so pops yield
        // ascending IDs; e.g. IDs 3, 1, 2 pop as 1, 2, 3.
        stack = new Stack<TaxRegistry>(listTaxRegistry.OrderByDescending(c => c.ID));
    }
    private readonly Stack<TaxRegistry> stack;
    #endregion
    public override bool ReadNext()
    {
        // While no current record exists, including right after one that failed to deserialize,
        // this branch starts a fresh chain with no previous record.
        if (currentRegistry is null)
        {
            if (stack.Count == 0)
            {
                return false;
            }
            else
            {
                var taxRegistry = stack.Pop();
                currentRegistry = taxRegistry.XmlZipRegistry.XmlDocumentZipToObject<RegistroFacturacionAltaType>();
                currentXmlDoc = (taxRegistry.XmlZipRegistry ?? []).XmlDocumentZipToXmlDocument();
            }
            previousRegistry = null;
            previousXmlDoc = null;
            return CurrentRegistry != null;
        }

        try
        {
            if (stack.Count == 0) return false;
            var taxRegistry = stack.Pop();
            if (taxRegistry is null) return false;
            previousRegistry = currentRegistry;
            previousXmlDoc = currentXmlDoc;
            currentRegistry = (taxRegistry.XmlZipRegistry ?? []).XmlDocumentZipToObject<RegistroFacturacionAltaType>();
            currentXmlDoc = (taxRegistry.XmlZipRegistry ?? []).XmlDocumentZipToXmlDocument();
            // Success depends on the XML document, so a record that is null here still counts as
            // read and is then skipped by Validate.
            return CurrentXmlDoc != null;

        }
        catch (Exception)
        {
            // Any failure while unzipping or parsing ends the walk.
            return false;
        }
    }

    #region Validate methods
    /// <summary>
    /// This method validates the list of TaxRegistry, checking the hash and signature of each registry. If the registry is not valid, it adds a TaxRegistryAnomaly to the returned list.
    /// </summary>
    public IEnumerable<TaxRegistryAnomaly> ValidateAll() =>
      Validate(ValidationProceses.SelfHash | ValidationProceses.SelfSignature | ValidationProceses.ChainInfo | ValidationProceses.ChainDates);
    public IEnumerable<TaxRegistryAnomaly> Validate(ValidationProceses validationToDo)
    {
        // The stack is consumed, so a second call on the same instance returns an empty list.
        if (!ReadNext()) return [];
        var validationList = new List<TaxRegistryAnomaly>();
        while (true)
        {
            if (CurrentRegistry is not null)
            {
                var anomalyList = TaxRegistry.ValidateIntegrity(validationToDo, PreviousRegistry, CurrentXmlDoc, CurrentRegistry);
                validationList.AddRange(anomalyList);
            }
            if (!ReadNext())
                break;
        }

        return validationList;
    }
    #endregion
}
