/*
 * Validates the epígrafe codes on a SellerInfo: for issuer types Undefined and DefinedByCustomer,
 * ES_BI_EpigrafePorDefecto must be non-blank and present in
 * ES_BI.Epigrafe_Set.CodigosEpigrafesEstaticos, and the method returns as soon as that check
 * fails. Any other issuer type passes with Result.OK_static.
 */
using System;
using System.Linq;
using VellaLio.Infrastructure;


namespace VellaLio.Taxes
{
    #region ValidacionPeticion
    internal static class FunctionExtensions
    {
        public static Result ValidateAgentIxverentorIdentification(SellerInfo c)
        {
            switch (c.Type)
            {
                case InvoiceIssuerType.Undefined:
                case InvoiceIssuerType.DefinedByCustomer:
                    if (string.IsNullOrWhiteSpace(c.ES_BI_EpigrafePorDefecto))
                        return Resources.Error_Epigrafe_Vacio.ToResult<FiscalControlVersionID>();

                    if (!ES_BI.Epigrafe_Set.CodigosEpigrafesEstaticos.Contains(c.ES_BI_EpigrafePorDefecto))
                        return Resources.Error_Epigrafe(c.ES_BI_EpigrafePorDefecto).ToResult<FiscalControlVersionID>();

                    if (c.ListaDepartamentoEpigrafe != null)
                    {
                        // Every ListaDepartamentoEpigrafe entry is checked before returning, so
                        // one failing result can carry several messages. A null list is skipped,
                        // and an empty one adds no errors.
                        var builder = new ResultBuilder();
                        foreach (var departamentoEpigrafe in c.ListaDepartamentoEpigrafe)
                        {
                            if (string.IsNullOrWhiteSpace(departamentoEpigrafe.Epigrafe))
                                builder.Add(Resources.Error_Epigrafe_Vacio);
                            else if (!ES_BI.Epigrafe_Set.CodigosEpigrafesEstaticos.Contains(departamentoEpigrafe.Epigrafe))
                                builder.Add(Resources.Error_Epigrafe(departamentoEpigrafe.Epigrafe));

                        }
                        if (builder.HasErrors)
                            return builder.ToNoValueResult<FiscalControlVersionID>();

                    }
                    // Reached only when the default code and every department code passed.
                    break;

            }


            return Result.OK_static;
        }
    }
    #endregion
}
