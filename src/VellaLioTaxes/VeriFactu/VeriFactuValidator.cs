/*
 * Supplies the header and breakdown-item rules for VeriFactu fiscal documents through two
 * overrides of the base validator. Both are lazy iterators: each rule runs only when the caller
 * enumerates it and yields exactly one Result, either OK or an error from Resources. The static
 * helpers test numeric regime and operation-mode codes, the document type and the invoice total.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.Ticketbai;
using VellaLio.Taxes.Validators;
using VellaLio.Taxes.ES;

namespace VellaLio.Taxes.VeriFactu;

    public class VeriFactuValidator : FiscalDocumentValidator
    {
    protected override IEnumerable<Result> ValidateHeaderRules(FiscalDocument fiscalDocument, TaxSystemDTO TaxSystemDTO)
    {
        // A missing invoicing block or tax system produces an empty sequence, not an error result.
        if (fiscalDocument.InvoicingInformation == null || TaxSystemDTO == null)
        {
            yield break;
        }
        // When both inputs are present the header always produces exactly three results, in this
        // order.
        yield return IdVeriFactu(TaxSystemDTO);

        yield return EsTicketbai_CalificacionOperacionRecargoEquivalencia(fiscalDocument, fiscalDocument.InvoicingInformation);
        yield return EsTicketbai_InvalidaCuantiaSiFraSimplificada(fiscalDocument, fiscalDocument.InvoicingInformation);
    }

    /// <summary>
    /// Produces seven results per breakdown item; the trailing numbers mark each rule's position in
    /// the sequence.
    /// </summary>
    protected override IEnumerable<Result> ValidateBreakdownItemRules(TaxBreakdownItem taxBreakdownItem)
        {
        yield return EsTicketbai_RegimenIvaDebeSerV2(taxBreakdownItem);                             //0
        yield return EsTicketbai_ModoOperacionIvaDebeSerV2(taxBreakdownItem);                       //1
        yield return EsTicketbai_ClaveRegimen01DebeRegimenGeneral(taxBreakdownItem);                //2
        yield return EsTicketbai_ClaveRegimen03_ServiciosRestaurantybebidas(taxBreakdownItem);      //3
        yield return EsTicketbai_ClaveRegimen04_OroInversión(taxBreakdownItem);                     //4
        yield return EsTicketbai_ClaveRegimen07_CriterioCaja(taxBreakdownItem);                     //5
        yield return EsTicketbai_ClaveRegimenn08_IGIC_IPSI(taxBreakdownItem);                       //6
        }

    // 1. “Formato IDVeriFactu”
    // https://www.agenciatributaria.es/AEAT.sede/Satic/Facturacion_electronica_veri-factu_V1_0_Castellano.pdf 
    static private Result IdVeriFactu(TaxSystemDTO c)
    {
        // Any ID that is empty, whitespace or longer than two characters fails; for example, "A1"
        // passes and "ABC" fails.
        if (string.IsNullOrWhiteSpace(c.SoftwareInfo.VeriFactuID) || c.SoftwareInfo.VeriFactuID.Length > 2 )
        {
            return Resources.Error_FormatoVeriFactuID.ToResult();
        }
        return Result.OK_static;
    }


// 4 o 31. CalificacionOperacion (S2 para operaciones sin IVA en factuiras simplificadas)
    static private Result EsTicketbai_CalificacionOperacionRecargoEquivalencia(FiscalDocument c, InvoicingInfo n)
    {
        // 4 o 31. CalificacionOperacion (S2 para operaciones sin IVA en factuiras simplificadas)
        var m31 = 0 < c.ReadOnlyBreakdown.Where(p => p.TaxModeID == ModoOperacionIvaID.NoSujeto).Count();
        // Both switch branches return, so the loop body runs at most once. If no breakdown item is
        // NoSujeto, the method returns OK.
        while (m31)
        {
            switch (n.FiscalDocumentTypeID)
            {
                case FiscalDocumentTypeID.F1_Completa:
                case FiscalDocumentTypeID.F2_Simplificada:
                case FiscalDocumentTypeID.F2_2_Simplificada_Sustitutiva:
                case FiscalDocumentTypeID.F3_Sustituyente_Simplificada_Art:
                case FiscalDocumentTypeID.Retified_A:
                case FiscalDocumentTypeID.Retified_I:
                case FiscalDocumentTypeID.Retified_S:
                    return Result.OK_static;
                default:
                    return Resources.Error_CalificacionOperacionS2.ToResult();
            }
        }
        return Result.OK_static;
    }

    // 5 o 32. Máximo 3.000 € en factuiras simplificadas
    static private Result EsTicketbai_InvalidaCuantiaSiFraSimplificada(FiscalDocument c, InvoicingInfo n)
        {
        // The total is checked only for document types that EsFraSimplificada reports as
        // simplified.
        var esSimplificada = n.FiscalDocumentTypeID.EsFraSimplificada();
        if (esSimplificada)
        {
            decimal cuantia = 0;
            foreach (var item in c.ReadOnlyBreakdown)
            {
                // El total de la cuantía de la factura ha de ser inferior a 3.000€
                cuantia += item.TaxBase + item.TaxFee;
            }
            // The comparison is strict, so a total of exactly 3000 passes. For example, a base of
            // 2500 plus a fee of 525 gives 3025, which fails.
            if (cuantia > 3000)
            {
                return Resources.Error_LimiteFraSimplif.ToResult();
            }
        }
        return Result.OK_static;
    }

    static private Result EsTicketbai_RegimenIvaDebeSerV2(TaxBreakdownItem c)
    {
        if (!EsRegimenTicketbaiV2(c.TaxRegime))
        {
            return Resources.Error_RegimenIncompatible(VellaLio.Taxes.ES.RegimenIvaID_Extensions.UserDescription(c.TaxRegime)).ToResult();

        }
        return Result.OK_static;
    }
    static private Result EsTicketbai_ModoOperacionIvaDebeSerV2(TaxBreakdownItem c)
    {
        if (!EsModoOperacionTicketbaiV2(c.TaxModeID))
        {
            return Resources.Error_ModoIvaIncompatible(VellaLio.Taxes.ES.ModoOperacionIvaID_Extensions.UserDescription(c.TaxModeID)).ToResult();

        }
        return Result.OK_static;
    }


    // Si ClaveRegimen = 01 (tabla 268) -> preveer que el taxbreakdown.
    static private Result EsTicketbai_ClaveRegimen01DebeRegimenGeneral(TaxBreakdownItem c)
        {
        bool ok;
        var t = c.TaxRegime;
        // Only regime code 1 combined with mode code 2 or 3 fails. The break after the inner
        // switch leaves the outer one, so every other combination ends with ok true.
        switch ((int)t)
        {
            case 1:
            {
                switch ((int)c.TaxModeID)
                {
                        case 2:
                        case 3:
                    ok = false; break;
                default: ok = true; break;
            }
                    break;
                }
            default: ok = true; break;
        }
        while (!ok) { return Resources.Error_EnRegimenGeneralNoE2niE3.ToResult(); }
        return Result.OK_static;
    }

    static private Result EsTicketbai_ClaveRegimen03_ServiciosRestaurantybebidas(TaxBreakdownItem c)
    {
        // Si ClaveRegimen = 03 (tabla 268) -> preveer que el taxbreakdown.
        var t = c.TaxRegime;
        const int a = (int)RegimenIvaID.Prestacion_Servicios_Restauracion_Bebidas_REBU;  //'http://www.aeat.es/L017_TablasValores.TipoRegimenIVA.29/03/2013 11:25:59
        // Fails when the item uses this regime and its mode is anything other than Sujeto.
        while ((int)t == a && (c.TaxModeID != ModoOperacionIvaID.Sujeto))
        {
            return Resources.Error_ClaveRegimen03_REBU.ToResult();

        }
        return Result.OK_static;
    }

    static private Result EsTicketbai_ClaveRegimen04_OroInversión(TaxBreakdownItem c)
    {
        // Si ClaveRegimen = 04 (tabla 268) -> preveer que el taxbreakdown.
        var t = c.TaxRegime;
        const int a = (int)RegimenIvaID.OroInversion_DocFacturacion;  //'http://www.aeat.es/L017_TablasValores.TipoRegimenIVA.29/03/2013 11:25:59
        // For this regime the mode must be NoSujeto or an exemption; any other mode fails.
        while ((int)t == a && (c.TaxModeID != ModoOperacionIvaID.NoSujeto && !c.TaxModeID.IsExemption()))
        {
            return Resources.Error_ClaveRegimen04_OroInversion.ToResult();

        }
        return Result.OK_static;
    }

    static private Result EsTicketbai_ClaveRegimen07_CriterioCaja(TaxBreakdownItem c)
    {
        // Si ClaveRegimen = 07 (tabla 268) -> preveer que el taxbreakdown.
        var t = c.TaxRegime;
        const int a = (int)RegimenIvaID.RegimenCriterioCajaIVA;                                     //'http://www.aeat.es/L017_TablasValores.TipoRegimenIVA.29/03/2013 11:25:59
        while ((int)t == a)
        {
            bool ok;
            var m = (int)c.TaxModeID;
            // Under this regime, mode codes 2 to 6, NoSujeto and 1001 to 1004 fail. For example,
            // mode 1 passes and mode 1003 fails.
            if ((m >= 2 && m <= 6) || c.TaxModeID == ModoOperacionIvaID.NoSujeto || (m >= 1001 && m <= 1004))
            {
                ok = false;
            }
            else
            {
                ok = true;
                // The break leaves the outer loop and reaches the OK return.
                break;
            }
            while (!ok)
            {
                        return Resources.Error_ClaveRegimen07_CriterioCaja.ToResult();
                    }

            }
        return Result.OK_static;
    }

    static private Result EsTicketbai_ClaveRegimenn08_IGIC_IPSI(TaxBreakdownItem c)
    {
        // Si ClaveRegimen = 8 (tabla 268) -> preveer que el taxbreakdown.no tiene Moda Operacin Iva 1002
        var t = c.TaxRegime;
        const int a = (int)RegimenIvaID.Impuesto_Sustituido;                                        //'http://www.aeat.es/L017_TablasValores.TipoRegimenIVA.29/03/2013 11:25:59
        // Under this regime, every mode code except 1002 fails.
        while ((int)t == a && (int)c.TaxModeID != 1002)
        {
            return Resources.Error_ClaveRegimenn08_IGIC_IPSI.ToResult();
        }
        return Result.OK_static;
    }

    /// <summary>
    /// Accepted regime codes are 1 to 11, 14, 15, 19 and 51 to 53; any other code, such as 12,
    /// fails.
    /// </summary>
    static private bool EsRegimenTicketbaiV2(RegimenIvaID c)
    {
        switch ((int)c)
        {
            case 1:
            case 2:
            case 3:
            case 4:
            case 5:
            case 6:
            case 7:
            case 8:
            case 9:
            case 10:
            case 11:
            case 14:
            case 15:
            case 19:
            case 51:
            case 52:
            case 53:
                return true;
            default:
                return false;
        }
    }

    /// <summary>
    /// Accepted mode codes are 0 to 6, 30, 50 and 1001 to 1004; any other code fails.
    /// </summary>
    static private bool EsModoOperacionTicketbaiV2(ModoOperacionIvaID c)
    {
        switch ((int)c)
        {
            case 0:
            case 1:
            case 2:
            case 3:
            case 4:
            case 5:
            case 6:
            case 30:
            case 50:
            case 1001:
            case 1002:
            case 1003:
            case 1004:
                return true;
            default:
                return false;
        }
    }



}
