/*
 * Base class for fiscal document validation. Validate runs the subclass's header rules first, then
 * the breakdown-item rules for each item in ReadOnlyBreakdown, and returns the first result that
 * has errors.
 */
using System.Collections.Generic;
using VellaLio.Infrastructure;

namespace VellaLio.Taxes.Validators
{
    /// <summary>
    /// Validator class for FisalDocuments
    /// </summary>
    public abstract class FiscalDocumentValidator
    {

        protected abstract IEnumerable<Result> ValidateHeaderRules(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO);
        protected abstract IEnumerable<Result> ValidateBreakdownItemRules(TaxBreakdownItem taxBreakdownItem);

        public Result Validate(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
        {
            foreach(var result in ValidateHeaderRules(fiscalDocument, taxSystemDTO))
            {
                if(result.HasErrors) return result;
            }

            // Breakdown rules run only after every header result is free of errors. An empty
            // breakdown goes straight to OK.
            foreach (var taxBreakdownItem in fiscalDocument.ReadOnlyBreakdown)
                foreach (var result in ValidateBreakdownItemRules(taxBreakdownItem))
                {
                    if (result.HasErrors) return result;
                }

            return Result.OK_static;
        }
    }
}
