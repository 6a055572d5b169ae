/*
 * Keeps a set of fiscal lines keyed by line ID and turns them into document totals and a tax
 * breakdown grouped by line category. Lines come from Add, or from an ITransferDocument that
 * Calculate re-reads on every call, which replaces both the line set and the document settings.
 * Calculate runs in stages, stopping at the first stage that produced errors: validate inputs,
 * compute each line's info values, spread the general supplement and discount over the lines,
 * compute each line's fiscal values, optionally reconcile footer rounding, build the breakdown,
 * sum the totals and validate invoicing data. After TryBreakdownCorrecion stores external
 * breakdown values, HasExternalCorrection makes later Calculate calls return at once and keep
 * those values.
 */
using System.Data;
using System.Text;
using VellaLio.Infrastructure;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.Shared.DTOs;
using static VellaLio.Taxes.Resources;
using VellaLio.Taxes.TaxSystem;

namespace VellaLio.Taxes;

/// <summary>
/// DTO para información de ixverención.
/// </summary>
public class FiscalDocument
{
	/// <summary>
	/// Configuración del control fiscal que determina qué sistema de reglas fiscales que aplicar en los cálculos.
	/// </summary>
	public FiscalControlVersion FiscalControlConfig
	{
	    get;
	    protected set;
	}

	/// <summary>
	/// In footer-preference mode this is the sum of the lines' FiscalGrossLineTotalAmount;
	/// otherwise it is the sum of the breakdown TaxBase values. Calculate resets it to zero first.
	/// </summary>
	public decimal GrossTotal
	{
	    get;
	    protected set;
	}

	/// <summary>
	/// Summed from the lines' FiscalFeeMainTax in footer-preference mode, otherwise from each
	/// breakdown item's TaxFee.
	/// </summary>
	public decimal FeeTotalMainTax
	{
	    get;
	    protected set;
	}

	/// <summary>
	/// Summed from the lines' FiscalFeeSurchargeTax in footer-preference mode, otherwise from each
	/// breakdown item's SurchargeFee.
	/// </summary>
	public decimal FeeTotalSurchargeTax
	{
	    get;
	    protected set;
	}

	/// <summary>
	/// In footer-preference mode this is the sum of the lines' net amounts; otherwise it is base
	/// plus fee plus surcharge across the breakdown items.
	/// </summary>
	public decimal NetTotal
	{
	    get;
	    protected set;
	}

	/// <summary>
	/// Builds a new array on every access, in dictionary enumeration order rather than sorted by
	/// LineID. Zero-quantity lines that Add held back are not included.
	/// </summary>
	public IReadOnlyList<FiscalDocumentLine> ReadOnlyFiscalLines { get { return FiscalLines.Values.ToArray(); } }

	/// <summary>
	/// Returns the live list instance. Calculate clears that instance and then assigns a freshly
	/// built list, so a reference held across a Calculate call ends up empty.
	/// </summary>
	public IReadOnlyList<TaxBreakdownItem> ReadOnlyBreakdown { get { return Breakdown; } }

	/// <summary>
	/// Only TryBreakdownCorrecion sets this, and nothing here clears it. While it is true,
	/// Calculate leaves the totals and the breakdown untouched.
	/// </summary>
	public bool HasExternalCorrection
	{
	    get;
	    protected set;
	}

	/// <summary> Topic: Sistema de Desglosar los impuestos en la sección de la cabecera
	/// This dictionary allows us to link each line to a FiscalBreakdown. The key being LineID
	/// Para añadir sistema de desgloses.
	/// </summary>
	protected Dictionary<int, FiscalDocumentLine> FiscalLines = new Dictionary<int, FiscalDocumentLine>();

	/// <summary>
	/// Lista de desgloses correspondientes a cada categoria del impuesto que contienen lineas fiscales.
	/// Se utiliza la lista porque no es necesario este acceso por key.
	/// </summary>
	protected List<TaxBreakdownItem> Breakdown;

	/// <summary>
	/// Only the transfer-document constructor assigns this. While it is non-null, every Calculate
	/// rebuilds the lines and the settings from it.
	/// </summary>
	protected ITransferDocument TransferDocument;

	/// <summary>
	/// Add does not store a line whose InitQuantity is 0; only the most recent such line is kept
	/// here. CreateBreakdown uses it only when no stored lines exist, so that the breakdown still
	/// gets one category.
	/// </summary>
	protected FiscalDocumentLine LastZeroUnitsLine;

	public bool TaxIncludedMode;
	/// <summary>
	/// Must not be negative. Calculate spreads it across the lines in proportion to their net
	/// amounts. A transfer document overwrites it on every sync.
	/// </summary>
	public decimal GeneralDiscount;
	public decimal GeneralSupplement;
	/// <summary>
	/// Current TaxID.
	/// </summary>
	public TaxDefinitionID TaxID;
	/// <summary>
	/// Flag that indicates if the tax surcharge should be applied to the document lines.
	/// </summary>
	public bool TaxSurcharge;
	/// <summary>
	/// FooterPreference makes the totals come from line values and rounds each breakdown item. It
	/// also triggers the rounding reconciliation when amounts include tax.
	/// </summary>
	public TaxRoundingModeID RoundingModeID;

