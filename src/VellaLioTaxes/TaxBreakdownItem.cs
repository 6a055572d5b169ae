/*
 * Accumulates one tax breakdown line for a fiscal document. Each instance holds the base, the main
 * tax fee and the surcharge fee for one rate, both as totals and split into product and service
 * parts. An instance starts with rates only and zero amounts, and AddFiscalLine is then called
 * once per document line, taking either the Fiscal or the Precise line amounts according to the
 * rounding mode. AddBaseAndFeeFromItem merges one breakdown into another, and RoundValues rounds
 * all nine amounts. TryExternalCorrection and ExternalCorrectionDeltaBase adjust totals from
 * outside and push the difference into a single part, and the getters pick total, product or
 * service values by a ProductOrServiceOrAny selector.
 */
using System;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Shared.DTOs;

namespace VellaLio.Taxes;

/// <summary>
/// Amounts change only through the methods below, since every setter is protected. Each total
/// equals its product part plus its service part after adding lines, merging items and applying
/// corrections, but not necessarily after RoundValues.
/// </summary>
public class TaxBreakdownItem // Desglose fiscal de un tipo de impuesto
{
    public                          TaxDefinitionID               TaxDefinitionID       { get; protected set; }

    public                          ModoOperacionIvaID            TaxModeID             { get; protected set; }
    public                          RegimenIvaID                  TaxRegime             { get; protected set; }
    public                          decimal                       TaxPercentage         { get; protected set; }                // Tipo de IVA, IGIC ó IPSI
    public                          decimal                       TaxBase               { get; protected set; }                // Base imponible
    public                          decimal                       TaxBase_Product       { get; protected set; }                // Base imponible
    public                          decimal                       TaxBase_Service       { get; protected set; }                // Base imponible
    public                          decimal                       TaxFee                { get; protected set; }                // Cuantía del impuesto
    public                          decimal                       TaxFee_Product        { get; protected set; }                // Cuantía del impuesto
    public                          decimal                       TaxFee_Service        { get; protected set; }                // Cuantía del impuesto
    /// <summary>
    /// When false, SurchargePercentage is forced to 0 and AddFiscalLine never accumulates surcharge
    /// fees, though AddBaseAndFeeFromItem still adds another item's surcharge fees.
    /// </summary>
    public                          bool                          TaxSurcharge          { get; protected set; }                // Indica si aplica o no recargo de equivalencia
    public                          decimal                       SurchargePercentage   { get; protected set; }                // Porcentaje de recargo
    public                          decimal                       SurchargeFee          { get; protected set; }                // Cuantía del recargo
    public                          decimal                       SurchargeFee_Product  { get; protected set; }                // Cuantía del recargo
    public                          decimal                       SurchargeFee_Service  { get; protected set; }                // Cuantía del recargo

    public TaxBreakdownItem(
        TaxDefinitionID taxDefinitionID,
        ModoOperacionIvaID taxModeID,
        RegimenIvaID taxRegime,
        decimal taxPercentage,
        bool taxSurcharge,
        decimal surchargePercentage)
    {
        TaxDefinitionID = taxDefinitionID;
        TaxModeID = taxModeID;
        TaxRegime = taxRegime;
        TaxPercentage = taxPercentage; 

        TaxSurcharge = taxSurcharge;
        // Dropping the supplied percentage when there is no surcharge means TryExternalCorrection
        // only matches such an item with a correction whose surcharge percentage is 0.
        if (taxSurcharge)
            SurchargePercentage = surchargePercentage;
        else
            SurchargePercentage = 0;

        // Amounts start at zero and are filled only by AddFiscalLine or AddBaseAndFeeFromItem.
        TaxBase = 0;
        TaxBase_Product = 0;
        TaxBase_Service = 0;

        TaxFee = 0;
        TaxFee_Product = 0;
        TaxFee_Service = 0;

        SurchargeFee = 0;
        SurchargeFee_Product = 0;
        SurchargeFee_Service = 0;
    }

    /// <summary>
    /// Takes mode, regime and both percentages from the line; surcharge stays off and the
    /// definition is ES_IVA unless the caller passes other values.
    /// </summary>
    public TaxBreakdownItem(
        FiscalDocumentLine fiscalLine,
        bool taxSurcharge = false,
        TaxDefinitionID taxDefinitionID = TaxDefinitionID.ES_IVA) : //Util para extraer los valores requeridos del fiscalLine
            this(
                taxDefinitionID,
                fiscalLine.TaxModeID,
                fiscalLine.TaxRegime,
                fiscalLine.TaxPercentage,
                taxSurcharge,
                fiscalLine.TaxSurchargePercentage)
    { }

