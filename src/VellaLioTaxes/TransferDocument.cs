// Interfaces that FiscalDocument/FiscalDocumentLine read a caller's document through; no file of Back end
// declares them. Members are those FiscalDocument.cs and FiscalDocumentLine.cs read.
using VellaLio.Taxes.ES;

namespace VellaLio.Taxes;

public interface ITransferDocument
{
    FiscalControlVersion FiscalControlConfig { get; }
    bool TaxIncludedMode { get; }
    TaxDefinitionID TaxID { get; }
    bool TaxSurcharge { get; }
    TaxRoundingModeID TaxRoundingMode { get; }
    decimal GeneralDiscount { get; }
    decimal GeneralSupplement { get; }
    IEnumerable<ITransferDocumentLine> GetLines();
}

public interface ITransferDocumentLine
{
    int LineID { get; }
    decimal InitQuantity { get; }
    bool PriceRateTI { get; }
    decimal PriceRate { get; }
    decimal LineSupplement { get; }
    decimal LineDiscount { get; }
    decimal TaxPercentage { get; }
    ModoOperacionIvaID TaxModeID { get; }
    RegimenIvaID TaxRegime { get; }
    ProductOrService? ProductOrService { get; }
    decimal TaxSurchargePercentage { get; }
}