	/// <summary>
	/// When set, this is validated after the totals are computed. Its buyer's forced operation
	/// mode, if present, is passed to every line.
	/// </summary>
	public InvoicingInfo InvoicingInformation;

	public FiscalDocument(FiscalControlVersion fiscalControlConfig, bool taxIncludedMode, TaxDefinitionID taxID, bool taxSurcharge, TaxRoundingModeID taxRoundingMode = TaxRoundingModeID.LinePreference)
	{
	    FiscalControlConfig = fiscalControlConfig;
	    TaxIncludedMode = taxIncludedMode;
	    TaxID = taxID;
	    TaxSurcharge = taxSurcharge;
	    RoundingModeID = taxRoundingMode;
	    Breakdown = new List<TaxBreakdownItem>();
	}

	/// <summary>
	/// The settings are copied once through the other constructor and then read again by
	/// UpdateDocFromTransferDoc. That call also loads the general discount, the supplement and the
	/// lines.
	/// </summary>
	public FiscalDocument(ITransferDocument transferDoc) : this(transferDoc.FiscalControlConfig, transferDoc.TaxIncludedMode, transferDoc.TaxID, transferDoc.TaxSurcharge, transferDoc.TaxRoundingMode)
	{
	    TransferDocument = transferDoc;

	    Breakdown = new List<TaxBreakdownItem>();

	    if (TransferDocument == null)
	    {
	        return;
	    }
	    UpdateDocFromTransferDoc();
	}

	/// <summary>
	/// Rejects a null line, and rejects an ID already stored. A line with zero initial quantity is
	/// not stored or counted; it only becomes LastZeroUnitsLine. When a transfer document is
	/// attached, the next Calculate removes any added line whose ID is missing from that document.
	/// </summary>
	public Result Add(FiscalDocumentLine line)
	{
	    if (line == null)
	    {
	        return LineaNula.ToResult();
	    }
	    if (FiscalLines.ContainsKey(line.LineID))
	    {
	        return CodigosRepetidosID_Linea.ToResult();
	    }
	    if (line.InitQuantity == 0)
	    {
	        LastZeroUnitsLine = line;
	        return Result.OK_static;
	    }
	    FiscalLines.Add(line.LineID, line);
	    return Result.OK_static;
	}

	/// <summary>
	/// Does nothing for a null line or an unknown ID. LastZeroUnitsLine is never affected.
	/// </summary>
	public void Remove(FiscalDocumentLine line)
	{
	    if (line == null)
	    {
	        return;
	    }
	    if (!FiscalLines.ContainsKey(line.LineID))
	    {
	        return;
	    }
	    FiscalLines.Remove(line.LineID);
	}

	public void Remove(int lineID)
	{
	    if (!FiscalLines.ContainsKey(lineID))
	    {
	        return;
	    }
	    FiscalLines.Remove(lineID);
	}

	/// <summary>
	/// Counts stored lines only, so zero-quantity lines passed to Add are excluded.
	/// </summary>
	public int Count()
	{
	    return FiscalLines.Count;
	}