    /// <summary>
    /// Nothing here checks that the line's rate matches this item, so the caller must group lines
    /// by rate. Each amount goes into the total and into either the product part or the service
    /// part.
    /// </summary>
    public void AddFiscalLine(FiscalDocumentLine fiscalLine, TaxRoundingModeID RoundingModeID) //Sumamos las bases y cuotas de la línea al desglose
    {
        switch (RoundingModeID)
        {
            // RedondearEnCabecera sums the line's Fiscal amounts, and every other mode falls to
            // the default branch, which sums the Precise amounts.
            case TaxRoundingModeID.RedondearEnCabecera:

                TaxBase += fiscalLine.FiscalGrossLineTotalAmount;
                TaxFee  += fiscalLine.FiscalFeeMainTax;

                //Si aplica recargo
                if (TaxSurcharge)
                    SurchargeFee += fiscalLine.FiscalFeeSurchargeTax;

                // Any ProductOrService value other than Product is booked as service.
                if (fiscalLine.ProductOrService == ProductOrService.Product)
                {
                    TaxBase_Product += fiscalLine.FiscalGrossLineTotalAmount;
                    TaxFee_Product += fiscalLine.FiscalFeeMainTax;

                    if (TaxSurcharge)
                        SurchargeFee_Product += fiscalLine.FiscalFeeSurchargeTax;
                }
                else // ProductOrService.Service
                {
                    TaxBase_Service += fiscalLine.FiscalGrossLineTotalAmount;
                    TaxFee_Service += fiscalLine.FiscalFeeMainTax;

                    if (TaxSurcharge)
                        SurchargeFee_Service += fiscalLine.FiscalFeeSurchargeTax;
                }
                break;

            // This branch mirrors the one above field by field, so a change to one branch needs
            // the same change in the other.
            default: //TaxRoundingModeID.RedondearArticulo

                TaxBase += fiscalLine.PreciseGrossLineTotalAmount;
                TaxFee += fiscalLine.PreciseFeeMainTax;

                //Si aplica recargo
                if (TaxSurcharge)
                    SurchargeFee += fiscalLine.PreciseFeeSurchargeTax;

                if (fiscalLine.ProductOrService == ProductOrService.Product)
                {
                    TaxBase_Product += fiscalLine.PreciseGrossLineTotalAmount;
                    TaxFee_Product += fiscalLine.PreciseFeeMainTax;

                    if (TaxSurcharge)
                        SurchargeFee_Product += fiscalLine.PreciseFeeSurchargeTax;
                }
                else // ProductOrService.Service
                {
                    TaxBase_Service += fiscalLine.PreciseGrossLineTotalAmount;
                    TaxFee_Service += fiscalLine.PreciseFeeMainTax;

                    if (TaxSurcharge)
                        SurchargeFee_Service += fiscalLine.PreciseFeeSurchargeTax;
                }
                break;
        }
    }

    /// <summary>
    /// Each field is rounded on its own, so parts can stop adding up to the total. For example,
    /// product 0.005 and service 0.005 each become 0.01 while the total 0.01 stays 0.01.
    /// </summary>
    public void RoundValues(int nDecimals)
    {
        TaxBase         = RoundValue(TaxBase, nDecimals);       
        TaxFee          = RoundValue(TaxFee, nDecimals);        
        SurchargeFee    = RoundValue(SurchargeFee, nDecimals);

        TaxBase_Product         = RoundValue(TaxBase_Product ,nDecimals);
        TaxBase_Service         = RoundValue(TaxBase_Service ,nDecimals);
        TaxFee_Product          = RoundValue(TaxFee_Product, nDecimals);
        TaxFee_Service          = RoundValue(TaxFee_Service, nDecimals);
        SurchargeFee_Product    = RoundValue(SurchargeFee_Product, nDecimals);
        SurchargeFee_Service    = RoundValue(SurchargeFee_Service, nDecimals);
    }

