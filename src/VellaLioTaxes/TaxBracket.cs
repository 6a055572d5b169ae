using VellaLio.Taxes.ES;

namespace VellaLio.Taxes;

/// <summary>
/// Class that represents a Tax Bracket
/// </summary>
public class TaxBracket
{
    public required int ID;

    public required string Name;

    /// <summary>
    /// IVA, Base Imponible
    /// </summary>
    public required TaxDefinition MainTax;

    /// <summary>
    /// Spain OperationIva for fiscal control.
    /// Used exclusively for VeriFactu
    /// </summary>
    public required OperacionIVA ES_OperacionIVA;

    /// <summary>
    /// List of periods with percentages of taxs
    /// </summary>
    public required List<TaxBracketPeriod> Periods;
}

/// <summary>
/// Class that represents the percentages of taxes of a bracket to be used at a moment
///  of time.
/// </summary>
public class TaxBracketPeriod
{
    /// <summary>
    /// Date of the end of the validity of the bracket
    /// </summary>
    public required DateOnly EndOfValidity;

    /// <summary>
    /// Main tax percentage
    /// </summary>
    public required decimal MainTaxPercentage;

    /// <summary>
    /// Surchage tax percentage if applicable
    /// </summary>
    public required decimal SurchargeTaxPercentage;
}