	/// <summary>
	/// Each validation stage collects all of its messages before returning, so one failed call can
	/// report several lines. The optional DTO is used only for the configured document validator,
	/// and only when invoicing information is present.
	/// </summary>
	public Result Calculate(TaxSystemDTO TaxSystemDTO = null)
	{
	    if (HasExternalCorrection)
	    {
	        return Result.OK_static;
	    }

	    ResultBuilder res = new ResultBuilder();

	    //Reset Document values
	    GrossTotal = 0.0M;
	    // The totals and the breakdown are cleared before anything can fail, so an early error
	    // return leaves zeros and an empty breakdown.
	    FeeTotalMainTax = 0.0M;
	    FeeTotalSurchargeTax = 0.0M;
	    NetTotal = 0.0M;

	    Breakdown.Clear();

	    if (TransferDocument != null)
	    {
	        res.Add(UpdateDocFromTransferDoc());
	    }

	    // General-amount errors and transfer-sync errors are reported together, before any line is
	    // touched.
	    if (GeneralDiscount < 0)
	    {
	        res.Add(DescuentoGeneralNegativo);
	    }

	    if (GeneralSupplement < 0)
	    {
	        res.Add(SuplementoGeneralNegativo);
	    }

	    if (res.HasErrors)
	    {
	        return res;
	    }

	    // Sorting by LineID fixes the order of error messages and the order in which the
	    // proportional distribution visits the lines.
	    List<FiscalDocumentLine> SortedLines = FiscalLines.Values.OrderBy(x => x.LineID).ToList();

	    ModoOperacionIvaID? forcedModo = null;
	    if (InvoicingInformation != null && InvoicingInformation.BuyerInfo != null && InvoicingInformation.BuyerInfo.ModoOperacionIvaForzado.HasValue)
	    {
	        forcedModo = InvoicingInformation.BuyerInfo.ModoOperacionIvaForzado;
	    }

	    foreach (FiscalDocumentLine line in SortedLines)
	    {
	        // This fills the Info* amounts that the sign checks and the proportional weights below
	        // depend on.
	        line.SetEffectiveAndInfoValues(this, forcedModo);

	        // Flags a line total whose sign is opposite to its quantity. For example, quantity 2
	        // with a discounted total of -3 is an error, while quantity 0 or a total of 0 is never
	        // flagged.
	        if (cambiaSigno(line.RealQuantity, line.InfoGrossLineTotalAmount))
	        {
	            res.Add(CambioSignoPorDtoLinea(line.LineID));
	        }

	        // Line discounts and supplements must share the quantity's sign. With quantity -2 a
	        // discount of -5 gives 10 and passes, a discount of 5 gives -10 and fails. Quantity 0
	        // gives sign 0, so it never fails.
	        int sign = Math.Sign(line.RealQuantity);

	        if (line.PriceRate < 0)
	        {
	            res.Add(PrecioNegativo(line.LineID));
	        }
	        if (sign * line.LineDiscount < 0)
	        {
	            res.Add(DescuentoLineaNegativo(line.LineID));
	        }

	        if (sign * line.LineSupplement < 0)
	        {
	            res.Add(SuplementoLineaNegativo(line.LineID));
	        }
	    }

	    if (res.HasErrors)
	    {
	        return res;
	    }

	    // Each line's InfoNetLineTotalAmount serves as its weight. The setter stores that line's
	    // share at LineDiscount_Decimals precision. The supplement is spread first and the
	    // discount second, using the same weights.
	    if (GeneralSupplement != 0)
	    {
	        Util.ProportionalDistribution<FiscalDocumentLine>(GeneralSupplement, FiscalControlConfig.LineDiscount_Decimals, SortedLines, delegate (FiscalDocumentLine c)
			    {
			        return c.InfoNetLineTotalAmount;
			    }, delegate (FiscalDocumentLine c, decimal n)
			    {
			        c.PropGeneralSupplement = n;
			    });
	    }

	    if (GeneralDiscount != 0)
	    {
	        Util.ProportionalDistribution<FiscalDocumentLine>(GeneralDiscount, FiscalControlConfig.LineDiscount_Decimals, SortedLines, delegate (FiscalDocumentLine c)
			    {
			        return c.InfoNetLineTotalAmount;
			    }, delegate (FiscalDocumentLine c, decimal n)
			    {
			        c.PropGeneralDiscount = n;
			    });
	    }

	    // SetFiscalLineValues reads the PropGeneral* shares assigned above. The sign check is then
	    // repeated on the resulting fiscal gross amount.
	    foreach (FiscalDocumentLine line in SortedLines)
	    {
	        line.SetFiscalLineValues(this);

	        if (cambiaSigno(line.RealQuantity, line.FiscalGrossLineTotalAmount))
	        {
	            res.Add(CambioSignoPorDtoGeneral(line.LineID));
	        }
	    }

	    if (res.HasErrors)
	    {
	        return res;
	    }

	    //Redondeo global
	    if (RoundingModeID == TaxRoundingModeID.FooterPreference && TaxIncludedMode)
	    {
	        // This runs before CreateBreakdown so that any per-line adjustment is included in the
	        // breakdown and the totals.
	        FooterPreferenceCalculations(SortedLines);
	    }

	    Breakdown = this.CreateBreakdown();

	    if (RoundingModeID == TaxRoundingModeID.FooterPreference)
	    {
	        foreach (FiscalDocumentLine line in SortedLines)
	        {
	            this.GrossTotal += line.FiscalGrossLineTotalAmount;
	            this.FeeTotalMainTax += line.FiscalFeeMainTax;
	            this.FeeTotalSurchargeTax += line.FiscalFeeSurchargeTax;
	            this.NetTotal += line.FiscalNetLineTotalAmount;
	        }
	    }
	    else
	    {
	        // NetTotal is rebuilt from each item's base, fee and surcharge rather than from line
	        // net amounts.
	        foreach (TaxBreakdownItem item in Breakdown)
	        {
	            this.GrossTotal += item.TaxBase;
	            this.FeeTotalMainTax += item.TaxFee;
	            this.FeeTotalSurchargeTax += item.SurchargeFee;
	            this.NetTotal += item.TaxBase + item.TaxFee + item.SurchargeFee;
	        }
	    }
	    // The totals are already set by this point, so they stay available even when invoicing
	    // validation fails.
	    if (InvoicingInformation != null)
	    {
	        Result InvoiceInfoValidation = ValidateInvoicingInformation(InvoicingInformation);
	        if (InvoiceInfoValidation.HasErrors)
	        {
	            return res.Add(InvoiceInfoValidation);
	        }
	        if (TaxSystemDTO != null)
	        {
	            if (FiscalControlConfig.FiscalDocumentValidator != null)
	            {
	                Result validateDocument = FiscalControlConfig.FiscalDocumentValidator.Validate(this, TaxSystemDTO);
	                if (validateDocument.HasErrors)
	                {
	                    return res.Add(validateDocument);
	                }
	            }
	        }
	    }
	    return res;
	}

