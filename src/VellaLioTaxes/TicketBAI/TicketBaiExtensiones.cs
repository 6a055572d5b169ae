/*
 * Formats dates, times and amounts as TicketBAI strings, and filters, groups and totals lists of
 * TaxBreakdownItem for the tax breakdown. FiltroNoExenta and FiltraPorTipoOperacion select items
 * by operation type and by HasTaxBaseInfo for the given psa. AgrupaPorPorcentajeImpuesto and
 * AgrupaPorModoIVA build new aggregate items and fill them through AddBaseAndFeeFromItem. Both
 * grouping methods copy the definition and regime from the list's first item, so they expect a
 * list already narrowed to one kind of tax. ToStringDebug prints a list with its totals.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Security.Cryptography;
using System.Text;
using VellaLio.Taxes.ES;

namespace VellaLio.Taxes.TicketBAI;

public static class TicketBaiExtensiones
{
    /// <summary>
    /// Uses the current culture; for 5 September 2024 the result is 05-09-2024.
    /// </summary>
    public static string ToFechaTicketBaiString(this DateTime dateTime) => dateTime.ToString("dd-MM-yyyy");
    public static string ToHoraTicketBaiString(this DateTime dateTime) => dateTime.ToString("HH:mm:ss");  // 19:12:23

     
    public static string ToTicketBaiString(this DateOnly dateOnly) => dateOnly.ToString("dd-MM-yyyy");

    public static string ToTicketBaiString(this TimeOnly timeOnly) => timeOnly.ToString("HH:mm:ss");

    /// <summary>
    /// With F2 and the invariant culture there is always a dot, two decimals and no thousands
    /// separator, e.g. 1234.5m gives "1234.50".
    /// </summary>
    public static string ToTicketBaiString2D(this decimal number) => number.ToString("F2", CultureInfo.InvariantCulture);

    /// <summary> Expected: 2024-09-05T18:59:34Z </summary>
    public static string ToTicketBaiDatetimeStringISO8601(this DateTimeOffset dto) => dto.ToUniversalTime().ToString("yyyy-MM-ddTHH:mm:ssZ", CultureInfo.InvariantCulture);

    /// <summary>
    /// Returns an empty list for any operation type other than the two non-exempt ones. Otherwise
    /// it keeps only items of the matching mode: T50 for reverse charge, T00 for the plain case.
    /// </summary>
    public static List<TaxBreakdownItem> FiltroNoExenta(this IReadOnlyList<TaxBreakdownItem> listaInicial, TipoOperacionIvaID tipoOperacion, bool operacionEnRecargoDeEquivalenciaORegimenSimplificado, ProductOrServiceOrAny psa)
    {

        IEnumerable<TaxBreakdownItem> result;
        switch (tipoOperacion)
        {
            case TipoOperacionIvaID.SujetaNoExentaInversionSujetoPasivo:
                result = listaInicial.Where(c => c.TaxModeID == ModoOperacionIvaID.T50_NoExentaConInversionSujetoPasivo);
                break;
            case TipoOperacionIvaID.SujetaNoExenta: 
                result = listaInicial.Where(c => c.TaxModeID == ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo) ; break;
            default: return new List<TaxBreakdownItem>();
        }


        // The flag splits the list by regime: false drops T51 and T52 items, true keeps only
        // those.
        if (!operacionEnRecargoDeEquivalenciaORegimenSimplificado)
            result = result.Where(c => c.TaxRegime != RegimenIvaID.T51_OperacionesEnRecargoDeEquivalencia && c.TaxRegime != RegimenIvaID.T52_OperacionesEnRegimenSimplificado);
        else
            result = result.Where(c => c.TaxRegime == RegimenIvaID.T51_OperacionesEnRecargoDeEquivalencia || c.TaxRegime == RegimenIvaID.T52_OperacionesEnRegimenSimplificado);

        result = result.Where(c => c.HasTaxBaseInfo(psa));

        // Sorts by mode, then by descending percentage, so rates 4, 21 and 10 come out as 21, 10,
        // 4.
        return result
            .OrderBy(c => c.TaxModeID)
            .ThenByDescending(c => c.TaxPercentage)
            .ToList();
    }

    /// <summary>
    /// Merges items that share a TaxPercentage into one new item per rate. A null or empty list
    /// returns an empty list.
    /// </summary>
    public static List<TaxBreakdownItem> AgrupaPorPorcentajeImpuesto(this IReadOnlyList<TaxBreakdownItem> listaInicial)
    {
        if (listaInicial == null || listaInicial.Count == 0)
            return new List<TaxBreakdownItem>();

        var tipoImpuestoRelevante = listaInicial[0];

        var agrupacion = new Dictionary<decimal, TaxBreakdownItem>();
        foreach (var item in listaInicial)
        {
            TaxBreakdownItem tmp;
            // The dictionary is keyed by decimal, and decimal equality ignores scale, so 21m and
            // 21.00m fall into the same group.
            if (agrupacion.TryGetValue(item.TaxPercentage, out var itemExcistente))
            {
                tmp = itemExcistente;
            }
            else
            {
                // Definition, mode and regime come from the first list item. Surcharge values come
                // from the first item seen at this rate. For rates 21, 10 and 21, two groups are
                // built, and the result lists 21 first.
                tmp = new TaxBreakdownItem(tipoImpuestoRelevante.TaxDefinitionID, tipoImpuestoRelevante.TaxModeID, tipoImpuestoRelevante.TaxRegime, item.TaxPercentage, item.TaxSurcharge, item.SurchargePercentage);
                agrupacion.Add(item.TaxPercentage, tmp);
            }
            tmp.AddBaseAndFeeFromItem(item);
        }
         
        return agrupacion.Values.OrderByDescending(c => c.TaxPercentage).ToList();
    }

    /// <summary>
    /// Agrupa impuestos por modo de operación de IVA
    /// </summary>
    public static List<TaxBreakdownItem> AgrupaPorModoIVA(this IReadOnlyList<TaxBreakdownItem> listaInicial)
    {
        if (listaInicial == null || listaInicial.Count == 0)
            return new List<TaxBreakdownItem>();

        var tipoImpuestoRelevante = listaInicial[0];

        var agrupacion = new Dictionary<ModoOperacionIvaID, TaxBreakdownItem>();
        foreach (var itemInicial in listaInicial)
        {
            TaxBreakdownItem resultado;
            if (agrupacion.TryGetValue(itemInicial.TaxModeID, out var itemExcistente))
            {
                resultado = itemExcistente;
            }
            else
            {
                // Percentage and surcharge are taken from the first list item, so two rates under
                // the same mode end up summed into one item that carries a single rate.
                resultado = new TaxBreakdownItem(tipoImpuestoRelevante.TaxDefinitionID, itemInicial.TaxModeID, tipoImpuestoRelevante.TaxRegime, tipoImpuestoRelevante.TaxPercentage, tipoImpuestoRelevante.TaxSurcharge, tipoImpuestoRelevante.SurchargePercentage);
                agrupacion.Add(itemInicial.TaxModeID, resultado);
            }
            resultado.AddBaseAndFeeFromItem(itemInicial);
        }

        return agrupacion.Values.OrderBy(c => c.TaxModeID).ToList();
    }

    public static List<TaxBreakdownItem> FiltraPorTipoOperacion(this IReadOnlyList<TaxBreakdownItem> listaInicial, TipoOperacionIvaID tipoOperacionIvaID, ProductOrServiceOrAny psa)
    {

        // Keeps only items whose mode maps to the given operation type. There is no regime filter
        // or sorting, so list order is kept.
        return listaInicial.Where(c => c.TaxModeID.TipoOperacionIvaID() == tipoOperacionIvaID)
                      .Where(c => c.HasTaxBaseInfo(psa))
                      .ToList();
       
    }

    /// <summary>
    /// Appends one line per item, then four totals. The grand total adds base, fee and surcharge
    /// for each item, e.g. 100 + 21 + 5.2 = 126.2.
    /// </summary>
    public static string ToStringDebug(this IReadOnlyList<TaxBreakdownItem> listaInicial,bool ProductServiceBreakdown)
    {
        var sb = new StringBuilder();
        decimal totalBase = 0m;
        decimal totalImpuesto = 0m;
        decimal totalRecargoImpuesto = 0m;
        decimal totalGeneral = 0m;

        foreach (var desglose in listaInicial)
        {
            sb.AppendLine(desglose.ToString(0, ProductServiceBreakdown));
            totalBase += desglose.TaxBase;
            totalImpuesto += desglose.TaxFee;
            totalRecargoImpuesto += desglose.SurchargeFee;
            totalGeneral += desglose.TaxBase + desglose.TaxFee + desglose.SurchargeFee;
        }

        sb.AppendLine($"Total base: {totalBase}");
        sb.AppendLine($"Total impuesto: {totalImpuesto}");
        sb.AppendLine($"Total recargo impuesto: {totalRecargoImpuesto}");
        sb.AppendLine($"Total base e impuestos: {totalGeneral}");


        return sb.ToString();
    }
}
