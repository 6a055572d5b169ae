using VellaLio.Infrastructure;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.TicketBAI;
using VellaLio.Taxes.Validators;

namespace VellaLio.Taxes.TicketBAI
{
    public class TicketBaiValidator : FiscalDocumentValidator
    {
        #region Protected methods

        protected override IEnumerable<Result> ValidateHeaderRules(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
        {
            if (fiscalDocument.InvoicingInformation == null)
                yield break;

            yield return Check_OPERACION_EN_RECARGO_NOk(fiscalDocument, fiscalDocument.InvoicingInformation);
            yield return Check_LIMITE_FRA_SIMPLIFICADA(fiscalDocument, fiscalDocument.InvoicingInformation);
        }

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
            if (c.ReadOnlyBreakdown.Any(c => c.TaxModeID == ModoOperacionIvaID.OPERACIONES_EN_RE)) //Si es igual a 50, estamos hablando de operaciones de recargo de equivalencia
            {
                return n.FiscalDocumentTypeID switch
                {
                    FiscalDocumentTypeID.Factura => Result.OK_static,
                    FiscalDocumentTypeID.FacturaRectificativa => Result.OK_static,
                    FiscalDocumentTypeID.FacturaRectificativaSimplificada => Result.OK_static,
                    FiscalDocumentTypeID.FacturaSimplificada => Result.OK_static,
                    FiscalDocumentTypeID.FacturaSimplificadaRectificativa => Result.OK_static,
                    FiscalDocumentTypeID.FacturaSimplificadaSustitutiva => Result.OK_static,
                    FiscalDocumentTypeID.FacturaSustitutiva => Result.OK_static,
                    _ => Resources.Error_CalificacionOperacionS2.ToResult()
                };
            }
            return Result.OK_static;
        }

        private static Result Check_LIMITE_FRA_SIMPLIFICADA(FiscalDocument c, InvoicingInfo n)
        {
            if (n.FiscalDocumentTypeID.EsFraSimplificada())
            {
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
            if (!RegimenTributarioCompatibleConPropositoOperacion(c.TaxRegime))
                return Resources.Error_RegimenIncompatible(c.TaxRegime.UserDescription()).ToResult();

            return Result.OK_static;
        }

        private static Result ValidateModoIvaCompatibility(TaxBreakdownItem c)
        {
            if (!ModoOperacionIvaCompatiblePropositoOperacion(c.TaxModeID))
                return Resources.Error_ModoIvaIncompatible(c.TaxModeID.UserDescription()).ToResult();

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_01_GENERAL(TaxBreakdownItem c)
        {
            if (c.TaxRegime == RegimenIvaID.RegimenGeneral)
                if (c.TaxModeID == ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_21 || c.TaxModeID == ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_22)
                    return Resources.Error_EnRegimenGeneralNoE2niE3.ToResult();

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_03_REBU(TaxBreakdownItem c)
        {
            if (c.TaxRegime == RegimenIvaID.RegimenOrdenadoBienesUsados)
                if (c.TaxModeID != ModoOperacionIvaID.OPERACIONES_SUJETAS_P_REP_DINV)
                    return Resources.Error_ClaveRegimen03_REBU.ToResult();

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_04_ORO(TaxBreakdownItem c)
        {
            if (c.TaxRegime == RegimenIvaID.RegimenOrdenadoObjetosOro)
                if (c.TaxModeID != ModoOperacionIvaID.OPERACIONES_EN_RE && c.TaxModeID.IsExemption() == false)
                    return Resources.Error_ClaveRegimen04_OroInversion.ToResult();

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_07_BASIC_7(TaxBreakdownItem c)
        {
            if (c.TaxRegime == RegimenIvaID.RegimenCriterioCaja)
            {
                var modoIva = c.TaxModeID;
                if (modoIva is not (ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_21
                                 or ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_22
                                 or ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_23_24
                                 or ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_25
                                 or ModoOperacionIvaID.OPERACIONES_EXENTAS_DONDE_CORRESPONDA
                                 or ModoOperacionIvaID.OPERACIONES_EN_RE
                                 or ModoOperacionIvaID.OPERACIONES_NO_SUJETAS_LOC_REGLAS
                                 or ModoOperacionIvaID.OPERACIONES_DESTINO_CANARIAS
                                 or ModoOperacionIvaID.OPERACIONES_DESTINO_CEUTA
                                 or ModoOperacionIvaID.OPERACIONES_DESTINO_MELILLA))
                    return Resources.Error_ClaveRegimen07_CriterioCaja.ToResult();
            }

            return Result.OK_static;
        }

        private static Result Check_CLAVE_REGIMEN_08_IGIC_IPSI(TaxBreakdownItem c)
        {
            if (c.TaxRegime == RegimenIvaID.IGIC_IPSI)
                if (c.TaxModeID != ModoOperacionIvaID.OPERACIONES_DESTINO_CANARIAS)
                    return Resources.Error_ClaveRegimenn08_IGIC_IPSI.ToResult();

            return Result.OK_static;
        }

        private static bool RegimenTributarioCompatibleConPropositoOperacion(RegimenIvaID tributo)
        {
            switch (tributo)
            {
                case RegimenIvaID.ActividadesAgrenasPesca:
                case RegimenIvaID.IGIC_IPSI:
                case RegimenIvaID.RecargoEquivalencia:
                case RegimenIvaID.RegimenGeneral:
                case RegimenIvaID.RegimenOrdenadoBienesUsados:
                case RegimenIvaID.RegimenOrdenadoObjetosArte:
                case RegimenIvaID.RegimenOrdenadoObjetosColeccion:
                case RegimenIvaID.RegimenOrdenadoObjetosAntiguedad:
                case RegimenIvaID.RegimenOrdenadoObjetosOro:
                case RegimenIvaID.RegimenOrdenadoAgenciasViaje:
                case RegimenIvaID.RegimenOrdenadoSegundaManoAutos:
                case RegimenIvaID.RegimenOrdenadoSegundaManoMotos:
                case RegimenIvaID.RegimenOrdenadoSegundaManoBarco:
                case RegimenIvaID.RegimenOrdenadoSegundaManoAvion:
                case RegimenIvaID.RegimenOrdenadoSegundaManoBienesInmuebles:
                case RegimenIvaID.RegimenModificacionAlteracionBienes:
                case RegimenIvaID.RegimenCriterioCaja:
                    return true;

                default: return false;
            }
        }

        private static bool ModoOperacionIvaCompatiblePropositoOperacion(ModoOperacionIvaID modoOperacion)
        {
            switch (modoOperacion)
            {
                case ModoOperacionIvaID.OPERACIONES_SUJETAS_P_REP_DINV:
                case ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_20:
                case ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_21:
                case ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_22:
                case ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_23_24:
                case ModoOperacionIvaID.OPERACIONES_EXENTAS_ART_25:
                case ModoOperacionIvaID.OPERACIONES_EXENTAS_DONDE_CORRESPONDA:
                case ModoOperacionIvaID.OPERACIONES_NO_SUJETAS_ART_7_14:
                case ModoOperacionIvaID.OPERACIONES_EN_RE:
                case ModoOperacionIvaID.OPERACIONES_NO_SUJETAS_LOC_REGLAS:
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