	/// <summary>
	/// Makes the sum of the lines' fiscal net amounts match the unrounded document total rounded to
	/// Tax_Decimals, adjusting one line. For example, with info nets of 10.005 and 5.00 and
	/// Tax_Decimals 2, the target is 15.01. If the fiscal nets sum to 15.00, the difference of
	/// 0.005 is added to one line's supplement share and that line is recomputed.
	/// </summary>
	private void FooterPreferenceCalculations(List<FiscalDocumentLine> SortedLines)
	{
	    // 1. Calcular la base proporcional total de las líneas
	    decimal totalLines = SortedLines.Select(l => l.InfoNetLineTotalAmount).Sum() + this.GeneralSupplement - this.GeneralDiscount;

	    // 2. Redondear el total de las líneas según las configuraciones
	    decimal roundedTotalLines = Round(totalLines, FiscalControlConfig.Tax_Decimals);

	    // 3. Comparar con el valor actual de FiscalNetLineTotalAmount
	    decimal actualFiscalTotal = SortedLines.Select(l => l.FiscalNetLineTotalAmount).Sum();
	    // This unrounded gap decides the direction of the fix. A negative gap is subtracted from
	    // the discount share, which raises the discount by its size.
	    decimal difference = totalLines - actualFiscalTotal;
	    // Math.Round is used here with its default midpoint handling, unlike Round, which rounds
	    // away from zero.
	    decimal roundedFiscalTotal = Math.Round(roundedTotalLines - actualFiscalTotal, FiscalControlConfig.Tax_Decimals);

	    // 4. Si hay diferencia, corregir aplicándola a la línea con el valor más alto
	    if (roundedFiscalTotal != 0)
	    {
	        // The line with the largest PreciseNetLineTotalAmount is chosen. OrderByDescending is
	        // stable, so on a tie the lowest LineID wins.
	        FiscalDocumentLine lineToAdjust = SortedLines.OrderByDescending(l => l.PreciseNetLineTotalAmount).FirstOrDefault();

	        if (lineToAdjust != null)
	        {
	            // Corregimos el valor de `FiscalNetLineTotalAmount` en la línea seleccionada
	            if (difference < 0)
	            {
	                lineToAdjust.PropGeneralDiscount -= difference;
	            }

	            else
	            {
	                lineToAdjust.PropGeneralSupplement += difference;
	            }
	            lineToAdjust.SetFiscalLineValues(this);

	            actualFiscalTotal = SortedLines.Select(l => l.FiscalNetLineTotalAmount).Sum();
	            roundedFiscalTotal = Math.Round(roundedTotalLines - actualFiscalTotal, FiscalControlConfig.Tax_Decimals);
	            if (roundedFiscalTotal != 0)
	            {
	                // If recomputing still leaves a gap, the rounded remainder is written straight
	                // into that line's net and gross amounts without another recompute.
	                lineToAdjust.FiscalNetLineTotalAmount += roundedFiscalTotal;
	                lineToAdjust.FiscalGrossLineTotalAmount += roundedFiscalTotal; // Ajustar también el bruto
	            }
	        }
	    }
	}

	/// <summary>
	/// Returns false before the first Calculate, and after a Calculate that returned early.
	/// </summary>
	public bool HasBreakdown()
	{
	    return Breakdown.Count != 0;
	}

	/// <summary>
	/// Función privada para comprobar si hay un cambio de signo.
	/// </summary>
	/// <param name="Quantity"></param>
	/// <param name="Total"></param>
	/// <returns></returns>
	private bool cambiaSigno(decimal Quantity, decimal Total)
	{
	    // A quantity of 0 falls into the else branch but never matches, so it cannot report a sign
	    // change.
	    if (Quantity > 0)
	    {
	        if (Total < 0)
	        {
	            return true;
	        }
	    }
	    else
	    {
	        if (Quantity < 0 && Total > 0)
	        {
	            return true;
	        }
	    }

	    return false;
	}