    /// <summary>
    /// Unknown selector values return false. A part that nets to zero, such as a +10 line and a -10
    /// line, also counts as having no info.
    /// </summary>
    public bool HasTaxBaseInfo(ProductOrServiceOrAny psa)
    {
        return psa switch
        {
            ProductOrServiceOrAny.Any       => TaxBase != 0,
            ProductOrServiceOrAny.Product   => TaxBase_Product != 0,
            ProductOrServiceOrAny.Service   => TaxBase_Service != 0,
            _                               => false,
        };
    }

    /// <summary>
    /// Unknown selectors return 0, which cannot be told apart from an empty part.
    /// </summary>
    public decimal TaxBaseProductOrServiceOrAny(ProductOrServiceOrAny psa)
    {
        return psa switch
        {
            ProductOrServiceOrAny.Any       => TaxBase,
            ProductOrServiceOrAny.Product   => TaxBase_Product,
            ProductOrServiceOrAny.Service   => TaxBase_Service,
            _                               => 0,
        };
    }

    /// <summary>
    /// Uses the same selection and fallback as TaxBaseProductOrServiceOrAny, applied to the main
    /// tax fee.
    /// </summary>
    public decimal TaxFeeProductOrServiceOrAny(ProductOrServiceOrAny psa)
    {
        return psa switch
        {
            ProductOrServiceOrAny.Any       => TaxFee,
            ProductOrServiceOrAny.Product   => TaxFee_Product,
            ProductOrServiceOrAny.Service   => TaxFee_Service,
            _                               => 0,
        };
    }

    /// <summary>
    /// Returns surcharge amounts, which stay 0 for an item without surcharge unless they were
    /// merged in from another item.
    /// </summary>
    public decimal SurchargeFeeProductOrServiceOrAny(ProductOrServiceOrAny psa)
    {
        return psa switch
        {
            ProductOrServiceOrAny.Any       => SurchargeFee,
            ProductOrServiceOrAny.Product   => SurchargeFee_Product,
            ProductOrServiceOrAny.Service   => SurchargeFee_Service,
            _                               => 0,
        };
    }

    /// <summary>
    /// AwayFromZero sends midpoints outward, so at two decimals 2.345 becomes 2.35 and -2.345
    /// becomes -2.35, whereas the default banker's rounding would give 2.34.
    /// </summary>
    private decimal RoundValue(decimal value, int nDecimals) => Math.Round(value, nDecimals, MidpointRounding.AwayFromZero);

    /// <summary>
    /// Utilidad especial para el cálculo de totales, permite sumar todos los valores de un desglose de línea a otro.
    /// </summary>
    /// <param name="item">Item del que tomar los valores, se usa para el cálculo de los totales</param>
    public void AddBaseAndFeeFromItem(TaxBreakdownItem item)
    {
        // Sums field by field without checking that rates or surcharge flags match, and leaves
        // this item's percentages unchanged.
        TaxBase += item.TaxBase;
        TaxBase_Product += item.TaxBase_Product;
        TaxBase_Service += item.TaxBase_Service;

        TaxFee  += item.TaxFee;
        TaxFee_Product += item.TaxFee_Product;
        TaxFee_Service += item.TaxFee_Service;

        SurchargeFee            += item.SurchargeFee;
        SurchargeFee_Product    += item.SurchargeFee_Product;
        SurchargeFee_Service    += item.SurchargeFee_Service;
    }

