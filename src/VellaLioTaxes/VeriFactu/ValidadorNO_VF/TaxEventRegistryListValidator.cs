/*
 * Walks a set of stored event registries in ascending ID order, unzipping each one into a
 * RegistroEvento and an XmlDocument. ReadNext moves the current pair into previous before loading
 * the next one. Validate drives that loop and passes each record, with its predecessor, to
 * TaxEventRegistry.ValidateIntegrity, collecting every anomaly returned.
 */
using VellaLio.Taxes.Verifactu.RegistroEventos;
using System.Collections.Generic;

namespace VellaLio.Taxes.VeriFactu.ValidadorNO_VF
{
    public class TaxEventRegistryListValidator : ReaderCursor<RegistroEvento>
    {
        private readonly Stack<TaxEventRegistry> stackTaxEventRegistryToCheck;

        public TaxEventRegistryListValidator(IEnumerable<TaxEventRegistry> listTaxEventRegistry)
        {
            // Stack pushes the items in enumeration order, so sorting by descending ID puts the
            // lowest ID on top. For example, IDs 3, 1, 2 are pushed as 3, 2, 1 and then popped as
            // 1, 2, 3.
            stackTaxEventRegistryToCheck = new Stack<TaxEventRegistry>(listTaxEventRegistry.OrderByDescending(c => c.ID));
        }

        public override bool ReadNext()
        {
            // A null current registry marks the first read; later calls take the else branches.
            if (currentRegistry == null) // first time
            {
                // Evita Pop() de pila vacía en la primera lectura
                if (stackTaxEventRegistryToCheck.Count == 0)
                {
                    return false;
                }

                var first = stackTaxEventRegistryToCheck.Pop();
                currentRegistry = XmlUtils.XmlDocumentZipToObject<RegistroEvento>(first.XmlZipRegistry);
                currentXmlDoc = XmlUtils.XmlDocumentZipToXmlDocument(first.XmlZipRegistry);

                // The first record has no predecessor, so the chain checks receive null for
                // previous.
                previousRegistry = null;
                previousXmlDoc = null;
            }
            else if (stackTaxEventRegistryToCheck.Count == 0)
            {
                return false; // no more events
            }
            else
            {
                // Mueve el actual a "previous" ANTES de reemplazar el current
                previousRegistry = currentRegistry;
                previousXmlDoc = currentXmlDoc;

                var next = stackTaxEventRegistryToCheck.Pop();
                if (next == null)
                {
                    return false;
                }

                // The same zipped payload is decoded twice, once into the typed object and once
                // into the raw XmlDocument that the integrity check also receives.
                currentRegistry = XmlUtils.XmlDocumentZipToObject<RegistroEvento>(next.XmlZipRegistry);
                currentXmlDoc = XmlUtils.XmlDocumentZipToXmlDocument(next.XmlZipRegistry);

                // Si no se pudo deserializar, devolvemos false
                return currentRegistry != null && currentXmlDoc != null;
            }

            return true;
        }


        //METHOD TO STORE ALL ANOMALIES IN LIST
        public IEnumerable<TaxEventRegistryAnomaly> ValidateAll()
        {
            // Combines all four validation flags into a single bitmask request.
            return Validate(ValidationProceses.SelfHash | ValidationProceses.SelfSignature | ValidationProceses.ChainInfo | ValidationProceses.ChainDates);
        }

        //METHOD TO STORE DIFFERENT ANOMALIES BY TYPE IN LIST
        public IEnumerable<TaxEventRegistryAnomaly> Validate(ValidationProceses validationToDo)
        {
                // The cursor is advanced here rather than reset, so a second call on the same
                // instance continues from where the last run stopped.
                if (ReadNext() == false)
                {
                    return Array.Empty<TaxEventRegistryAnomaly>();
                }
            var taxAnomaly = new List<TaxEventRegistryAnomaly>();
            do
            {
                if (CurrentRegistry != null)
                {
                   // Each record is checked against the one read before it, which is null only for
                   // the first.
                   var validationResults = TaxEventRegistry.ValidateIntegrity(validationToDo, PreviousRegistry, CurrentXmlDoc, CurrentRegistry);
                    taxAnomaly.AddRange(validationResults);
                }
            } while (ReadNext());
            return taxAnomaly;

        }
    }
}