	/// <summary>
	/// Collects all lines from the transferDocument as FiscalDocumentLines
	/// </summary>
	/// <returns></returns>
	private Result UpdateDocFromTransferDoc()
	{
	    if (TransferDocument == null)
	    {
	        return TransferDocumentNulo.ToResult();
	    }
	    // Every sync overwrites these settings, so values assigned directly to the public fields
	    // are lost while a transfer document is attached.
	    FiscalControlVersion FiscalControlVersionTemp = TransferDocument.FiscalControlConfig;
	    FiscalControlConfig = FiscalControlVersionTemp;
	    TaxIncludedMode = TransferDocument.TaxIncludedMode;
	    TaxID = TransferDocument.TaxID;
	    TaxSurcharge = TransferDocument.TaxSurcharge;
	    RoundingModeID = TransferDocument.TaxRoundingMode;
	    GeneralDiscount = TransferDocument.GeneralDiscount;
	    GeneralSupplement = TransferDocument.GeneralSupplement;
	    List<ITransferDocumentLine> NewTransferDocLines = TransferDocument.GetLines().ToList();

	    // if the lines are repeated it returns error
	    if (NewTransferDocLines.Count() != NewTransferDocLines.Select((ITransferDocumentLine t) => t.LineID).Distinct().Count())
	    {
	        return CodigosRepetidosID_Linea.ToResult();
	    }
	    HashSet<int> newIDs = new HashSet<int>();
	    foreach (ITransferDocumentLine transferDocLine in NewTransferDocLines)
	    {
	        // then the FiscalID is not added to the collection because it is already added.
	        if (!newIDs.Contains(transferDocLine.LineID))
	        {
	            newIDs.Add(transferDocLine.LineID);
	        }
	        // Existing line objects are reused by ID and refreshed through BuildFields, so their
	        // state carries over between Calculate calls. The zero-quantity filter in Add is not
	        // applied on this path.
	        FiscalLines.TryGetValue(transferDocLine.LineID, out FiscalDocumentLine line);
	        if (line == null)
	        {
	            line = new FiscalDocumentLine { LineID = transferDocLine.LineID };
	            FiscalLines.Add(transferDocLine.LineID, line);
	        }
	        line.BuildFields(transferDocLine);
	    }

	    // Iterates over an array copy while removing stored lines whose IDs no longer appear in
	    // the transfer document.
	    foreach (FiscalDocumentLine fisDocLin in FiscalLines.Values.ToArray())
	    {
	        if (!newIDs.Contains(fisDocLin.LineID))
	        {
	            FiscalLines.Remove(fisDocLin.LineID);
	        }
	    }

	    return Result.OK_static;
	}

	/// <summary>
	/// Groups lines by line.Key(). Items are ordered by the numeric TaxModeID, then by
	/// TaxPercentage descending; for example, 21% and 10% items in the same mode list 21% first.
	/// Item values are rounded to Tax_Decimals only in footer-preference mode.
	/// </summary>
	private List<TaxBreakdownItem> CreateBreakdown()
	{
	    Dictionary<string, TaxBreakdownItem> Rtrn = new Dictionary<string, TaxBreakdownItem>();
	    foreach (FiscalDocumentLine line in FiscalLines.Values)
	    {
	        GetCategory(Rtrn, line).AddFiscalLine(line, RoundingModeID);
	    }

	    // This prevents issues, especially when base amount is equal to or less than 0, ensuring that IVA lines are added properly.
	    if (FiscalLines.Count == 0)
	    {
	        // The zero-unit line is used only when no other lines exist, so it never mixes with
	        // real lines.
	        FiscalDocumentLine line = LastZeroUnitsLine;
	        if (line != null)
	        {
	            GetCategory(Rtrn, LastZeroUnitsLine).AddFiscalLine(LastZeroUnitsLine, RoundingModeID);
	        }
	    }

	    List<TaxBreakdownItem> List = Rtrn.Values.OrderBy((TaxBreakdownItem p) => (int)p.TaxModeID).ThenByDescending((TaxBreakdownItem p) => p.TaxPercentage).ToList();
	    if (RoundingModeID == TaxRoundingModeID.FooterPreference)
	    {
	        foreach (TaxBreakdownItem item in List)
	        {
	            item.RoundValues(FiscalControlConfig.Tax_Decimals);
	        }
	    }
	    return List;
	}

	/// <summary>
	/// The item takes its mode, regime and percentages from the first line seen with a given key.
	/// Later lines with that key are added without those values being read again.
	/// </summary>
	private TaxBreakdownItem GetCategory(Dictionary<string, TaxBreakdownItem> New, FiscalDocumentLine line)
	{
	    string CategoryKey = line.Key();
	    if (!New.TryGetValue(CategoryKey, out var Rtrn))
	    {
	        Rtrn = new TaxBreakdownItem(TaxID, line.EffectiveTaxModeID, line.TaxRegime, line.EffectiveTaxPercentage, TaxSurcharge, line.TaxSurchargePercentage);
	        New.Add(CategoryKey, Rtrn);
	    }

	    return Rtrn;
	}

	/// <summary>
	/// Lists the distinct regimes in enum order; this drives the section order in ToString.
	/// </summary>
	public List<RegimenIvaID> GetDifferentTaxRegimes()
	{
	    return Breakdown.Select((TaxBreakdownItem p) => p.TaxRegime).Distinct().OrderBy((RegimenIvaID c) => c)
	    .ToList();
	}

	public bool ContainsTaxRegime(RegimenIvaID taxRegime)
	{
	    return Breakdown.Where((TaxBreakdownItem p) => p.TaxRegime == taxRegime).Any();
	}

	/// <summary>
	/// Returns the first item that matches all three values, or null if none matches.
	/// </summary>
	public TaxBreakdownItem BreakdownItem(decimal taxPercentage, ModoOperacionIvaID modoOperacionIvaID, RegimenIvaID taxRegime)
	{
	    return Breakdown.Where((TaxBreakdownItem p) => p.TaxModeID == modoOperacionIvaID).Where((TaxBreakdownItem p) => p.TaxPercentage == taxPercentage).Where((TaxBreakdownItem p) => p.TaxRegime == taxRegime)
	    .FirstOrDefault();
	}