    /// <summary>
    /// Trata de efectuar correciones en una linea de desglose de impuestos con respecto a un tax breakdown dto externo
    /// No es un error, porque puede ser que nos dan igual correcciones en ciertos tax breakdown
    /// por ejemplo cuando la evaluación de impuestos no atañe a la primera línea
    /// en un gran documento que tiene facturas recapitulativas al final, por ejemplo!
    /// <summary>  
    /// <param name="correction">Línea de desglose de impuestos que recibe como parámetro y que servirá para hacer correcciones</param>
    public bool TryExternalCorrection(TaxBreakdownItemDTO correction)
    {
        // Both rates must match exactly as decimals; otherwise nothing changes and false is
        // returned.
        if (correction.TaxPercentage != TaxPercentage || correction.SurchargePercentage != SurchargePercentage)
            return false;

        // Example: TaxBase 100.00 with products 60.00 and services 40.00, and a correction of
        // 99.99. Then errorBase is 0.01, TaxBase becomes 99.99 and TaxBase_Product becomes 59.99,
        // so the parts still sum to the new total.
        decimal errorBase = TaxBase - correction.TaxBase;
        if (errorBase != 0)
        {
            TaxBase = correction.TaxBase;

            // Propagar a desglose de productos o servicios
            decimal partialdTaxBase;
            // The whole difference goes to one part: the product part when its base is positive,
            // otherwise the service part, even when the service base is zero.
            if (TaxBase_Product > 0)
                partialdTaxBase = TaxBase_Product;
            else
                partialdTaxBase = TaxBase_Service;
            decimal newpartialdTaxBase = partialdTaxBase - errorBase;
            if (TaxBase_Product > 0)
                TaxBase_Product = newpartialdTaxBase;
            else
                TaxBase_Service = newpartialdTaxBase;
        }

        // The fee follows the same steps, but its part is chosen by TaxFee_Product alone, so base
        // and fee may be adjusted in different parts.
        decimal errorTax = TaxFee - correction.TaxFee;
        if (errorTax != 0)
        {
            TaxFee = correction.TaxFee;

            // Propagar a desglose de productos o servicios
            decimal partialTaxFee;
            if (TaxFee_Product > 0)
                partialTaxFee = TaxFee_Product;
            else
                partialTaxFee = TaxFee_Service;
            decimal newpartialTaxFee = partialTaxFee - errorTax;
            if (TaxFee_Product > 0)
                TaxFee_Product = newpartialTaxFee;
            else
                TaxFee_Service = newpartialTaxFee;
        }

        // Surcharge fees are left as they are when the item has no surcharge.
        if (TaxSurcharge)
        {
            decimal errorSurcharge = SurchargeFee - correction.SurchargeFee;  // Puede estar mal si TaxInBase no es igual o no se han redondeado igual ambos elementos
            if (errorSurcharge != 0)
            {
                SurchargeFee = correction.SurchargeFee;

                // Propagar a desglose de productos o servicios
                decimal partialSurchargeFee;
                if (SurchargeFee_Product > 0)
                    partialSurchargeFee = SurchargeFee_Product;
                else
                    partialSurchargeFee = SurchargeFee_Service;
                decimal newpartialSurchargeFee = partialSurchargeFee - errorSurcharge;
                if (SurchargeFee_Product > 0)
                    SurchargeFee_Product = newpartialSurchargeFee;
                else
                    SurchargeFee_Service = newpartialSurchargeFee;
            }
        }

        // Buena corrección
        return true;
    }

    /// <summary>
    /// Shifts the base by a known difference instead of replacing it: errorBase 0.01 on TaxBase
    /// 100.00 gives 99.99, applied to the product base if that is positive, else to the service
    /// base. Fees are not touched.
    /// </summary>
    public void ExternalCorrectionDeltaBase(decimal errorBase)
    {
        if (errorBase != 0)
        {
            TaxBase -= errorBase; 
            
            if (TaxBase_Product > 0)
                TaxBase_Product -= errorBase;
            else
                TaxBase_Service -= errorBase;
        }
    }

    /// <summary>
    /// Default form with no indent and no product or service lines.
    /// </summary>
    public override String ToString() => ToString(0, false);

    public string ToString(int leftMargin, bool ProductServiceBreakdown)
	{
        string spaces = new string(' ', leftMargin);

        // N2 formatting follows the current culture for group separators and the decimal mark.
        string s = $"{spaces}{TaxBase:N2} (T={TaxPercentage:N2}:{TaxFee:N2}";
        
        if (TaxSurcharge)
            s += $", RE={SurchargePercentage:N2}:{SurchargeFee:N2})";

        // A TaxModeID of 0 is omitted from the text.
        if (TaxModeID != 0)
            s += $", {TaxModeID}/{TaxModeID.UserDescription()})";

        // Opcionalmente se incluye desgloses de producto y servicio
        if (ProductServiceBreakdown)
        { 
            // Parts with a zero or negative base are not printed.
            if (TaxBase_Product > 0)
                s += Environment.NewLine + spaces + $"      P: {TaxBase_Product:N2}:{TaxFee_Product:N2}:{SurchargeFee_Product:N2})";
            if (TaxBase_Service > 0)
                s += Environment.NewLine + spaces + $"      S: {TaxBase_Service:N2}:{TaxFee_Service:N2}:{SurchargeFee_Service:N2})";
        }

        return s;
    }
}
