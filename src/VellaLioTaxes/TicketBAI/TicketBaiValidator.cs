/*
 * Runs TicketBAI-specific checks as a subclass of FiscalDocumentValidator, through two overridden
 * hooks: one for document-level header rules and one for rules on each tax breakdown item. Each
 * private check returns Result.OK_static when it passes, or an error Result built from a Resources
 * message when it fails. Both hooks are lazy iterators, so a check runs only when the caller
 * enumerates up to it. Header checks compare the invoicing document type with its breakdown totals
 * and modes, while item checks limit which VAT operation modes each tax regime may use.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.TicketBAI;
using VellaLio.Taxes.Validators;

namespace VellaLio.Taxes.TicketBAI
{
    public class TicketBaiValidator : FiscalDocumentValidator
    {
        #region Protected methods

        /// <summary>
        /// Yields one Result per header rule, including OK ones, so the caller has to pick out the
        /// failures itself.
        /// </summary>
        protected override IEnumerable<Result> ValidateHeaderRules(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
        {
            // Both header checks read the invoicing info, so a document without it produces an
            // empty sequence instead of failing.
            if (fiscalDocument.InvoicingInformation == null)
                yield break;

            yield return Check_OPERACION_EN_RECARGO_NOk(fiscalDocument, fiscalDocument.InvoicingInformation);
            yield return Check_LIMITE_FRA_SIMPLIFICADA(fiscalDocument, fiscalDocument.InvoicingInformation);
        }

        /// <summary>
        /// Yields seven Results for every breakdown item, including OK ones. An item can fail
        /// several rules at once, for example both the regime whitelist and a regime-specific rule.
        /// </summary>
        protected override IEnumerable<Result> ValidateBreakdownItemRules(TaxBreakdownItem taxBreakdownItem)
        {
            yield return ValidateRegimenIvaCompatibility(taxBreakdownItem);
            yield return ValidateModoIvaCompatibility(taxBreakdownItem);
            yield return Check_CLAVE_REGIMEN_01_GENERAL(taxBreakdownItem);
            yield return Check_CLAVE_REGIMEN_03_REBU(taxBreakdownItem);
            yield return Check_CLAVE_REGIMEN_04_ORO(taxBreakdownItem);
            yield return Check_CLAVE_REGIMEN_07_BASIC_7(taxBreakdownItem);
            yield return Check_CLAVE_REGIMEN_08_IGIC_IPSI(taxBreakdownItem);
        }
        #endregion

        #region Private Methods        

        private static Result Check_OPERACION_EN_RECARGO_NOk(FiscalDocument c, InvoicingInfo n)
        {
            // A single matching item anywhere in the breakdown is enough to restrict the document
            // type.
            if (c.ReadOnlyBreakdown.Any(c => c.TaxModeID == ModoOperacionIvaID.T50_NoExentaConInversionSujetoPasivo)) //Si es igual a 50, estamos hablando de operaciones de recargo de equivalencia
            {
                // Only the listed document types pass. Any other type combined with a mode-50 item
                // yields Error_CalificacionOperacionS2.
                return n.FiscalDocumentTypeID switch
                {
                    FiscalDocumentTypeID.FacturaCompleta => Result.OK_static,
                    FiscalDocumentTypeID.FacturaRectif => Result.OK_static,
                    FiscalDocumentTypeID.FacturaRectificativaSimplificada => Result.OK_static,
                    FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada => Result.OK_static,
                    FiscalDocumentTypeID.FacturaRectifDeFraSimplif => Result.OK_static,
                    FiscalDocumentTypeID.FacturaSimplificadaSustitutiva => Result.OK_static,
                    FiscalDocumentTypeID.FacturaSustitutiva => Result.OK_static,
                    _ => Resources.Error_CalificacionOperacionS2.ToResult()
                };
            }
            return Result.OK_static;
        }

        private static Result Check_LIMITE_FRA_SIMPLIFICADA(FiscalDocument c, InvoicingInfo n)
        {
            // Documents that EsFraSimplificada does not treat as simplified skip the total check
            // and pass.
            if (n.FiscalDocumentTypeID.EsFraSimplificada())
            {
                // Adds base plus fee across all items. For example, items of 2000 + 420 and 500 +
                // 105 give 3025, which fails. A total of exactly 3000 passes because the
                // comparison is strict.
                decimal base_mas_cuota = 0.0m;

                foreach (TaxBreakdownItem item in c.ReadOnlyBreakdown)
                {
                    base_mas_cuota += item.TaxBase + item.TaxFee;
                }

                if (base_mas_cuota > 3000m)
                {
                    return Resources.Error_LimiteFraSimplif.ToResult();
                }
            }
            return Result.OK_static;
        }

        private static Result ValidateRegimenIvaCompatibility(TaxBreakdownItem c)
        {
            // Regimes missing from the whitelist fail, and the message names the regime through
            // its UserDescription.
            if (!RegimenTributarioCompatibleConPropositoOperacion(c.TaxRegime))
                return Resources.Error_RegimenIncompatible(c.TaxRegime.UserDescription()).ToResult();

            return Result.OK_static;
        }

        private static Result ValidateModoIvaCompatibility(TaxBreakdownItem c)
        {
            // Same pattern as the regime check, but against the whitelist of operation modes.
            if (!ModoOperacionIvaCompatiblePropositoOperacion(c.TaxModeID))
                return Resources.Error_ModoIvaIncompatible(c.TaxModeID.UserDescription()).ToResult();

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_01_GENERAL(TaxBreakdownItem c)
        {
            // Under the general regime, modes 02 and 03 fail and every other mode passes this
            // rule.
            if (c.TaxRegime == RegimenIvaID.T01_RegimenGeneral)
                if (c.TaxModeID == ModoOperacionIvaID.T02_ExentaPorArt21 || c.TaxModeID == ModoOperacionIvaID.T03_ExentaPorArt22)
                    return Resources.Error_EnRegimenGeneralNoE2niE3.ToResult();

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_03_REBU(TaxBreakdownItem c)
        {
            // Regime 03 accepts only mode T00, so any other mode fails, even one that is on the
            // mode whitelist.
            if (c.TaxRegime == RegimenIvaID.T03_BienesUsadosArteColeccion)
                if (c.TaxModeID != ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo)
                    return Resources.Error_ClaveRegimen03_REBU.ToResult();

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_04_ORO(TaxBreakdownItem c)
        {
            // Regime 04 passes with mode T50 or with any mode that IsExemption reports as an
            // exemption.
            if (c.TaxRegime == RegimenIvaID.T04_OroInversion)
                if (c.TaxModeID != ModoOperacionIvaID.T50_NoExentaConInversionSujetoPasivo && c.TaxModeID.IsExemption() == false)
                    return Resources.Error_ClaveRegimen04_OroInversion.ToResult();

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_07_BASIC_7(TaxBreakdownItem c)
        {
            if (c.TaxRegime == RegimenIvaID.T07_CriterioCaja)
            {
                var modoIva = c.TaxModeID;
                // Regime 07 uses its own whitelist. T00, T01 and T1001 are accepted by the general
                // mode check but fail here.
                if (modoIva is not (ModoOperacionIvaID.T02_ExentaPorArt21
                                 or ModoOperacionIvaID.T03_ExentaPorArt22
                                 or ModoOperacionIvaID.T04_ExentaPorArt23
                                 or ModoOperacionIvaID.T06_ExentaPorArt25
                                 or ModoOperacionIvaID.T30_ExentaPorOtros
                                 or ModoOperacionIvaID.T50_NoExentaConInversionSujetoPasivo
                                 or ModoOperacionIvaID.T1002_NoSujetaRL
                                 or ModoOperacionIvaID.OPERACIONES_DESTINO_CANARIAS
                                 or ModoOperacionIvaID.OPERACIONES_DESTINO_CEUTA
                                 or ModoOperacionIvaID.OPERACIONES_DESTINO_MELILLA))
                    return Resources.Error_ClaveRegimen07_CriterioCaja.ToResult();
            }

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_08_IGIC_IPSI(TaxBreakdownItem c)
        {
            // Regime 08 accepts only the Canarias destination mode, so the Ceuta and Melilla
            // destination modes fail here.
            if (c.TaxRegime == RegimenIvaID.T08_IPSI_IGIC)
                if (c.TaxModeID != ModoOperacionIvaID.OPERACIONES_DESTINO_CANARIAS)
                    return Resources.Error_ClaveRegimenn08_IGIC_IPSI.ToResult();

            return Result.OK_static;
        }

        /// <summary>
        /// Returns true only for the regimes listed. Any other value, including one not declared in
        /// the enum, falls to false.
        /// </summary>
        private static bool RegimenTributarioCompatibleConPropositoOperacion(RegimenIvaID tributo)
        {
            switch (tributo)
            {
                case RegimenIvaID.T19_RegimenEspecialAgriculturaGanaderiaPesca:
                case RegimenIvaID.T08_IPSI_IGIC:
                case RegimenIvaID.T51_OperacionesEnRecargoDeEquivalencia:
                case RegimenIvaID.T01_RegimenGeneral:
                case RegimenIvaID.T03_BienesUsadosArteColeccion:
                case RegimenIvaID.RegimenOrdenadoObjetosArte:
                case RegimenIvaID.RegimenOrdenadoObjetosColeccion:
                case RegimenIvaID.RegimenOrdenadoObjetosAntiguedad:
                case RegimenIvaID.T04_OroInversion:
                case RegimenIvaID.T05_AgenciasViaje:
                case RegimenIvaID.RegimenOrdenadoSegundaManoAutos:
                case RegimenIvaID.RegimenOrdenadoSegundaManoMotos:
                case RegimenIvaID.RegimenOrdenadoSegundaManoBarco:
                case RegimenIvaID.RegimenOrdenadoSegundaManoAvion:
                case RegimenIvaID.RegimenOrdenadoSegundaManoBienesInmuebles:
                case RegimenIvaID.RegimenModificacionAlteracionBienes:
                case RegimenIvaID.T07_CriterioCaja:
                    return true;

                default: return false;
            }
        }

        /// <summary>
        /// Accepts the thirteen listed modes. A mode can pass here and still be rejected by a
        /// regime-specific rule, so both results are reported separately.
        /// </summary>
        private static bool ModoOperacionIvaCompatiblePropositoOperacion(ModoOperacionIvaID modoOperacion)
        {
            switch (modoOperacion)
            {
                case ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo:
                case ModoOperacionIvaID.T01_ExentaPorArt20:
                case ModoOperacionIvaID.T02_ExentaPorArt21:
                case ModoOperacionIvaID.T03_ExentaPorArt22:
                case ModoOperacionIvaID.T04_ExentaPorArt23:
                case ModoOperacionIvaID.T06_ExentaPorArt25:
                case ModoOperacionIvaID.T30_ExentaPorOtros:
                case ModoOperacionIvaID.T1001_NoSujetaOT:
                case ModoOperacionIvaID.T50_NoExentaConInversionSujetoPasivo:
                case ModoOperacionIvaID.T1002_NoSujetaRL:
                case ModoOperacionIvaID.OPERACIONES_DESTINO_CANARIAS:
                case ModoOperacionIvaID.OPERACIONES_DESTINO_CEUTA:
                case ModoOperacionIvaID.OPERACIONES_DESTINO_MELILLA:
                    return true;

                default:
                    return false;
            }
        }
        #endregion
    }
}