	/// <summary>
	/// The operation type is derived from each item's TaxModeID, so several modes can fall into one
	/// type.
	/// </summary>
	public List<TaxBreakdownItem> BreakdownItemsFiltered(TipoOperacionIvaID tipoOperacionIvaID, RegimenIvaID taxRegime)
	{
	    return Breakdown.Where((TaxBreakdownItem p) => p.TaxRegime == taxRegime).Where((TaxBreakdownItem p) => p.TaxModeID.TipoOperacionIvaID() == tipoOperacionIvaID)
	    .ToList();
	}

	// Redondeo del Total de la Base Imponible en caso de tener decimales
	private decimal Round(decimal Est, int decimals)
	{
	    // Midpoints round away from zero; for example, 2.345 becomes 2.35, where the default
	    // Math.Round would give 2.34.
	    return Math.Round(Est, decimals, MidpointRounding.AwayFromZero);
	}

	public override string ToString()
	{
	    return ToString(ProductServiceBreakdown: false);
	}

	/// <summary>
	/// Shows the values from the last Calculate: the settings and totals, then the breakdown
	/// grouped by regime, then the lines in LineID order with a five-space margin.
	/// </summary>
	public string ToString(bool ProductServiceBreakdown)
	{
	    List<FiscalDocumentLine> SortedLines = FiscalLines.Values.OrderBy(x => x.LineID).ToList();
	    StringBuilder sb = new StringBuilder();
	    sb.AppendLine("************");
	    sb.AppendLine(" RESUMEN ");
	    sb.AppendLine("************");
	    sb.AppendLine($"Importes finales con impuestos: {TaxIncludedMode}");
	    sb.AppendLine($"Aplica recargo: {TaxSurcharge}");
	    sb.AppendLine($"Tax ID: {TaxID}");

	    sb.AppendLine($"Modo de redondeo: {RoundingModeID}");
	    sb.AppendLine($"Descuento General: {GeneralDiscount}");
	    sb.AppendLine($"Cargo General: {GeneralSupplement}");

	    sb.AppendLine();

	    sb.AppendLine($"Base Imponible Total: {GrossTotal}");
	    sb.AppendLine($"Impuestos Totales: {FeeTotalMainTax}");
	    sb.AppendLine($"Recargos Totales: {FeeTotalSurchargeTax}");
	    sb.AppendLine($"Total Final: {NetTotal}");

	    sb.AppendLine();
	    sb.AppendLine("PARÁMETROS ADICIONALES REQUERIDOS :");

	    sb.AppendLine();

	    AppendBreakdownSection(sb, 5, ProductServiceBreakdown);

	    sb.AppendLine();

	    sb.AppendLine("LÍNEAS :");

	    sb.AppendLine();

	    SortedLines.ForEach(delegate (FiscalDocumentLine c)
	    {
	        sb.AppendLine(c.ToString(5));
	    });

	    return sb.ToString();
	}

	private void AppendBreakdownSection(StringBuilder sb, int LineMargin, bool ProductServiceBreakdown)
	{
	    string Space2 = new string(' ', LineMargin);

	    foreach (RegimenIvaID regimen in GetDifferentTaxRegimes())
	    {
	        AppendBreakdownItemSection(sb, LineMargin, Space2, regimen, ProductServiceBreakdown);
	    }
	}

	/// <summary>
	/// Only the four operation types listed here are printed, in a fixed order. Each group's header
	/// is written only when that group has items.
	/// </summary>
	private void AppendBreakdownItemSection(StringBuilder sb, int LineMargin, string LineMarginSpaces, RegimenIvaID taxRegime, bool ProductServiceBreakdown)
	{
	    sb.AppendLine($"{LineMarginSpaces}TS:{TaxID}::{taxRegime}:{taxRegime.UserDescription()}:");

	    List<TaxBreakdownItem> BreakdownItemFilterSE = BreakdownItemsFiltered(TipoOperacionIvaID.SujetaNoExenta, taxRegime);
	    if (BreakdownItemFilterSE.Count > 0)
	    {
	        sb.AppendLine($"{LineMarginSpaces} :");
	        BreakdownItemFilterSE.ForEach((TaxBreakdownItem c) => sb.AppendLine(c.ToString(LineMargin, ProductServiceBreakdown)));
	    }

	    List<TaxBreakdownItem> BreakdownItemFilterSI = BreakdownItemsFiltered(TipoOperacionIvaID.SujetaNoExentaInversionSujetoPasivo, taxRegime);
	    if (BreakdownItemFilterSI.Count > 0)
	    {
	        sb.AppendLine($"{LineMarginSpaces} : ");
	        BreakdownItemFilterSI.ForEach((TaxBreakdownItem c) => sb.AppendLine(c.ToString(LineMargin, ProductServiceBreakdown)));
	    }

	    List<TaxBreakdownItem> BreakdownItemFilterE= BreakdownItemsFiltered(TipoOperacionIvaID.SujetaExenta, taxRegime);
	    if (BreakdownItemFilterE.Count > 0)
	    {
	        sb.AppendLine(LineMarginSpaces + " :");
	        BreakdownItemFilterE.ForEach((TaxBreakdownItem c) => sb.AppendLine(c.ToString(LineMargin, ProductServiceBreakdown)));
	    }

	    List<TaxBreakdownItem> BreakdownItemFilterNS = BreakdownItemsFiltered(TipoOperacionIvaID.NoSujeta, taxRegime);
	    if (BreakdownItemFilterNS.Count > 0)
	    {
	        sb.AppendLine($"{LineMarginSpaces} :");
	        BreakdownItemFilterNS.ForEach((TaxBreakdownItem c) => sb.AppendLine(c.ToString(LineMargin, ProductServiceBreakdown)));
	    }

	    sb.AppendLine();
	}

