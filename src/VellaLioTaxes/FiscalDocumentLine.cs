/*
 * Computes the amounts of one fiscal document line under Spanish VAT rules. BuildFields first
 * copies the inputs in. SetEffectiveAndInfoValues then works out the effective tax mode and rate,
 * the gross and net unit prices, the line supplements and discounts, and the informative totals.
 * SetFiscalLineValues adds this line's share of the document-wide supplements and discounts to
 * produce the rounded fiscal totals, and splits the tax fee between main tax and surcharge. Both
 * passes read rounding precisions, the surcharge flag and the tax-included mode from the
 * FiscalDocument passed in, and the second pass depends on values left by the first, so they must
 * run in that order.
 */
using VellaLio.Taxes.ES;
#nullable enable
namespace VellaLio.Taxes

{
  public class FiscalDocumentLine
  {
    /// <summary>
    /// Marked required, so every object initializer that creates a line must set it; the code shown
    /// here only echoes it in ToString.
    /// </summary>
    public required int LineID;
    /// <summary>
    /// Stays Desconocido until BuildFields copies the source line's regime; it is also part of the
    /// Key grouping string.
    /// </summary>
    public RegimenIvaID TaxRegime = RegimenIvaID.Desconocido;
    public decimal InitQuantity;
    /// <summary>
    /// When true, PriceRate already includes the nominal TaxPercentage, and SetUnitPriceRates
    /// divides that tax out to get the gross price.
    /// </summary>
    public bool PriceRateTI;
    public decimal PriceRate;
    /// <summary>
    /// Read as tax-inclusive or tax-exclusive according to the document's TaxIncludedMode, not
    /// PriceRateTI; the same applies to LineDiscount.
    /// </summary>
    public decimal LineSupplement;
    public decimal LineDiscount;
    /// <summary>
    /// Nominal rate in percent (21 means 21%); it is kept even when an adjusted mode makes the
    /// effective rate zero.
    /// </summary>
    public decimal TaxPercentage;
    /// <summary>
    /// Added to the tax factor only when the document's TaxSurcharge flag is set;
    /// SetEffectiveAndInfoValues clears it when the adjusted mode carries a zero rate.
    /// </summary>
    public decimal TaxSurchargePercentage;
    public ModoOperacionIvaID TaxModeID;
    public ProductOrService? ProductOrService;
    public string Description = "";
    public string Epigraph = "";
    #region Private fields
    /// <summary>
    /// Backing fields for the computed properties below; the properties have protected or internal
    /// setters, so outside this assembly only subclasses can change them.
    /// </summary>
    ModoOperacionIvaID effectiveTaxModeID;
    decimal effectiveTaxPercentage;
    decimal realQuantity;
    decimal fiscalQuantity;
    decimal grossPriceRate;
    decimal netPriceRate;
    decimal grossLineSupplement;
    decimal netLineSupplement;
    decimal grossLineDiscount;
    decimal netLineDiscount;
    decimal fiscalGrossUnitPrice;
    decimal infoLineTotalAmount;
    decimal infoGrossLineTotalAmount;
    decimal infoNetLineTotalAmount;
    decimal propGeneralSupplement;
    decimal propGeneralDiscount;
    decimal grossPropGeneralSupplement;
    decimal grossPropGeneralDiscount;
    decimal fiscalGrossLineDiscount;
    decimal preciseGrossLineTotalAmount;
    decimal preciseFeeMainTax;
    decimal preciseFeeSurchargeTax;
    decimal preciseNetLineTotalAmount;
    decimal fiscalGrossLineTotalAmount;
    decimal fiscalFeeMainTax;
    decimal fiscalFeeSurchargeTax;
    decimal fiscalNetLineTotalAmount;
    #endregion Private fields
    /// <summary>
    /// Either TaxModeID or the adjustment passed to SetEffectiveAndInfoValues; it holds the enum's
    /// default value until that method runs.
    /// </summary>
    public ModoOperacionIvaID EffectiveTaxModeID
    {
      get
      {
        return effectiveTaxModeID;
      }
      protected set
      {
        effectiveTaxModeID = value;
      }
    }
    public decimal EffectiveTaxPercentage
    {
      get
      {
        return effectiveTaxPercentage;
      }
      protected set
      {
        effectiveTaxPercentage = value;
      }
    }
    public decimal RealQuantity
    {
      get
      {
        return realQuantity;
      }
      protected set
      {
        realQuantity = value;
      }
    }
    public decimal FiscalQuantity
    {
      get
      {
        return fiscalQuantity;
      }
      protected set
      {
        fiscalQuantity = value;
      }
    }
    public decimal GrossPriceRate
    {
      get
      {
        return grossPriceRate;
      }
      protected set
      {
        grossPriceRate = value;
      }
    }
    public decimal NetPriceRate
    {
      get
      {
        return netPriceRate;
      }
      protected set
      {
        netPriceRate = value;
      }
    }
    public decimal GrossLineSupplement
    {
      get
      {
        return grossLineSupplement;
      }
      protected set
      {
        grossLineSupplement = value;
      }
    }
    public decimal NetLineSupplement
    {
      get
      {
        return netLineSupplement;
      }
      protected set
      {
        netLineSupplement = value;
      }
    }
    public decimal GrossLineDiscount
    {
      get
      {
        return grossLineDiscount;
      }
      protected set
      {
        grossLineDiscount = value;
      }
    }
    public decimal NetLineDiscount
    {
      get
      {
        return netLineDiscount;
      }
      protected set
      {
        netLineDiscount = value;
      }
    }
    public decimal FiscalGrossUnitPrice
    {
      get
      {
        return fiscalGrossUnitPrice;
      }
      protected set
      {
        fiscalGrossUnitPrice = value;
      }
    }
    public decimal InfoLineTotalAmount
    {
      get
      {
        return infoLineTotalAmount;
      }
      protected set
      {
        infoLineTotalAmount = value;
      }
    }
    public decimal InfoGrossLineTotalAmount
    {
      get
      {
        return infoGrossLineTotalAmount;
      }
      protected set
      {
        infoGrossLineTotalAmount = value;
      }
    }
    public decimal InfoNetLineTotalAmount
    {
      get
      {
        return infoNetLineTotalAmount;
      }
      protected set
      {
        infoNetLineTotalAmount = value;
      }
    }
    /// <summary>
    /// SetEffectiveAndInfoValues resets this to zero, so code in the assembly must assign the
    /// line's share of the document-level supplement after that call and before SetFiscalLineValues
    /// for it to count.
    /// </summary>
    public decimal PropGeneralSupplement
    {
      get
      {
        return propGeneralSupplement;
      }
      internal set
      {
        propGeneralSupplement = value;
      }
    }
    public decimal PropGeneralDiscount
    {
      get
      {
        return propGeneralDiscount;
      }
      internal set
      {
        propGeneralDiscount = value;
      }
    }
    public decimal GrossPropGeneralSupplement
    {
      get
      {
        return grossPropGeneralSupplement;
      }
      protected set
      {
        grossPropGeneralSupplement = value;
      }
    }
    public decimal GrossPropGeneralDiscount
    {
      get
      {
        return grossPropGeneralDiscount;
      }
      protected set
      {
        grossPropGeneralDiscount = value;
      }
    }
    public decimal FiscalGrossLineDiscount
    {
      get
      {
        return fiscalGrossLineDiscount;
      }
      protected set
      {
        fiscalGrossLineDiscount = value;
      }
    }
    public decimal PreciseGrossLineTotalAmount
    {
      get
      {
        return preciseGrossLineTotalAmount;
      }
      protected set
      {
        preciseGrossLineTotalAmount = value;
      }
    }
    public decimal PreciseFeeMainTax
    {
      get
      {
        return preciseFeeMainTax;
      }
      protected set
      {
        preciseFeeMainTax = value;
      }
    }
    public decimal PreciseFeeSurchargeTax
    {
      get
      {
        return preciseFeeSurchargeTax;
      }
      protected set
      {
        preciseFeeSurchargeTax = value;
      }
    }
    public decimal PreciseNetLineTotalAmount
    {
      get
      {
        return preciseNetLineTotalAmount;
      }
      protected set
      {
        preciseNetLineTotalAmount = value;
      }
    }
    /// <summary>
    /// The internal setter lets assembly code overwrite this total after SetFiscalLineValues, but
    /// the fee split inside that method has already used the value it computed.
    /// </summary>
    public decimal FiscalGrossLineTotalAmount
    {
      get
      {
        return fiscalGrossLineTotalAmount;
      }
      internal set
      {
        fiscalGrossLineTotalAmount = value;
      }
    }
    public decimal FiscalFeeMainTax
    {
      get
      {
        return fiscalFeeMainTax;
      }
      protected set
      {
        fiscalFeeMainTax = value;
      }
    }
    public decimal FiscalFeeSurchargeTax
    {
      get
      {
        return fiscalFeeSurchargeTax;
      }
      protected set
      {
        fiscalFeeSurchargeTax = value;
      }
    }
    public decimal FiscalNetLineTotalAmount
    {
      get
      {
        return fiscalNetLineTotalAmount;
      }
      internal set
      {
        fiscalNetLineTotalAmount = value;
      }
    }
    /// <summary>
    /// Copies the calculation inputs from a transfer line and computes nothing; LineID, Description
    /// and Epigraph are not copied here.
    /// </summary>
    internal void BuildFields(ITransferDocumentLine line)
    {
      this.InitQuantity = line.InitQuantity;
      this.PriceRateTI = line.PriceRateTI;
      this.PriceRate = line.PriceRate;
      this.LineSupplement = line.LineSupplement;
      this.LineDiscount = line.LineDiscount;
      this.TaxPercentage = line.TaxPercentage;
      this.TaxModeID = line.TaxModeID;
      this.TaxRegime = line.TaxRegime;
      this.ProductOrService = line.ProductOrService;
      this.TaxSurchargePercentage = line.TaxSurchargePercentage;
    }
    /// <summary>
    /// First calculation pass. When ajusteOperacion is given, the line is computed under that mode
    /// instead of TaxModeID; a mode whose HasZeroTaxPercentage is true forces both the effective
    /// rate and the surcharge rate to zero, and any other mode keeps the nominal rate.
    /// </summary>
    internal void SetEffectiveAndInfoValues(FiscalDocument doc, ModoOperacionIvaID? ajusteOperacion = null)
    {
      if (ajusteOperacion != null)
      {
        EffectiveTaxModeID = ajusteOperacion.Value;
        if (EffectiveTaxModeID.HasZeroTaxPercentage())
        {
          EffectiveTaxPercentage = 0;
          // This overwrites the public input field, so the surcharge stays zero for
          // SetFiscalLineValues and for any later pass, even one run without an adjustment.
          TaxSurchargePercentage = 0;
        }
        else
        {
          EffectiveTaxPercentage = TaxPercentage;
        }
      }
      else
      {
        EffectiveTaxModeID = TaxModeID;
        EffectiveTaxPercentage = TaxPercentage;
      }
      // The surcharge is added to the effective rate only for documents with TaxSurcharge; for
      // example 21 + 5.2 gives 26.2, which is a factor of 1.262.
      var effectiveTaxPercentageSur = EffectiveTaxPercentage;
      if (doc.TaxSurcharge)
      {
        effectiveTaxPercentageSur += TaxSurchargePercentage;
      }
      // Three multiplicative factors: the nominal rate, the effective rate without surcharge (used
      // for unit prices), and the effective rate with surcharge (used for supplements, discounts
      // and the net info total).
      var fltPorcenTax = 1 + (TaxPercentage / 100);
      var fltPorcenEffInfoTax = 1 + (EffectiveTaxPercentage / 100);
      var fltPorcenEffInfoTaxSur = 1 + (effectiveTaxPercentageSur / 100);
      // Cleared here, so any share assigned before this pass is discarded and must be assigned
      // again before SetFiscalLineValues.
      PropGeneralSupplement = 0;
      PropGeneralDiscount = 0;
      FiscalControlVersion settings = doc.FiscalControlConfig;
      SetUnitPriceRates(settings, fltPorcenEffInfoTax, fltPorcenTax);
      SetEffectiveSupplement(settings, fltPorcenEffInfoTaxSur, doc.TaxIncludedMode);
      SetEffectiveDiscount(settings, fltPorcenEffInfoTaxSur, doc.TaxIncludedMode);
      // The quantity is rounded to its own precision before the multiplication, so the info totals
      // are based on the rounded quantity.
      RealQuantity = Round(InitQuantity, settings.RealQuantity_Decimals);
      // Example: gross price 100, quantity 2, discount 10 and supplement 5 give 195; with a factor
      // of 1.262 the net info total is 246.09.
      var lineTotalAmount = GrossPriceRate * RealQuantity - (GrossLineDiscount - GrossLineSupplement);
      InfoGrossLineTotalAmount = Round(lineTotalAmount, settings.Tax_Decimals);
      InfoNetLineTotalAmount = Round(lineTotalAmount * fltPorcenEffInfoTaxSur, settings.Tax_Decimals);
      // Shows the net or the gross figure, matching the mode the document is expressed in.
      InfoLineTotalAmount = doc.TaxIncludedMode ? InfoNetLineTotalAmount : InfoGrossLineTotalAmount;
    }
    /// <summary>
    /// Second pass. It needs RealQuantity, GrossPriceRate, GrossLineDiscount, GrossLineSupplement
    /// and the effective rates from the first pass, plus the PropGeneral values assigned after it.
    /// </summary>
    internal void SetFiscalLineValues(FiscalDocument doc)
    {
      var settings = doc.FiscalControlConfig;
      decimal gftGeneralPercentageTax = EffectiveTaxPercentage;
      if (doc.TaxSurcharge)
      {
        gftGeneralPercentageTax += TaxSurchargePercentage;
      }
      var taxPercentageGeneral = 1 + (gftGeneralPercentageTax / 100);
      SetUnitPriceRatesProp(settings, taxPercentageGeneral, doc.TaxIncludedMode);
      // Line and general supplements are netted against the discounts into one signed gross
      // discount; a negative value means the supplements exceed the discounts.
      var grossLineDiscount = Round(
        GrossLineDiscount + GrossPropGeneralDiscount - GrossLineSupplement - GrossPropGeneralSupplement,
        settings.LineDiscount_Decimals);
      // The unrounded amounts feed both precisions: LineTotal_Decimals for the Precise values and
      // Tax_Decimals for the Fiscal ones, each rounded from the same source rather than from the
      // other.
      var preciseGrossLineTotalAmount = RealQuantity * GrossPriceRate - grossLineDiscount;
      var preciseNetLineTotalAmount = preciseGrossLineTotalAmount * taxPercentageGeneral;
      this.PreciseGrossLineTotalAmount = Round(preciseGrossLineTotalAmount, settings.LineTotal_Decimals);
      this.PreciseNetLineTotalAmount = Round(preciseNetLineTotalAmount, settings.LineTotal_Decimals);
      this.FiscalGrossLineTotalAmount = Round(preciseGrossLineTotalAmount, settings.Tax_Decimals);
      FiscalNetLineTotalAmount = Round(preciseNetLineTotalAmount, settings.Tax_Decimals);
      var fltSignLine = Math.Sign(InitQuantity);
      FiscalQuantity = Round(InitQuantity, settings.FiscalQuantity_Decimals);
      // The discount is kept only when its sign agrees with the quantity's, or either one is zero.
      // For example, quantity 2 with a combined discount of -5 gives a fiscal discount of 0, and
      // that amount moves into the unit price below.
      if (fltSignLine * grossLineDiscount >= 0)
      {
        FiscalGrossLineDiscount = grossLineDiscount;
      }
      else
      {
        FiscalGrossLineDiscount = 0;
      }
      // If neither quantity rounding nor the discount check changed anything, the stated gross
      // price is used. Otherwise the price is back-computed so that quantity times price minus
      // discount reproduces the precise total, for example (205 + 0) / 2 = 102.5.
      if ((FiscalQuantity == RealQuantity) && (FiscalGrossLineDiscount == grossLineDiscount))
      {
        FiscalGrossUnitPrice = Round(GrossPriceRate, settings.UnitPrice_Decimals);
      }
      else
      {
        FiscalGrossUnitPrice = Round((preciseGrossLineTotalAmount + FiscalGrossLineDiscount) / FiscalQuantity, settings.UnitPrice_Decimals);
      }
      // Fees are differences between already-rounded totals, so gross plus fee equals net exactly
      // at each precision.
      var preciseFee = PreciseNetLineTotalAmount - PreciseGrossLineTotalAmount;
      var fiscalFee = FiscalNetLineTotalAmount - FiscalGrossLineTotalAmount;
      // With no surcharge in effect, the whole fee is main tax.
      if ((!doc.TaxSurcharge) || (TaxSurchargePercentage == 0))
      {
        FiscalFeeMainTax = fiscalFee;
        FiscalFeeSurchargeTax = 0;
        PreciseFeeMainTax = preciseFee;
        PreciseFeeSurchargeTax = 0;
      }
      else
      {
        // Main tax is recomputed from the rounded gross at the effective rate and capped in
        // magnitude at the total fee; the surcharge takes the remainder, so the two always add up
        // to the fee. Example: gross 195.00 at rates 21 and 5.2 gives net 246.09, fee 51.09, main
        // tax 40.95 and surcharge 10.14.
        FiscalFeeMainTax = Round(FiscalGrossLineTotalAmount
          * EffectiveTaxPercentage / 100, settings.Tax_Decimals);
        if (Math.Abs(FiscalFeeMainTax) > Math.Abs(fiscalFee))
        {
          FiscalFeeMainTax = fiscalFee;
        }
        FiscalFeeSurchargeTax = fiscalFee - FiscalFeeMainTax;
        PreciseFeeMainTax = Round(PreciseGrossLineTotalAmount
          * EffectiveTaxPercentage / 100, settings.LineTotal_Decimals);
        if (Math.Abs(PreciseFeeMainTax) > Math.Abs(preciseFee))
        {
          PreciseFeeMainTax = preciseFee;
        }
        PreciseFeeSurchargeTax = preciseFee - PreciseFeeMainTax;
      }
    }
    /// <summary>
    /// Unit prices use the effective rate without surcharge. With tax-inclusive prices and equal
    /// factors, 121 at 21% gives net 121 and gross 100. If the effective rate differs (say 0), the
    /// nominal tax is removed first, giving gross 100 and net 100 * 1 = 100.
    /// </summary>
    void SetUnitPriceRates(FiscalControlVersion settings, decimal porcenEffInfoTax, decimal porcenTax)
    {
      if (this.PriceRateTI)
      {
        if (porcenEffInfoTax == porcenTax)
        {
          this.NetPriceRate = this.PriceRate;
          this.GrossPriceRate = this.PriceRate / porcenEffInfoTax;
        }
        else
        {
          this.GrossPriceRate = this.PriceRate / porcenTax;
          this.NetPriceRate = this.GrossPriceRate * porcenEffInfoTax;
        }
      }
      else
      {
        this.GrossPriceRate = this.PriceRate;
        this.NetPriceRate = this.PriceRate * porcenEffInfoTax;
      }
      // Both prices are rounded to UnitPrice_Decimals after being derived from unrounded values,
      // so net may not equal the rounded gross times the factor.
      this.NetPriceRate = Round(this.NetPriceRate, settings.UnitPrice_Decimals);
      this.GrossPriceRate = Round(this.GrossPriceRate, settings.UnitPrice_Decimals);
    }
    /// <summary>
    /// The direction follows the document's TaxIncludedMode. In included mode the entered amount is
    /// net and is divided by the surcharge-inclusive factor, for example 12.62 / 1.262 = 10.00;
    /// otherwise it is gross and is multiplied by the factor.
    /// </summary>
    void SetEffectiveSupplement(FiscalControlVersion settings, decimal porcenTax, bool taxIncludedMode)
    {
      if (taxIncludedMode)
      {
        this.NetLineSupplement = this.LineSupplement;
        this.GrossLineSupplement = this.NetLineSupplement / porcenTax;
      }
      else
      {
        this.GrossLineSupplement = this.LineSupplement;
        this.NetLineSupplement = this.GrossLineSupplement * porcenTax;
      }
      this.NetLineSupplement = Round(this.NetLineSupplement, settings.LineDiscount_Decimals);
      this.GrossLineSupplement = Round(this.GrossLineSupplement, settings.LineDiscount_Decimals);
    }
    /// <summary>
    /// Uses the same conversion and LineDiscount_Decimals rounding as SetEffectiveSupplement,
    /// applied to LineDiscount.
    /// </summary>
    void SetEffectiveDiscount(FiscalControlVersion settings, decimal porcenTax, bool taxIncludedMode)
    {
      if (taxIncludedMode)
      {
        this.NetLineDiscount = this.LineDiscount;
        this.GrossLineDiscount = this.NetLineDiscount / porcenTax;
      }
      else
      {
        this.GrossLineDiscount = this.LineDiscount;
        this.NetLineDiscount = this.GrossLineDiscount * porcenTax;
      }
      this.NetLineDiscount = Round(this.NetLineDiscount, settings.LineDiscount_Decimals);
      this.GrossLineDiscount = Round(this.GrossLineDiscount, settings.LineDiscount_Decimals);
    }
    /// <summary>
    /// Converts the line's share of the general supplement and discount to gross; the results are
    /// not rounded here, only after they are combined in SetFiscalLineValues.
    /// </summary>
    void SetUnitPriceRatesProp(FiscalControlVersion settings, decimal porcenTax, bool taxIncludedMode)
    {
      if (taxIncludedMode)
      {
        this.GrossPropGeneralSupplement = this.PropGeneralSupplement / porcenTax;
        this.GrossPropGeneralDiscount = this.PropGeneralDiscount / porcenTax;
      }
      else
      {
        this.GrossPropGeneralSupplement = this.PropGeneralSupplement;
        this.GrossPropGeneralDiscount = this.PropGeneralDiscount;
      }
    }
    /// <summary>
    /// Builds a grouping string from the effective mode, the regime and the effective rate, such as
    /// "1|2|21". The rate is formatted with the current culture and keeps its decimal scale, so 21
    /// and 21.00 give different keys.
    /// </summary>
    public string Key()
    {
      return $"{(int)EffectiveTaxModeID}|{(int)TaxRegime}|{EffectiveTaxPercentage}";
    }
    /// <summary>
    /// Rounds halves away from zero, so 2.345 becomes 2.35 and -2.345 becomes -2.35, unlike the
    /// banker's rounding that Math.Round uses by default.
    /// </summary>
    decimal Round(decimal d, int decimals)
    {
      return Math.Round(d, decimals, MidpointRounding.AwayFromZero);
    }
    #region ToString
    /// <summary>
    /// The same dump with no indentation.
    /// </summary>
    public override string ToString()
    {
      return ToString(0);
    }
    /// <summary>
    /// Multi-line diagnostic dump of the inputs and computed values, with each line prefixed by
    /// leftMargin spaces; a negative leftMargin makes PadLeft throw.
    /// </summary>
    public string ToString(int leftMargin)
    {
      string szSpaces = "".PadLeft(leftMargin, ' ');
      System.Text.StringBuilder s = new();
      s.AppendLine($"{szSpaces},-------------------------------------");
      s.AppendLine($"{szSpaces}| Line       : {LineID}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Init Qty   : {InitQuantity}");
      s.AppendLine($"{szSpaces}| Real Qty   : {RealQuantity}");
      s.AppendLine($"{szSpaces}| Fiscal Qty : {FiscalQuantity}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Price TI   : {PriceRateTI}");
      s.AppendLine($"{szSpaces}| Price      : {PriceRate}");
      s.AppendLine($"{szSpaces}| Grss Price : {GrossPriceRate}");
      s.AppendLine($"{szSpaces}| Net Price  : {NetPriceRate}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| iOperacion   : {TaxModeID}");
      s.AppendLine($"{szSpaces}| Op.Vigente   : {EffectiveTaxModeID}");
      s.AppendLine($"{szSpaces}| Tipo Impos.  : {TaxPercentage}");
      s.AppendLine($"{szSpaces}| Tp.Imp.Vigen.: {EffectiveTaxPercentage}");
      s.AppendLine($"{szSpaces}| Tipo Sobret.: {TaxSurchargePercentage}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Descuentos :  : {LineDiscount}");
      s.AppendLine($"{szSpaces}| Desc. Bruto   : {GrossLineDiscount}");
      s.AppendLine($"{szSpaces}| Desc. Neto    : {NetLineDiscount}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Incrementos   : {LineSupplement}");
      s.AppendLine($"{szSpaces}| Incre. Bruto  : {GrossLineSupplement}");
      s.AppendLine($"{szSpaces}| Incre. Neto   : {NetLineSupplement}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Total Bruto   : {InfoGrossLineTotalAmount}");
      s.AppendLine($"{szSpaces}| Total Neto    : {InfoNetLineTotalAmount}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Desc. Gen.    : {PropGeneralDiscount}");
      s.AppendLine($"{szSpaces}| GrDescGen     : {GrossPropGeneralDiscount}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Incre. Gen.   : {PropGeneralSupplement}");
      s.AppendLine($"{szSpaces}| GrIncreGen    : {GrossPropGeneralSupplement}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Fiscal Qty : {FiscalQuantity}");
      s.AppendLine($"{szSpaces}| Fiscal Price  : {FiscalGrossUnitPrice}");
      s.AppendLine($"{szSpaces}| Fiscal Dto.   : {FiscalGrossLineDiscount}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| Import Bruto  : {PreciseGrossLineTotalAmount}");
      s.AppendLine($"{szSpaces}| Cuota        : {PreciseFeeMainTax}");
      s.AppendLine($"{szSpaces}| Cuota Recarg.: {PreciseFeeSurchargeTax}");
      s.AppendLine($"{szSpaces}| Import Neto   : {PreciseNetLineTotalAmount}");
      s.AppendLine($"{szSpaces}| -------------------------------------");
      s.AppendLine($"{szSpaces}| FicIBruto     : {FiscalGrossLineTotalAmount}");
      s.AppendLine($"{szSpaces}| FicLCuota     : {FiscalFeeMainTax}");
      s.AppendLine($"{szSpaces}| FicLCuotaRec  : {FiscalFeeSurchargeTax}");
      s.AppendLine($"{szSpaces}| FicINeto     : {FiscalNetLineTotalAmount}");
      return s.ToString();
    }
    #endregion ToString
  }
}