	/// <summary>
	/// Returns on the first failure. The parsed invoice numbers are stored on the invoicing
	/// information and on each rectified or substituted reference as they are checked, so after a
	/// failure some references may already have a value assigned.
	/// </summary>
	private Result ValidateInvoicingInformation(InvoicingInfo invoicingInformation)
	{
	    Result<InvoiceNumber> series = InvoiceNumber.Factory(invoicingInformation.InvoiceSeries, invoicingInformation.InvoiceNumber, FiscalControlConfig.InvoiceNumberRules);

	    if (series.HasErrors)
	    {
	        return series;
	    }

	    invoicingInformation.InvoiceNumberSeries = series.Value;
	    foreach (FiscalDocumentLine line in this.ReadOnlyFiscalLines)
	    {
	        if (String.IsNullOrWhiteSpace(line.Description))
	        {
	            return Error_SinDescripcionLinea(line.LineID.ToString()).ToResult();
	        }
	    }

	    if (String.IsNullOrWhiteSpace(invoicingInformation.OperationDescription))
	    {
	        return Error_SinDescripcionOperacion.ToResult();
	    }

	    // Identified invoice types require buyer data, and that buyer data must pass its own
	    // validation.
	    if (invoicingInformation.FiscalDocumentTypeID.EsFraIdentificada())
	    {
	        if (invoicingInformation.BuyerInfo == null)
	        {
	            return Error_SinInfoComprador.ToResult();
	        }

	        Result validateBuyer = invoicingInformation.BuyerInfo.Validate();
	        if (validateBuyer.HasErrors)
	        {
	            return validateBuyer;
	        }
	    }

	    if (invoicingInformation.FiscalDocumentTypeID.EsRectificativa())
	    {
	        if (invoicingInformation.RectifiedInvoices == null || invoicingInformation.RectifiedInvoices.Count == 0)
	        {
	            return Error_SinInfoRectificativas.ToResult();
	        }
	    }

	    // Rectified references are parsed whenever they are present, even for document types that
	    // do not require them.
	    if (invoicingInformation.RectifiedInvoices != null)
	    {
	        foreach (DocumentReference invoice in invoicingInformation.RectifiedInvoices)
	        {
	            Result<InvoiceNumber> invoiceSeries = InvoiceNumber.Factory(invoice.InvoiceSeries, invoice.InvoiceNumber, FiscalControlConfig.InvoiceNumberRules);

	            if (invoiceSeries.HasErrors)
	            {
	                return invoiceSeries;
	            }

	            invoice.InvoiceNumberSeries = invoiceSeries.Value;
	        }
	    }

	    if (invoicingInformation.FiscalDocumentTypeID.EsSustitutiva())
	    {
	        if (invoicingInformation.SubstitutedInvoices == null || invoicingInformation.SubstitutedInvoices.Count == 0)
	        {
	            return Error_SinInfoSustitutivas.ToResult();
	        }
	    }

	    // Substitutive documents may reference at most 100 substituted invoices.
	    if (invoicingInformation.FiscalDocumentTypeID.EsSustitutiva())
	    {
	        if (invoicingInformation.SubstitutedInvoices != null)
	        {
	            if (invoicingInformation.SubstitutedInvoices.Count > 100)
	            {
	                return Error_NumSustituidas(100).ToResult();
	            }
	        }
	    }

	    if (invoicingInformation.SubstitutedInvoices != null)
	    {
	        foreach (DocumentReference invoice in invoicingInformation.SubstitutedInvoices)
	        {
	            Result<InvoiceNumber> invoiceSeries2 = InvoiceNumber.Factory(invoice.InvoiceSeries, invoice.InvoiceNumber, FiscalControlConfig.InvoiceNumberRules);

	            if (invoiceSeries2.HasErrors)
	            {
	                return invoiceSeries2;
	            }

	            invoice.InvoiceNumberSeries = invoiceSeries2.Value;
	        }
	    }

	    return Result.OK_static;
	}

	/// <summary>
	/// Marks the document as externally corrected before applying changes, so later Calculate calls
	/// keep the result. Each DTO with a non-zero percentage goes to every item's
	/// TryExternalCorrection. Zero-percentage DTOs go through that path only when there is at most
	/// one zero-percentage item. Otherwise the whole zero-rate base difference goes to one item;
	/// for example, internal bases of 100 and 40 against an external 139.99 pass a delta of 0.01.
	/// </summary>
	public void TryBreakdownCorrecion(List<TaxBreakdownItemDTO> taxBreakdownList)
	{
	    if (Breakdown == null)
	    {
	        return;
	    }

	    HasExternalCorrection = true;

	    List<TaxBreakdownItem> SortedBreadown = Breakdown
			.Where(x => x.TaxPercentage == 0)
			.OrderByDescending(x => x.TaxBase_Product)
			.ToList();

	    foreach (TaxBreakdownItemDTO dto in taxBreakdownList)
	    {
	        if (dto.TaxPercentage != 0 || SortedBreadown.Count <= 1)
	        {
	            foreach (TaxBreakdownItem item in Breakdown)
	            {
	                item.TryExternalCorrection(dto);
	            }
	        }
	    }

	    if (SortedBreadown.Count > 1)
	    {
	        var sumBase = Breakdown.Where(x => x.TaxPercentage == 0).Sum(x => x.TaxBase);
	        var sumBaseExt = taxBreakdownList.Where(x => x.TaxPercentage == 0).Sum(x => x.TaxBase);

	        decimal delta = sumBase - sumBaseExt;

	        // The delta goes to the zero-percentage item with the largest TaxBase_Product.
	        SortedBreadown[0].ExternalCorrectionDeltaBase(delta);
	    }

	    // The totals are rebuilt from the corrected breakdown only; the line values are not
	    // changed.
	    this.GrossTotal = 0;
	    this.FeeTotalMainTax = 0;
	    this.FeeTotalSurchargeTax = 0;
	    this.NetTotal = 0;

	    foreach (TaxBreakdownItem item in Breakdown)
	    {
	        this.GrossTotal += item.TaxBase;
	        this.FeeTotalMainTax += item.TaxFee;
	        this.FeeTotalSurchargeTax += item.SurchargeFee;
	    }

	    this.NetTotal = GrossTotal + FeeTotalMainTax + FeeTotalSurchargeTax;
	}

	/// <summary>
	/// The first argument is a plain string, so its {LINEID} stays literal text; only the user
	/// message is interpolated.
	/// </summary>
	public static Message PrecioNegativo(int line)
	{
	    return Message.NewUserError("ERROR_NEG_Precio_{LINEID}", $"[Precio Negativo] El precio de la línea con LineID: {line} es un valor no válido.");
	}
	public static Message DescuentoLineaNegativo(int line)
	{
	    return Message.NewUserError("ERROR_NEG_Dto_{LINEID}", $"[Descuento Línea negativo] El descuento de la línea con LineID: {line} debe ser un valor mayor o igual a 0.");
	}

	public static Message SuplementoLineaNegativo(int line)
	{
	    return Message.NewUserError("ERROR_NEG_Supl_{LINEID}", $"[Suplemento Línea negativo] El suplemento de la línea con LineID: {line} es un valor no válido.");
	}

	/// <summary>
	/// Each access builds a new Message instance.
	/// </summary>
	public static Message DescuentoGeneralNegativo { get { return Message.NewUserError("ERROR_NEG_GENERAL_DISCOUNT", "[Descuento General negativo] El descuento no puede ser negativo, debe ser un valor menor o igual a 0."); } }

	public static Message SuplementoGeneralNegativo { get { return Message.NewUserError("ERROR_NEG_GENERAL_SUPLEMENT", "[Suplemento General Negativo] El suplemento no puede ser negativo, debe ser un valor mayor o igual a 0."); } }

	public static Message CambioSignoPorDtoLinea(int line)
	{
	    return Message.NewUserError("ERROR_SIGN_CHANGE_BY_LINE_DISCOUNT_{LINEID}", $"[Cambio de signo por descuento de línea] El descuento de la línea con LineID: {line} causa un cambio de signo.");
	}

	public static Message CambioSignoPorDtoGeneral(int line)
	{
	    return Message.NewUserError("ERROR_SIGN_CHANGE_BY_GENERAL_DISCOUNT_{LINEID}", $"[Cambio de signo por descuento general] El descuento general en la línea con LineID: {line} causa un cambio de signo.");
	}

	/// <summary>
	/// Both Add and the transfer-document sync return this error when line IDs repeat.
	/// </summary>
	public static Message CodigosRepetidosID_Linea { get { return Message.NewUserError("DOC_CODIGOS_REPETIDOS", "[Códigos repetidos] Los códigos de las líneas no pueden estar repetidos."); } }

	public static Message LineaNula { get { return Message.NewUserError("ERROR_NULL_XML_LINE", "[Línea nula] La linea no puede ser nula."); } }


	public static Message TransferDocumentNulo { get { return Message.NewUserError("ERROR_NULL_TRANSFER", "[Documento de transferencia nulo] El documento de transferencia no puede ser nulo."); } }

}
